namespace IntellisenseInZone.My
{
  [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
  internal class MyApplication : Microsoft.VisualBasic.ApplicationServices.ApplicationBase
  {
  }

  [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
  internal class MyComputer : Microsoft.VisualBasic.Devices.Computer
  {
  }
}

namespace IntellisenseInZone.My.Resources
{
  [System.Diagnostics.DebuggerNonUserCode()]
  [Microsoft.VisualBasic.CompilerServices.StandardModule()]
  [Microsoft.VisualBasic.HideModuleName()]
  internal sealed class Resources
  {
    private static System.Resources.ResourceManager resourceMan;
    private static System.Globalization.CultureInfo resourceCulture;

    [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal static System.Resources.ResourceManager ResourceManager
    {
      get
      {
        System.Resources.ResourceManager temp = resourceMan;
        if ((temp == null))
        {
          System.Resources.ResourceManager temp2 = new System.Resources.ResourceManager("IntellisenseInZone.Resources", typeof(Resources).Assembly);
          resourceMan = temp2;
        }
        return resourceMan;
      }
    }

    [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal static System.Globalization.CultureInfo Culture
    {
      get
      {
        return resourceCulture;
      }
      set
      {
        resourceCulture = value;
      }
    }
  }
}
