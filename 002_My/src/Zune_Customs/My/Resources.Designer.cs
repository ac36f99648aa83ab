using Microsoft.VisualBasic;
using Microsoft.VisualBasic.ApplicationServices;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.Devices;
using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Globalization;
using System.Resources;
using System.Runtime.CompilerServices;
using Zune_Customs.My.Resources;

namespace Zune_Customs.My
{
    [GeneratedCode("MyTemplate", "8.0.0.0"), EditorBrowsable(EditorBrowsableState.Never)]
    internal class MyApplication : ApplicationBase
    {
        public MyApplication()
        {
        }
    }

    [GeneratedCode("MyTemplate", "8.0.0.0"), EditorBrowsable(EditorBrowsableState.Never)]
    internal class MyComputer : Computer
    {
        [DebuggerHidden, EditorBrowsable(EditorBrowsableState.Never)]
        public MyComputer()
        {
        }
    }
}

namespace Zune_Customs.My.Resources
{
    [global::Microsoft.VisualBasic.HideModuleName, global::System.CodeDom.Compiler.GeneratedCode("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), global::System.Diagnostics.DebuggerNonUserCode, global::Microsoft.VisualBasic.CompilerServices.StandardModule]
    internal sealed class Resources
    {
        private static global::System.Resources.ResourceManager resourceMan;

        private static global::System.Globalization.CultureInfo resourceCulture;

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Resources.ResourceManager ResourceManager
        {
            get
            {
                if (object.ReferenceEquals(resourceMan, null))
                {
                    global::System.Resources.ResourceManager resourceManager = new global::System.Resources.ResourceManager("Zune_Customs.Resources", typeof(Zune_Customs.My.Resources.Resources).Assembly);
                    resourceMan = resourceManager;
                }
                return resourceMan;
            }
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Globalization.CultureInfo Culture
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

        internal static global::System.Drawing.Bitmap _112_Tick_Green_16x16_72
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("112_Tick_Green_16x16_72", resourceCulture));
                return (global::System.Drawing.Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap _1385_Disable_16x16_72
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("1385_Disable_16x16_72", resourceCulture));
                return (global::System.Drawing.Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap _error
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("_error", resourceCulture));
                return (global::System.Drawing.Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap add_artist
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("add_artist", resourceCulture));
                return (global::System.Drawing.Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap add_artist1
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("add_artist1", resourceCulture));
                return (global::System.Drawing.Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap app_bg
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("app_bg", resourceCulture));
                return (global::System.Drawing.Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap app_line
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("app_line", resourceCulture));
                return (global::System.Drawing.Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap command_link_16x16
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("command_link_16x16", resourceCulture));
                return (global::System.Drawing.Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap customs_logo
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("customs_logo", resourceCulture));
                return (global::System.Drawing.Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap delete_12x12
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("delete_12x12", resourceCulture));
                return (global::System.Drawing.Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap menu_banner
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("menu_banner", resourceCulture));
                return (global::System.Drawing.Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap wizard_bg
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("wizard_bg", resourceCulture));
                return (global::System.Drawing.Bitmap)obj;
            }
        }
    }
}

namespace Zune_Customs.My
{
    [global::Microsoft.VisualBasic.HideModuleName, global::System.Diagnostics.DebuggerNonUserCode, global::Microsoft.VisualBasic.CompilerServices.StandardModule]
    internal sealed class MySettingsProperty
    {
        [global::System.ComponentModel.Design.HelpKeyword("My.Settings")]
        internal static global::Zune_Customs.My.MySettings Settings
        {
            get
            {
                return global::Zune_Customs.My.MySettings.Default;
            }
        }
    }
}
