namespace IntellisenseInZone
{
  [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)]
  internal sealed class Settings : System.Configuration.ApplicationSettingsBase
  {
    private static Settings defaultInstance = new Settings();

    public static Settings Default
    {
      get
      {
        return defaultInstance;
      }
    }
  }
}

namespace IntellisenseInZone.My
{
  [Microsoft.VisualBasic.HideModuleName()]
  [Microsoft.VisualBasic.CompilerServices.StandardModule()]
  [System.Diagnostics.DebuggerNonUserCode()]
  internal sealed class MySettingsProperty
  {
    [System.ComponentModel.Design.HelpKeyword("My.Settings")]
    internal static IntellisenseInZone.Settings Settings
    {
      get
      {
        return IntellisenseInZone.Settings.Default;
      }
    }
  }
}
