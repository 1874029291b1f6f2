using System.Windows.Forms;
namespace ZeusDBSetupHelper
{
    /// <summary>
    /// The helper's main window, opened by My.MyApplication.
    /// </summary>
    public partial class frmMain : Form
    {
        public frmMain()
        {
            Text = "ZeusDBSetupHelper";
            StartPosition = FormStartPosition.CenterScreen;
        }
    }
}
