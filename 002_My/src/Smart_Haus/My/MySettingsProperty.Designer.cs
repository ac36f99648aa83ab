#pragma warning disable 1591

namespace Smart_Haus.My {
    
    
    [global::Microsoft.VisualBasic.HideModuleName()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::Microsoft.VisualBasic.CompilerServices.StandardModule()]
    internal sealed class MySettingsProperty {
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::Smart_Haus.My.MySettings Settings {
            get {
                return global::Smart_Haus.My.MySettings.Default;
            }
        }
    }
}

#pragma warning restore 1591
