namespace Mathe1A.My;

[global::Microsoft.VisualBasic.HideModuleNameAttribute()]
[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
[global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
internal sealed class MySettingsProperty {
    [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
    internal static MySettings Settings => MySettings.Default;
}
