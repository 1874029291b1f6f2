/*
 * Restores a SQL Server database from a chosen .bak file by writing a restore script and running
 * it with sqlcmd against a server given on the command line. Load reads the language from argument
 * 0 and the server from argument 1, translates the captions to Spanish unless the language is
 * "English", and keeps restore disabled until a file is picked. Picking a file stores its path and
 * enables restore. The restore click writes restore.sql in the current directory, then runs it
 * through sqlcmd. strServer is set in Load and read in RunRestoreDB.
 */
using Microsoft.VisualBasic;
using System;
using System.Diagnostics;
using System.Globalization;
using System.Windows.Forms;
using DatabaseManager.My;
namespace DatabaseManager
{
    public partial class frmBackupRestoreDB : Form
    {
        private void frmBackupRestoreDB_Load(object sender, EventArgs e)
        {

            try
            {
                if (MyProject.Application.CommandLineArgs.Count < 2)
                {
                    // Takes the first two letters of the culture name, so "es-MX" or "es-ES" both
                    // get the Spanish message.
                    if (CultureInfo.CurrentCulture.ToString().ToUpper().Substring(0, 2) == "ES")
                        Interaction.MsgBox("No se puede ejecutar la apliacación. Faltan parámetros");
                    else
                        Interaction.MsgBox("Can not run application. Missing parameters");
                    // The return stops the rest of Load from running and reading the missing
                    // arguments.
                    Application.Exit();
                    return;
                }
                // Index 1 is the server and index 0 the language; fewer than two arguments took the
                // missing-parameters path above.
                strServer = MyProject.Application.CommandLineArgs[1];
                // Any value other than the exact text "English", such as "english" or "Spanish",
                // gets the Spanish captions.
                if (MyProject.Application.CommandLineArgs[0] != "English")
                {
                    Text = "JaltaNo";
                    TabPageRestore.Text = "Restaurar Base de Datos";
                    lblRestoreFrom.Text = "Restaurar de:";
                    btnRestore.Text = "Restaurar Ahora";
                    lblPleaseWaitRestore.Text = "Por favor espere";
                    btnExit.Text = "Salir";
                }
                // Stays disabled until btnOpenFile_Click has stored a path, so the script is never
                // built from an empty path.
                btnRestore.Enabled = false;
            }
            catch (Exception ex)
            {
                Interaction.MsgBox(ex.Message);
            }
        }

        public void GenerateRestoreScript()
        {
            // Quotes are doubled so a path like C:\O'Neil\db.bak stays inside the N'...' literal
            // as C:\O''Neil\db.bak. STATS = 10 makes the server report progress in steps of 10
            // percent.
            strSQLRestore = "RESTORE DATABASE [POSDATABASE.MDF] FROM  DISK = N'" + txtRestorePath.Text.Replace("'", "''") + "' WITH  FILE = 1,  NOUNLOAD,  STATS = 10" + "\r\n";
            // GO ends the batch for sqlcmd.
            strSQLRestore = strSQLRestore + "GO";
            // false overwrites any earlier script; RunRestoreDB reads this same path.
            MyProject.Computer.FileSystem.WriteAllText(MyProject.Computer.FileSystem.CurrentDirectory + "\\restore.sql", strSQLRestore, false);
        }

        private void btnOpenFile_Click(object sender, EventArgs e)
        {
            if (OpenFileDialogRestore.ShowDialog() == DialogResult.OK)
            {
                txtRestorePath.Text = OpenFileDialogRestore.FileName;
                btnRestore.Enabled = true;
            }
        }

        private void btnRestore_Click(object sender, EventArgs e)
        {
            // RunRestoreDB blocks the UI thread until sqlcmd exits, so DoEvents lets the hidden
            // and shown controls repaint first.
            Application.DoEvents();
            btnExit.Visible = false;
            lblPleaseWaitRestore.Visible = true;
            ProgressBar1.Visible = true;
            Application.DoEvents();
            btnRestore.Visible = false;
            GenerateRestoreScript();
            Application.DoEvents();
            RunRestoreDB();
            ProgressBar1.Visible = false;
            btnRestore.Visible = true;
            btnExit.Visible = true;
            lblPleaseWaitRestore.Visible = false;
        }

        public void RunRestoreDB()
        {

            string eSuccess;
            string eFail;
            // Same exact match on "English" as in Load, so the messages follow the captions'
            // language.
            if (MyProject.Application.CommandLineArgs[0] == "English")
            {
                eSuccess = "Database restore completed successfuly.";
                eFail = "Database restore failed.";
            }
            else
            {
                eSuccess = "Restauración de la copia de seguridad realizada exitosamente.";
                eFail = " La restauración de la copia de seguridad no se pudo realizar.";
            }
            try
            {
                // sqlcmd runs hidden and is waited for; its exit code 0 is treated as success. -b
                // makes an error in the script, such as a failed RESTORE, end sqlcmd with exit code
                // 1; without it sqlcmd exits 0 after errors.
                // Quotes are stripped from the server name so it cannot close the -S argument early.
                var sqlcmd = Process.Start(new ProcessStartInfo("sqlcmd", "-b -S \"" + (strServer ?? "").Replace("\"", "") + "\" -i \"" + MyProject.Computer.FileSystem.CurrentDirectory + "\\restore.sql\"") { WindowStyle = ProcessWindowStyle.Hidden, CreateNoWindow = true, UseShellExecute = false });
                sqlcmd.WaitForExit();
                var result = sqlcmd.ExitCode;
                if (result == 0)
                {
                    Interaction.MsgBox(eSuccess, MsgBoxStyle.OkOnly, "JaltaNo");
                }
                else
                {
                    Interaction.MsgBox(eFail, MsgBoxStyle.OkOnly, "JaltaNo");
                }
            }
            catch (Exception ex)
            {
                Interaction.MsgBox(ex.Message);
            }
        }

        private void btnExit_Click(object sender, EventArgs e)
        {
            Close();
        }



    }
}
