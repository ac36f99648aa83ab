namespace Encryption
{
    [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal sealed class Settings : System.Configuration.ApplicationSettingsBase
    {
        private static Settings defaultInstance = new Settings();

        public Settings()
        {
        }

        public static Settings Default
        {
            get
            {
                Settings instanceRet = defaultInstance;
                return instanceRet;
            }
        }

        [global::System.Configuration.SpecialSetting(global::System.Configuration.SpecialSetting.ConnectionString)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        [global::System.Configuration.ApplicationScopedSetting()]
        [global::System.Configuration.DefaultSettingValue("Data Source=.\\SQLEXPRESS;AttachDbFilename=|DataDirectory|\\CreditCards.mdf;Initial Ca" + "talog=CreditCards;Integrated Security=True")]
        public string CreditCardsConnectionString
        {
            get
            {
                string instanceRet = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this["CreditCardsConnectionString"]);
                return instanceRet;
            }
        }

        [global::System.Configuration.SpecialSetting(global::System.Configuration.SpecialSetting.ConnectionString)]
        [global::System.Configuration.ApplicationScopedSetting()]
        [global::System.Configuration.DefaultSettingValue("Data Source=.\\SQLEXPRESS;AttachDbFilename=|DataDirectory|\\bin\\Debug\\CreditCards.mdf" + ";Integrated Security=True;User Instance=True")]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        public string CreditCardsConnectionString1
        {
            get
            {
                string instanceRet = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this["CreditCardsConnectionString1"]);
                return instanceRet;
            }
        }
    }
}
