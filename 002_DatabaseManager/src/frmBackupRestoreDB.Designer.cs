using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace DatabaseManager
{
    [DesignerGenerated]
    public partial class frmBackupRestoreDB : Form
    {
        private IContainer components;
        [AccessedThroughProperty("SaveFileDialogBackup")]
        private SaveFileDialog _SaveFileDialogBackup;
        [AccessedThroughProperty("TabControlBackupRestore")]
        private TabControl _TabControlBackupRestore;
        [AccessedThroughProperty("TabPageRestore")]
        private TabPage _TabPageRestore;
        [AccessedThroughProperty("ProgressBar1")]
        private ProgressBar _ProgressBar1;
        [AccessedThroughProperty("btnRestore")]
        private Button _btnRestore;
        [AccessedThroughProperty("btnOpenFile")]
        private Button _btnOpenFile;
        [AccessedThroughProperty("txtRestorePath")]
        private TextBox _txtRestorePath;
        [AccessedThroughProperty("lblRestoreFrom")]
        private Label _lblRestoreFrom;
        [AccessedThroughProperty("lblPleaseWaitRestore")]
        private Label _lblPleaseWaitRestore;
        [AccessedThroughProperty("OpenFileDialogRestore")]
        private OpenFileDialog _OpenFileDialogRestore;
        [AccessedThroughProperty("btnExit")]
        private Button _btnExit;
        private string strSQLRestore;
        private string strServer;
        [DebuggerNonUserCode]
        public frmBackupRestoreDB()
        {
            Load += frmBackupRestoreDB_Load;
            InitializeComponent();
        }
        [DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }
        [DebuggerStepThrough]
        private void InitializeComponent()
        {
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(DatabaseManager.frmBackupRestoreDB));
            SaveFileDialogBackup = new System.Windows.Forms.SaveFileDialog();
            TabControlBackupRestore = new System.Windows.Forms.TabControl();
            TabPageRestore = new System.Windows.Forms.TabPage();
            btnExit = new System.Windows.Forms.Button();
            btnRestore = new System.Windows.Forms.Button();
            lblPleaseWaitRestore = new System.Windows.Forms.Label();
            btnOpenFile = new System.Windows.Forms.Button();
            txtRestorePath = new System.Windows.Forms.TextBox();
            lblRestoreFrom = new System.Windows.Forms.Label();
            ProgressBar1 = new System.Windows.Forms.ProgressBar();
            OpenFileDialogRestore = new System.Windows.Forms.OpenFileDialog();
            TabControlBackupRestore.SuspendLayout();
            TabPageRestore.SuspendLayout();
            SuspendLayout();
            // 
            // SaveFileDialogBackup
            // 
            SaveFileDialogBackup.Filter = " Backup Files (*.bak)|*.bak";
            // 
            // TabControlBackupRestore
            // 
            TabControlBackupRestore.Controls.Add(TabPageRestore);
            TabControlBackupRestore.Dock = System.Windows.Forms.DockStyle.Top;
            TabControlBackupRestore.Location = new System.Drawing.Point(0, 0);
            TabControlBackupRestore.Name = "TabControlBackupRestore";
            TabControlBackupRestore.SelectedIndex = 0;
            TabControlBackupRestore.Size = new System.Drawing.Size(552, 208);
            TabControlBackupRestore.TabIndex = 1;
            // 
            // TabPageRestore
            // 
            TabPageRestore.Controls.Add(btnExit);
            TabPageRestore.Controls.Add(btnRestore);
            TabPageRestore.Controls.Add(lblPleaseWaitRestore);
            TabPageRestore.Controls.Add(btnOpenFile);
            TabPageRestore.Controls.Add(txtRestorePath);
            TabPageRestore.Controls.Add(lblRestoreFrom);
            TabPageRestore.Location = new System.Drawing.Point(4, 28);
            TabPageRestore.Name = "TabPageRestore";
            TabPageRestore.Padding = new System.Windows.Forms.Padding(3);
            TabPageRestore.Size = new System.Drawing.Size(544, 176);
            TabPageRestore.TabIndex = 1;
            TabPageRestore.Text = "Restore Database";
            TabPageRestore.UseVisualStyleBackColor = true;
            // 
            // btnExit
            // 
            btnExit.Image = (System.Drawing.Image)resources.GetObject("btnExit.Image");
            btnExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            btnExit.Location = new System.Drawing.Point(15, 100);
            btnExit.Name = "btnExit";
            btnExit.Size = new System.Drawing.Size(90, 57);
            btnExit.TabIndex = 9;
            btnExit.Text = "Exit";
            btnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            btnExit.UseVisualStyleBackColor = true;
            // 
            // btnRestore
            // 
            btnRestore.Image = (System.Drawing.Image)resources.GetObject("btnRestore.Image");
            btnRestore.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            btnRestore.Location = new System.Drawing.Point(379, 100);
            btnRestore.Name = "btnRestore";
            btnRestore.Size = new System.Drawing.Size(150, 57);
            btnRestore.TabIndex = 4;
            btnRestore.Text = "Restore Now";
            btnRestore.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            btnRestore.UseVisualStyleBackColor = true;
            // 
            // lblPleaseWaitRestore
            // 
            lblPleaseWaitRestore.Location = new System.Drawing.Point(202, 118);
            lblPleaseWaitRestore.Name = "lblPleaseWaitRestore";
            lblPleaseWaitRestore.Size = new System.Drawing.Size(140, 21);
            lblPleaseWaitRestore.TabIndex = 8;
            lblPleaseWaitRestore.Text = "Please wait";
            lblPleaseWaitRestore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            lblPleaseWaitRestore.Visible = false;
            // 
            // btnOpenFile
            // 
            btnOpenFile.BackgroundImage = (System.Drawing.Image)resources.GetObject("btnOpenFile.BackgroundImage");
            btnOpenFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            btnOpenFile.Location = new System.Drawing.Point(490, 50);
            btnOpenFile.Name = "btnOpenFile";
            btnOpenFile.Size = new System.Drawing.Size(39, 35);
            btnOpenFile.TabIndex = 7;
            btnOpenFile.UseVisualStyleBackColor = true;
            // 
            // txtRestorePath
            // 
            txtRestorePath.BackColor = System.Drawing.Color.White;
            txtRestorePath.Font = new System.Drawing.Font("Arial", 11f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            txtRestorePath.Location = new System.Drawing.Point(15, 56);
            txtRestorePath.Name = "txtRestorePath";
            txtRestorePath.ReadOnly = true;
            txtRestorePath.Size = new System.Drawing.Size(469, 24);
            txtRestorePath.TabIndex = 5;
            // 
            // lblRestoreFrom
            // 
            lblRestoreFrom.AutoSize = true;
            lblRestoreFrom.Location = new System.Drawing.Point(11, 24);
            lblRestoreFrom.Name = "lblRestoreFrom";
            lblRestoreFrom.Size = new System.Drawing.Size(119, 19);
            lblRestoreFrom.TabIndex = 6;
            lblRestoreFrom.Text = "Restore From:";
            // 
            // ProgressBar1
            // 
            ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom;
            ProgressBar1.Location = new System.Drawing.Point(0, 206);
            ProgressBar1.Name = "ProgressBar1";
            ProgressBar1.Size = new System.Drawing.Size(552, 23);
            ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee;
            ProgressBar1.TabIndex = 4;
            ProgressBar1.Visible = false;
            // 
            // OpenFileDialogRestore
            // 
            OpenFileDialogRestore.Filter = " Backup Files (*.bak)|*.bak";
            // 
            // frmBackupRestoreDB
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(10f, 19f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(552, 229);
            Controls.Add(ProgressBar1);
            Controls.Add(TabControlBackupRestore);
            Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            Margin = new System.Windows.Forms.Padding(4);
            MaximizeBox = false;
            MinimizeBox = false;
            Name = "frmBackupRestoreDB";
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "JaltaNo";
            TabControlBackupRestore.ResumeLayout(false);
            TabPageRestore.ResumeLayout(false);
            TabPageRestore.PerformLayout();
            ResumeLayout(false);
        }

        internal virtual SaveFileDialog SaveFileDialogBackup
        {
            [DebuggerNonUserCode]
            get
            {
                return _SaveFileDialogBackup;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _SaveFileDialogBackup = value;
            }
        }

        internal virtual TabControl TabControlBackupRestore
        {
            [DebuggerNonUserCode]
            get
            {
                return _TabControlBackupRestore;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _TabControlBackupRestore = value;
            }
        }

        internal virtual TabPage TabPageRestore
        {
            [DebuggerNonUserCode]
            get
            {
                return _TabPageRestore;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _TabPageRestore = value;
            }
        }

        internal virtual ProgressBar ProgressBar1
        {
            [DebuggerNonUserCode]
            get
            {
                return _ProgressBar1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _ProgressBar1 = value;
            }
        }

        internal virtual Button btnRestore
        {
            [DebuggerNonUserCode]
            get
            {
                return _btnRestore;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                EventHandler obj = btnRestore_Click;
                if (_btnRestore != null)
                {
                    _btnRestore.Click -= obj;
                }

                _btnRestore = value;
                if (_btnRestore != null)
                {
                    _btnRestore.Click += obj;
                }
            }
        }

        internal virtual Button btnOpenFile
        {
            [DebuggerNonUserCode]
            get
            {
                return _btnOpenFile;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                EventHandler obj = btnOpenFile_Click;
                if (_btnOpenFile != null)
                {
                    _btnOpenFile.Click -= obj;
                }

                _btnOpenFile = value;
                if (_btnOpenFile != null)
                {
                    _btnOpenFile.Click += obj;
                }
            }
        }

        internal virtual TextBox txtRestorePath
        {
            [DebuggerNonUserCode]
            get
            {
                return _txtRestorePath;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _txtRestorePath = value;
            }
        }

        internal virtual Label lblRestoreFrom
        {
            [DebuggerNonUserCode]
            get
            {
                return _lblRestoreFrom;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _lblRestoreFrom = value;
            }
        }

        internal virtual Label lblPleaseWaitRestore
        {
            [DebuggerNonUserCode]
            get
            {
                return _lblPleaseWaitRestore;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _lblPleaseWaitRestore = value;
            }
        }

        internal virtual OpenFileDialog OpenFileDialogRestore
        {
            [DebuggerNonUserCode]
            get
            {
                return _OpenFileDialogRestore;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                _OpenFileDialogRestore = value;
            }
        }

        internal virtual Button btnExit
        {
            [DebuggerNonUserCode]
            get
            {
                return _btnExit;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode]
            set
            {
                EventHandler obj = btnExit_Click;
                if (_btnExit != null)
                {
                    _btnExit.Click -= obj;
                }

                _btnExit = value;
                if (_btnExit != null)
                {
                    _btnExit.Click += obj;
                }
            }
        }
    }
}
