namespace DrateRex.BL.RIAAActionsSetup.My
{

[Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
[System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
[System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "10.0.0.0")]
internal partial class MyComputer : Microsoft.VisualBasic.Devices.Computer
{
    [System.Diagnostics.DebuggerHidden()]
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
    public MyComputer() : base()
    {
    }
}

}
