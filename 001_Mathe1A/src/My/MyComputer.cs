namespace Mathe1A.My;

[System.CodeDom.Compiler.GeneratedCode("MyTemplate", "10.0.0.0")]
[System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
internal class MyComputer : Microsoft.VisualBasic.Devices.Computer {
    [System.Diagnostics.DebuggerHidden, System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
    public MyComputer() {
    }
}
