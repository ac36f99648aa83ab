namespace Jalreza.My
{

[System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "11.0.0.0"), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
internal class MyComputer : Microsoft.VisualBasic.Devices.Computer
{

    [System.Diagnostics.DebuggerHidden, System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)]
    public MyComputer() : base()
    {
    }
}
}
namespace Jalreza.My.Resources
{
[Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"), System.Diagnostics.DebuggerNonUserCodeAttribute(), Microsoft.VisualBasic.HideModuleNameAttribute()]
internal sealed class Resources
{

    private static System.Resources.ResourceManager resourceMan;

    private static System.Globalization.CultureInfo resourceCulture;
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    internal static System.Resources.ResourceManager ResourceManager
    {
        get
        {
            if (object.ReferenceEquals(resourceMan, null))
            {
                System.Resources.ResourceManager temp = new System.Resources.ResourceManager("Jalreza.Resources", typeof(Resources).Assembly);
                resourceMan = temp;
            }

            return resourceMan;
        }
    }
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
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

    internal static System.Drawing.Icon _2332
    {
        get
        {
            object obj = ResourceManager.GetObject("_2332", resourceCulture);
            return ((System.Drawing.Icon)(obj));
        }
    }

    internal static System.Drawing.Bitmap aide
    {
        get
        {
            object obj = ResourceManager.GetObject("aide", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap Caisson_Palplanche
    {
        get
        {
            object obj = ResourceManager.GetObject("Caisson_Palplanche", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap calculator
    {
        get
        {
            object obj = ResourceManager.GetObject("calculator", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap cd
    {
        get
        {
            object obj = ResourceManager.GetObject("cd", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap croixVerte17x17
    {
        get
        {
            object obj = ResourceManager.GetObject("croixVerte17x17", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap data
    {
        get
        {
            object obj = ResourceManager.GetObject("data", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap delete
    {
        get
        {
            object obj = ResourceManager.GetObject("delete", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap flag_green
    {
        get
        {
            object obj = ResourceManager.GetObject("flag_green", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap flag_red
    {
        get
        {
            object obj = ResourceManager.GetObject("flag_red", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap fondationPieu
    {
        get
        {
            object obj = ResourceManager.GetObject("fondationPieu", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap Fut_helice_epaisse
    {
        get
        {
            object obj = ResourceManager.GetObject("Fut_helice_epaisse", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap Fut_helice_ordinaire
    {
        get
        {
            object obj = ResourceManager.GetObject("Fut_helice_ordinaire", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap ImgArgile1
    {
        get
        {
            object obj = ResourceManager.GetObject("ImgArgile1", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap ImgCraie
    {
        get
        {
            object obj = ResourceManager.GetObject("ImgCraie", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap ImgLimon1
    {
        get
        {
            object obj = ResourceManager.GetObject("ImgLimon1", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap ImgLimon2
    {
        get
        {
            object obj = ResourceManager.GetObject("ImgLimon2", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap ImgMarneCalcaire
    {
        get
        {
            object obj = ResourceManager.GetObject("ImgMarneCalcaire", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap ImgRemblai
    {
        get
        {
            object obj = ResourceManager.GetObject("ImgRemblai", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap ImgRocher
    {
        get
        {
            object obj = ResourceManager.GetObject("ImgRocher", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap ImgSableGrave
    {
        get
        {
            object obj = ResourceManager.GetObject("ImgSableGrave", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap Ouvrir
    {
        get
        {
            object obj = ResourceManager.GetObject("Ouvrir", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap Palplanche_Profil
    {
        get
        {
            object obj = ResourceManager.GetObject("Palplanche_Profil", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap pda_write
    {
        get
        {
            object obj = ResourceManager.GetObject("pda_write", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap Pieux_H
    {
        get
        {
            object obj = ResourceManager.GetObject("Pieux_H", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap printer
    {
        get
        {
            object obj = ResourceManager.GetObject("printer", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap Profil_circulaire
    {
        get
        {
            object obj = ResourceManager.GetObject("Profil_circulaire", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap Profil_rectangulaire
    {
        get
        {
            object obj = ResourceManager.GetObject("Profil_rectangulaire", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap Profil_rectangulaire_arrondi
    {
        get
        {
            object obj = ResourceManager.GetObject("Profil_rectangulaire_arrondi", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }

    internal static System.Drawing.Bitmap Sol_675x900
    {
        get
        {
            object obj = ResourceManager.GetObject("Sol_675x900", resourceCulture);
            return ((System.Drawing.Bitmap)(obj));
        }
    }
}
}
namespace Jalreza.My
{
[Microsoft.VisualBasic.CompilerServices.StandardModule(), Microsoft.VisualBasic.HideModuleName(), System.Diagnostics.DebuggerNonUserCode()]
internal sealed class MySettingsProperty
{
    [System.ComponentModel.Design.HelpKeyword("My.Settings")]
    internal static Jalreza.My.MySettings Settings
    {
        get
        {
            return Jalreza.My.MySettings.Default;
        }
    }
}
}
