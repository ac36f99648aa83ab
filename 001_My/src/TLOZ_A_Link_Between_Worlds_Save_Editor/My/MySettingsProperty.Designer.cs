namespace TLOZ_A_Link_Between_Worlds_Save_Editor.My
{
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    internal static class MySettingsProperty
    {
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::TLOZ_A_Link_Between_Worlds_Save_Editor.My.MySettings Settings
        {
            get
            {
                return global::TLOZ_A_Link_Between_Worlds_Save_Editor.My.MySettings.Default;
            }
        }
    }
}
