/*
 * Subclasses the application class to reach its protected startup members, then checks that its
 * main form is the shared My.Forms frmMain and that it runs single-instance, with visual styles,
 * saved settings and shutdown when that form closes.
 */
using System.Windows.Forms;
using Microsoft.VisualBasic.ApplicationServices;
using Xunit;
using ZeusDBSetupHelper.My;

namespace ZeusDBSetupHelper.Tests
{
    public class StartTests
    {
        private sealed class Start : MyApplication
        {
            public Form CreateMainForm()
            {
                OnCreateMainForm();
                return MainForm;
            }

            public bool SingleInstance => IsSingleInstance;
            public bool VisualStyles => EnableVisualStyles;
            public ShutdownMode ShutdownWhen => ShutdownStyle;
        }

        [Fact]
        public void Z1_StartsAsASingleInstanceWithFrmMainAsItsMainWindow()
        {
            var start = new Start();
            Form main = start.CreateMainForm();
            Assert.IsType<frmMain>(main);
            Assert.Same(MyProject.Forms.frmMain, main);
            Assert.Equal("ZeusDBSetupHelper", main.Text);
            Assert.True(start.SingleInstance);
            Assert.True(start.VisualStyles);
            Assert.True(start.SaveMySettingsOnExit);
            Assert.Equal(ShutdownMode.AfterMainFormCloses, start.ShutdownWhen);
            main.Dispose();
            // The MyForms getter replaces a disposed form with a new one, so the disposed form is
            // never handed out again.
            Assert.NotSame(main, MyProject.Forms.frmMain);
        }
    }
}
