namespace ARIANE.My
{
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0")]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
    internal sealed class MySettings :
        global::System.Configuration.ApplicationSettingsBase
    {

        static MySettings defaultInstance =
            ((MySettings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new MySettings())));

        public MySettings()
        {
        }

        public static MySettings Default
        {
            get
            {
                MySettings defaultInstance = MySettings.defaultInstance;
                return defaultInstance;
            }
        }

        [global::System.Configuration.DefaultSettingValueAttribute("GMAO")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public string nom
        {
            get
            {
                string value = ((string)(this["nom"]));
                return value;
            }
            set
            {
                this["nom"] = ((string)(value));
            }
        }

        [global::System.Configuration.DefaultSettingValueAttribute("<password>")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public string mdp
        {
            get
            {
                string value = ((string)(this["mdp"]));
                return value;
            }
            set
            {
                this["mdp"] = ((string)(value));
            }
        }

        [global::System.Configuration.DefaultSettingValueAttribute("2021-01-20")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public global::System.DateTime fin
        {
            get
            {
                global::System.DateTime value = ((global::System.DateTime)(this["fin"]));
                return value;
            }
            set
            {
                this["fin"] = ((global::System.DateTime)(value));
            }
        }
    }
}

namespace ARIANE.My
{
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    internal sealed class MySettingsProperty
    {
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::ARIANE.My.MySettings Settings
        {
            get
            {
                return global::ARIANE.My.MySettings.Default;
            }
        }
    }
}
