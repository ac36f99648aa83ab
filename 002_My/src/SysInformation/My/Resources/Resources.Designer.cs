#pragma warning disable 1591
using System.CodeDom.Compiler;
using System.Diagnostics;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Reflection;
using System.Resources;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;

namespace SysInformation.My.Resources
{
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute]
    [global::Microsoft.VisualBasic.HideModuleName]
    [global::Microsoft.VisualBasic.CompilerServices.StandardModule]
    internal sealed class Resources
    {
        static ResourceManager resourceMan;

        static CultureInfo resourceCulture;

        [EditorBrowsable(EditorBrowsableState.Advanced)]
        internal static ResourceManager ResourceManager
        {
            get
            {
                if (ReferenceEquals(resourceMan, null))
                {
                    ResourceManager temp = new ResourceManager("SysInformation.Resources", typeof(Resources).Assembly);
                    resourceMan = temp;
                }
                return resourceMan;
            }
        }

        [EditorBrowsable(EditorBrowsableState.Advanced)]
        internal static CultureInfo Culture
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

        internal static Bitmap _1287684869_personal_information
        {
            get
            {
                object obj = ResourceManager.GetObject("1287684869_personal-information", resourceCulture);
                return (Bitmap)obj;
            }
        }

        internal static Bitmap banner_green
        {
            get
            {
                object obj = ResourceManager.GetObject("banner_green", resourceCulture);
                return (Bitmap)obj;
            }
        }

        internal static Bitmap Home
        {
            get
            {
                object obj = ResourceManager.GetObject("Home", resourceCulture);
                return (Bitmap)obj;
            }
        }

        internal static Bitmap Power
        {
            get
            {
                object obj = ResourceManager.GetObject("Power", resourceCulture);
                return (Bitmap)obj;
            }
        }

        internal static Bitmap Sys_Information_Splash_Template
        {
            get
            {
                object obj = ResourceManager.GetObject("Sys Information Splash Template", resourceCulture);
                return (Bitmap)obj;
            }
        }

        internal static Bitmap SysInformation
        {
            get
            {
                object obj = ResourceManager.GetObject("SysInformation", resourceCulture);
                return (Bitmap)obj;
            }
        }

        internal static Bitmap Wrench
        {
            get
            {
                object obj = ResourceManager.GetObject("Wrench", resourceCulture);
                return (Bitmap)obj;
            }
        }
    }
}

namespace SysInformation.My
{
    [global::Microsoft.VisualBasic.CompilerServices.StandardModule]
    [global::System.Diagnostics.DebuggerNonUserCode]
    [global::Microsoft.VisualBasic.HideModuleName]
    internal sealed class MySettingsProperty
    {
        [global::System.ComponentModel.Design.HelpKeyword("My.Settings")]
        internal static MySettings Settings
        {
            get { return MySettings.Default; }
        }
    }
}
#pragma warning restore 1591
