/*
 * Gives DatabaseManager's My namespace its MyComputer, a subclass of the Visual Basic Computer
 * that MyProject.Computer creates on first use, once per thread.
 */
namespace DatabaseManager.My {

    /// <summary>
    /// Adds no members, so all it offers comes from the Computer base class.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal class MyComputer : global::Microsoft.VisualBasic.Devices.Computer {

        [global::System.Diagnostics.DebuggerHiddenAttribute]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public MyComputer() : base() {
        }
    }
}
