namespace DatabaseManager.My {

    /// <summary>
    /// The My namespace that Visual Basic makes for a Windows Forms application: the single
    /// MyApplication and a MyComputer for each thread.
    /// </summary>
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal static class MyProject {

        [global::System.ThreadStatic]
        private static MyComputer m_Computer;

        private static readonly MyApplication m_Application = new MyApplication();

        internal static MyApplication Application {
            get { return m_Application; }
        }

        internal static MyComputer Computer {
            get { return m_Computer ?? (m_Computer = new MyComputer()); }
        }
    }
}
