namespace BackPackAPI_PartI_VB
{
    namespace My
    {
        [global::Microsoft.VisualBasic.CompilerServices.StandardModule()]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        [global::Microsoft.VisualBasic.HideModuleName()]
        internal sealed class MySettingsProperty
        {
            [global::System.ComponentModel.Design.HelpKeyword("My.Settings")]
            internal static Settings Settings
            {
                get
                {
                    return Settings.Default;
                }
            }
        }
    }

    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Advanced)]
    internal sealed class Settings : global::System.Configuration.ApplicationSettingsBase
    {

        private static Settings defaultInstance = new Settings();

        public Settings()
        {
        }

        public static Settings Default
        {
            get
            {
                return defaultInstance;
            }
        }
    }
}
