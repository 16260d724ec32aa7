namespace DrateRex.BL.RIAAActionsSetup.My
{

[Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
[System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
[System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "10.0.0.0")]
internal partial class MyApplication : Microsoft.VisualBasic.ApplicationServices.ApplicationBase
{
}

}
