namespace NFeLib.My {
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    internal static class MySettingsProperty {

        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::NFeLib.My.Settings Settings {
            get {
                return global::NFeLib.My.Settings.Default;
            }
        }
    }
}
