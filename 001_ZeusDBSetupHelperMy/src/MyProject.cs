namespace ZeusDBSetupHelper.My {

    /// <summary>
    /// The My namespace that Visual Basic makes for a Windows Forms application: the single
    /// MyApplication, the MyComputer and the default instances of the forms, one set per thread.
    /// </summary>
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal static class MyProject {

        [global::System.ThreadStatic]
        private static MyComputer m_Computer;

        [global::System.ThreadStatic]
        private static MyForms m_Forms;

        private static readonly MyApplication m_Application = new MyApplication();

        internal static MyApplication Application {
            get { return m_Application; }
        }

        internal static MyComputer Computer {
            get { return m_Computer ?? (m_Computer = new MyComputer()); }
        }

        internal static MyForms Forms {
            get { return m_Forms ?? (m_Forms = new MyForms()); }
        }

        internal sealed class MyForms {

            private global::ZeusDBSetupHelper.frmMain m_frmMain;

            /// <summary>The default instance of frmMain, made anew once the last one is disposed.</summary>
            public global::ZeusDBSetupHelper.frmMain frmMain {
                get {
                    if (m_frmMain == null || m_frmMain.IsDisposed)
                        m_frmMain = new global::ZeusDBSetupHelper.frmMain();
                    return m_frmMain;
                }
                set { m_frmMain = value; }
            }
        }
    }
}
