/*
 * Drives the backup-and-restore window through the User helper, which starts it with a language
 * and a server as its command line and answers its message boxes and open-file dialog. xUnit makes
 * a new instance for each test, so each test gets its own empty temporary folder as current
 * directory and an en-US culture, and Dispose undoes both. Database state is set and read with
 * User.Sql, and a backup is a file copy from User.Backup. A restore is therefore judged by what
 * tblGroup holds afterwards.
 */
using System;
using System.Globalization;
using System.IO;
using System.Threading;
using Xunit;

namespace DatabaseManager.Tests
{
    public class BackupRestoreTests : IDisposable
    {
        private readonly string folder = Path.Combine(Path.GetTempPath(), "DatabaseManager.Tests." + Guid.NewGuid().ToString("N"));
        private readonly string oldDirectory = Environment.CurrentDirectory;
        private readonly CultureInfo oldCulture = Thread.CurrentThread.CurrentCulture;

        public BackupRestoreTests()
        {
            Directory.CreateDirectory(folder);
            // The restore tests read restore.sql from this folder, so the form's script lands in
            // the current directory.
            Environment.CurrentDirectory = folder;
            // This culture is set only on the test thread; the missing-parameters test starts its
            // own thread and sets the culture there, because that message follows it.
            Thread.CurrentThread.CurrentCulture = new CultureInfo("en-US");
        }

        public void Dispose()
        {
            Environment.CurrentDirectory = oldDirectory;
            Thread.CurrentThread.CurrentCulture = oldCulture;
            Directory.Delete(folder, true);
        }

        /// <summary>
        /// Leaves tblGroup holding exactly the given names; the tests pass one, so OnlyGroup's
        /// single value shows which state the database is in.
        /// </summary>
        private static void Groups(params string[] names)
        {
            User.Sql("DELETE FROM tblGroup");
            foreach (string name in names)
                User.Sql("INSERT INTO tblGroup (groupName, displayOrder, visible) VALUES (@p0, 1, 1)", name);
        }

        private static object OnlyGroup() => User.Sql("SELECT groupName FROM tblGroup");

        [Fact]
        public void D1_StartsOnTheRestoreTabInEnglishWithRestoreDisabled()
        {
            using (var user = new User("English", User.Server))
            {
                Assert.Empty(user.Messages);
                Assert.Equal("JaltaNo", user.Form.Text);
                Assert.Equal("Restore Database", user.Form.TabControlBackupRestore.SelectedTab.Text);
                Assert.Equal("Restore Now", user.Form.btnRestore.Text);
                Assert.False(user.Form.btnRestore.Enabled);
            }
        }

        [Theory]
        [InlineData("Spanish")]
        [InlineData("english")]
        public void AnyLanguageButExactlyEnglishGivesTheSpanishTexts(string language)
        {
            using (var user = new User(language, User.Server))
            {
                Assert.Equal("Restaurar Base de Datos", user.Form.TabPageRestore.Text);
                Assert.Equal("Restaurar de:", user.Form.lblRestoreFrom.Text);
                Assert.Equal("Restaurar Ahora", user.Form.btnRestore.Text);
                Assert.Equal("Por favor espere", user.Form.lblPleaseWaitRestore.Text);
                Assert.Equal("Salir", user.Form.btnExit.Text);
                Assert.False(user.Form.btnRestore.Enabled);
            }
        }

        [Theory]
        [InlineData("en-US", "Can not run application. Missing parameters")]
        [InlineData("es-ES", "No se puede ejecutar la apliacación. Faltan parámetros", "English")]
        public void FewerThanTwoArgumentsShowTheMissingParametersMessageAndEnd(string culture, string message, params string[] commandLine)
        {
            // Run as the program runs its main form, on a thread of its own: Application.Exit() ends it.
            string[] messages = null;
            var start = new Thread(() =>
            {
                Thread.CurrentThread.CurrentCulture = new CultureInfo(culture);
                using (var user = new User(false, commandLine))
                {
                    System.Windows.Forms.Application.Run(new System.Windows.Forms.ApplicationContext(user.Form));
                    messages = user.Messages.ToArray();
                }
            }) { IsBackground = true };
            start.Start();
            Assert.True(start.Join(20000), "the program did not end");
            Assert.Equal(new[] { message }, messages);
        }

        [Fact]
        public void D2_TheChosenBackupGoesIntoTheBoxAndEnablesRestoreWhileCancelChangesNothing()
        {
            using (var user = new User("English", User.Server))
            {
                string backup = Path.Combine(folder, "chosen.bak");
                // An empty file is enough here: choosing a file fills the box and enables Restore
                // without reading it.
                File.WriteAllText(backup, "");
                user.Choose(backup);
                Assert.Equal(backup, user.Form.txtRestorePath.Text);
                Assert.True(user.Form.btnRestore.Enabled);
                // Null makes the helper press Cancel, which must leave the earlier choice and the
                // enabled button as they were.
                user.Choose(null);
                Assert.Equal(backup, user.Form.txtRestorePath.Text);
                Assert.True(user.Form.btnRestore.Enabled);
            }
        }

        [Fact]
        public void D3_RestoreNowBringsTheDatabaseBackToTheBackup()
        {
            Groups("Before the backup");
            // The backup is taken between two different states, so after the restore the single
            // row tells whether the backup's state came back.
            string backup = User.Backup(folder, "pos.bak");
            Groups("After the backup");
            using (var user = new User("English", User.Server))
            {
                user.Choose(backup);
                user.Form.btnRestore.PerformClick();
                Assert.Equal(new[] { "Database restore completed successfuly." }, user.Messages);
                Assert.True(user.Form.btnRestore.Visible);
                Assert.False(user.Form.ProgressBar1.Visible);
            }
            Assert.Equal("Before the backup", OnlyGroup());
        }

        [Fact]
        public void QuotesAreDoubledInTheScriptAndStrippedFromTheServerName()
        {
            Groups("Before the backup");
            string backup = User.Backup(folder, "o'brien.bak");
            Groups("After the backup");
            // The restore succeeds only if the double quotes around the server argument are
            // stripped before connecting.
            using (var user = new User("English", "\"" + User.Server + "\""))
            {
                user.Choose(backup);
                user.Form.btnRestore.PerformClick();
                Assert.Equal(new[] { "Database restore completed successfuly." }, user.Messages);
            }
            Assert.Equal("Before the backup", OnlyGroup());
            // This is the script the form writes to restore.sql in the current directory: the
            // database name in brackets, the path with each ' written as '', and a trailing GO
            // line.
            Assert.Equal("RESTORE DATABASE [POSDATABASE.MDF] FROM  DISK = N'" + backup.Replace("'", "''") + "' WITH  FILE = 1,  NOUNLOAD,  STATS = 10\r\nGO",
                File.ReadAllText(Path.Combine(folder, "restore.sql")));
        }

        [Fact]
        public void AFileThatIsNoBackupReportsFailureInTheChosenLanguageAndChangesNothing()
        {
            Groups("Unchanged");
            string notABackup = Path.Combine(folder, "notes.bak");
            // A .bak name with no database inside: the restore fails, and the expected Spanish
            // text begins with a space.
            File.WriteAllText(notABackup, "these are notes, not a database");
            using (var user = new User("Spanish", User.Server))
            {
                user.Choose(notABackup);
                user.Form.btnRestore.PerformClick();
                Assert.Equal(new[] { " La restauración de la copia de seguridad no se pudo realizar." }, user.Messages);
            }
            Assert.Equal("Unchanged", OnlyGroup());
        }

        [Fact]
        public void D4_ExitClosesTheWindow()
        {
            using (var user = new User("English", User.Server))
            {
                user.Form.btnExit.PerformClick();
                Assert.True(user.Form.IsDisposed);
            }
        }
    }
}
