namespace Mathe1A.My;

[global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
[global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0")]
internal sealed class MySettings : global::System.Configuration.ApplicationSettingsBase {

    private static bool addedHandler;

    private static MySettings defaultInstance = (MySettings)global::System.Configuration.SettingsBase.Synchronized(new MySettings());

    private static object addedHandlerLockObject = new object();

    [global::System.Diagnostics.DebuggerNonUserCode()]
    public MySettings() {
    }

    [global::System.Diagnostics.DebuggerNonUserCode()]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
    private static void AutoSaveSettings(object sender, global::System.EventArgs e) {
        if (global::Mathe1A.My.MyProject.Application.SaveMySettingsOnExit) {
            MySettingsProperty.Settings.Save();
        }
    }

    public static MySettings Default {
        get {
            if (!addedHandler) {
                lock (addedHandlerLockObject) {
                    if (!addedHandler) {
                        global::Mathe1A.My.MyProject.Application.Shutdown += AutoSaveSettings;
                        addedHandler = true;
                    }
                }
            }
			return defaultInstance;
        }
	}
}
