using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Data.SqlClient;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Microsoft.VisualBasic.ApplicationServices;
using DatabaseManager.My;

namespace DatabaseManager.Tests
{
    /// <summary>
    /// Test helper: starts frmBackupRestoreDB with a command line, as the program does, and answers
    /// its modal windows the way a user would: reads and closes each message box, and types a file
    /// name into the open-file dialog and presses Open, or presses Cancel.
    /// </summary>
    internal sealed class User : IDisposable
    {
        /// <summary>The SQL Server stand-in that the README's test command starts, and its data folder.</summary>
        public const string Server = "127.0.0.1,14333";
        public static readonly string DataFolder = Environment.GetEnvironmentVariable("SQLSERVER_STANDIN_DATA");

        public readonly List<string> Messages = new List<string>();
        public readonly frmBackupRestoreDB Form;
        public string FileToChoose;
        private readonly Timer timer = new Timer { Interval = 50 };

        public User(params string[] commandLine) : this(true, commandLine)
        {
        }

        /// <summary>Without show, the form is left for Application.Run to show, as the program does.</summary>
        public User(bool show, string[] commandLine)
        {
            typeof(ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.Instance | BindingFlags.NonPublic)
                .SetValue(MyProject.Application, new ReadOnlyCollection<string>(commandLine));
            timer.Tick += Answer;
            timer.Start();
            Form = new frmBackupRestoreDB();
            if (show) Form.Show();
        }

        private void Answer(object sender, EventArgs e)
        {
            foreach (Form open in Application.OpenForms.Cast<Form>().ToList())
            {
                var text = open.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic);
                if (text != null && open.Visible)
                {
                    Messages.Add((string)text.GetValue(open));
                    open.Close();
                }
            }
            var dialog = typeof(FileDialog);
            var fileName = (ComboBox)dialog.GetField("fileNameComboBox", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(Form.OpenFileDialogRestore);
            if (fileName.FindForm() is Form dialogForm && dialogForm.Visible)
            {
                fileName.Text = FileToChoose;
                var button = FileToChoose == null ? "cancelButton" : "openSaveButton";
                ((Button)dialog.GetField(button, BindingFlags.Instance | BindingFlags.NonPublic).GetValue(Form.OpenFileDialogRestore)).PerformClick();
            }
        }

        public void Choose(string file)
        {
            FileToChoose = file;
            Form.btnOpenFile.PerformClick();
        }

        public void Dispose()
        {
            timer.Dispose();
            Form.Dispose();
        }

        /// <summary>Runs one statement on the POS database with the values as @p0, @p1, ... and returns its first value.</summary>
        public static object Sql(string sql, params object[] values)
        {
            using (var db = new SqlConnection("Data Source=" + Server + ";Database=POSDATABASE.MDF;User ID=sa;Password=pos;Pooling=false"))
            using (var command = new SqlCommand(sql, db))
            {
                for (int i = 0; i < values.Length; i++)
                    command.Parameters.AddWithValue("@p" + i, values[i]);
                db.Open();
                return command.ExecuteScalar();
            }
        }

        /// <summary>A backup of the POS database as it is now: a copy of the stand-in's database file.</summary>
        public static string Backup(string folder, string name)
        {
            string file = Path.Combine(folder, name);
            File.Copy(Path.Combine(DataFolder, "POSDATABASE.MDF.sqlite"), file, true);
            return file;
        }
    }
}
