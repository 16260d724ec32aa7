/*
 * Declares the generated MyComputer class, derived from the Visual Basic Computer device object
 * and hidden from editor browsing.
 */
namespace DrateRex.BL.RenvaTor.My {
    using System.Diagnostics;
    using Microsoft.VisualBasic;
    using System.Resources;
    using System.ComponentModel;
    using System.CodeDom.Compiler;
    
    
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "10.0.0.0")]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal class MyComputer : global::Microsoft.VisualBasic.Devices.Computer {
        /// <summary>
        /// Empty constructor; all behavior comes from the Computer base class.
        /// </summary>
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::System.Diagnostics.DebuggerHidden()]
        public MyComputer() {
        }
    }
}
