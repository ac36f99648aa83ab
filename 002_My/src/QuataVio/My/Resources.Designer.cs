using System.Drawing;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic.CompilerServices;

namespace QuataVio.My
{
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal class MyApplication : global::Microsoft.VisualBasic.ApplicationServices.ApplicationBase
    {
        public MyApplication()
            : base()
        {
        }
    }

    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal class MyComputer : global::Microsoft.VisualBasic.Devices.Computer
    {
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public MyComputer()
            : base()
        {
        }
    }

    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    internal sealed class MyProject
    {
        private static readonly MyProject.ThreadSafeObjectProvider<MyComputer> m_ComputerObjectProvider = new MyProject.ThreadSafeObjectProvider<MyComputer>();

        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Computer")]
        internal static MyComputer Computer
        {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            get
            {
                var computer = m_ComputerObjectProvider.GetInstance;
                return computer;
            }
        }

        private static readonly MyProject.ThreadSafeObjectProvider<MyApplication> m_AppObjectProvider = new MyProject.ThreadSafeObjectProvider<MyApplication>();

        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Application")]
        internal static MyApplication Application
        {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            get
            {
                var application = m_AppObjectProvider.GetInstance;
                return application;
            }
        }

        private static readonly MyProject.ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User> m_UserObjectProvider = new MyProject.ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User>();

        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.User")]
        internal static global::Microsoft.VisualBasic.ApplicationServices.User User
        {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            get
            {
                var user = m_UserObjectProvider.GetInstance;
                return user;
            }
        }

        private static readonly MyProject.ThreadSafeObjectProvider<MyWebServices> m_MyWebServicesObjectProvider = new MyProject.ThreadSafeObjectProvider<MyWebServices>();

        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.WebServices")]
        internal static MyWebServices WebServices
        {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            get
            {
                var webServices = m_MyWebServicesObjectProvider.GetInstance;
                return webServices;
            }
        }

        [global::Microsoft.VisualBasic.MyGroupCollectionAttribute("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", "")]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        internal sealed class MyWebServices
        {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            public override bool Equals(object o)
            {
                bool result = base.Equals(RuntimeHelpers.GetObjectValue(o));
                return result;
            }

            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            public override int GetHashCode()
            {
                int hashCode = base.GetHashCode();
                return hashCode;
            }

            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            internal global::System.Type GetType()
            {
                var type = typeof(MyWebServices);
                return type;
            }

            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            public override string ToString()
            {
                var text = base.ToString();
                return text;
            }

            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            private static T Create__Instance__<T>(T instance) where T : new()
            {
                var result = (object)instance == null ? new T() : instance;
                return result;
            }

            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            private void Dispose__Instance__<T>(ref T instance)
            {
                instance = default(T);
            }

            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            public MyWebServices()
                : base()
            {
            }
        }

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
        internal sealed class ThreadSafeObjectProvider<T> where T : new()
        {
            readonly global::Microsoft.VisualBasic.MyServices.Internal.ContextValue<T> m_Context;

            internal T GetInstance
            {
                [global::System.Diagnostics.DebuggerHiddenAttribute()]
                get
                {
                    var instance = m_Context.Value;
                    if (instance == null)
                    {
                        instance = new T();
                        m_Context.Value = instance;
                    }
                    return instance;
                }
            }

            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            public ThreadSafeObjectProvider()
                : base()
            {
                m_Context = new global::Microsoft.VisualBasic.MyServices.Internal.ContextValue<T>();
            }
        }
    }
}

namespace QuataVio.My.Resources
{
    /// <summary>
    ///   A strongly-typed resource class, for looking up localized strings, etc.
    /// </summary>
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")]
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    internal sealed class Resources
    {
        private static global::System.Resources.ResourceManager resourceMan;

        private static global::System.Globalization.CultureInfo resourceCulture;

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Resources.ResourceManager ResourceManager
        {
            get
            {
                if (object.ReferenceEquals(resourceMan, null))
                {
                    var temp = new global::System.Resources.ResourceManager("QuataVio.Resources", typeof(Resources).Assembly);
                    resourceMan = temp;
                }
                return resourceMan;
            }
        }

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Globalization.CultureInfo Culture
        {
            get
            {
                var temp = resourceCulture;
                return temp;
            }
            set
            {
                resourceCulture = value;
            }
        }

        internal static global::System.Drawing.Bitmap _2
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("_2", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap _3
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("_3", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap _4
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("_4", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap _5
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("_5", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap _6
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("_6", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap _7
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("_7", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap _8
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("_8", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap _9
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("_9", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap _Next
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("_Next", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap _Stop
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("_Stop", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Add
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Add", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Add_Hover
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Add_Hover", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap atafssilia
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("atafssilia", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Delete
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Delete", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Delete_Hover
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Delete_Hover", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Down_Arrow
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Down_Arrow", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap download
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("download", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap download1
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("download1", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap FastForward
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("FastForward", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap FastForward_Hover
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("FastForward_Hover", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap FastReverse
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("FastReverse", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap FastReverse_Hover
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("FastReverse_Hover", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap folder
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("folder", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Icon Folder_Secure
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Folder_Secure", resourceCulture));
                return (Icon)obj;
            }
        }

        internal static global::System.Drawing.Bitmap google
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("google", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap images
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("images", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap imagesCA41RUY9
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("imagesCA41RUY9", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap indecator1
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("indecator1", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Left_Arrow
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Left Arrow", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap logo_video
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("logo_video", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap masrawy_logo
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("masrawy_logo", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Muted_Volume
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Muted_Volume", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Muted_Volume_Hover
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Muted_Volume_Hover", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Next_Hover
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Next_Hover", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Open
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Open", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Open_Hover
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Open_Hover", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Options_Back
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Options_Back", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Pause
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Pause", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Pause_Hover
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Pause_Hover", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Play
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Play", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Play_Hover
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Play_Hover", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Previous
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Previous", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Previous_Hover
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Previous_Hover", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Right_Arrow
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Right Arrow", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Icon Save1
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Save1", resourceCulture));
                return (Icon)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Seven_6
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Seven 6", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap stop_error
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("stop_error", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Stop_Hover
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Stop_Hover", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Upward_Arrow
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Upward_Arrow", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Volume
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Volume", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Bitmap Volume_Hover
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Volume_Hover", resourceCulture));
                return (Bitmap)obj;
            }
        }

        internal static global::System.Drawing.Icon wmp
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("wmp", resourceCulture));
                return (Icon)obj;
            }
        }

        internal static global::System.Drawing.Bitmap youtube
        {
            get
            {
                var obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("youtube", resourceCulture));
                return (Bitmap)obj;
            }
        }
    }
}

namespace QuataVio.My
{
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0")]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
    internal sealed class MySettings : global::System.Configuration.ApplicationSettingsBase
    {
        private static MySettings defaultInstance = ((MySettings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new MySettings())));

        public MySettings()
            : base()
        {
        }

        public static MySettings Default
        {
            get
            {
                var instance = defaultInstance;
                return instance;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("")]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public string ShotPath
        {
            get => Conversions.ToString(this["ShotPath"]);
            set => this["ShotPath"] = value;
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("True")]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public bool Rep_allRadioBTN
        {
            get => Conversions.ToBoolean(this["Rep_allRadioBTN"]);
            set => this["Rep_allRadioBTN"] = value;
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public bool None_RadioBTN
        {
            get => Conversions.ToBoolean(this["None_RadioBTN"]);
            set => this["None_RadioBTN"] = value;
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public bool Shuffle_RadioBTN
        {
            get => Conversions.ToBoolean(this["Shuffle_RadioBTN"]);
            set => this["Shuffle_RadioBTN"] = value;
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public bool Rep_oneRadioBTN
        {
            get => Conversions.ToBoolean(this["Rep_oneRadioBTN"]);
            set => this["Rep_oneRadioBTN"] = value;
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("")]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public string FilesType
        {
            get => Conversions.ToString(this["FilesType"]);
            set => this["FilesType"] = value;
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("RM,RAM,RMM,RMVB,SWF,flv,dvr-ms,wtv,mid,rmi,midi,mpeg,mpg,m1v,m2v,mod,mpa,mpe,ifo,vob,divx,m4a,mp4,m4v,mp4v,3gp,3gpp,3g2,3gp2,m2ts,m2t,mts,ts,tts,mov,avi,wmv,asf,wm,wma,wmv,wmd,wav,snd,au,aif,aifc,aiff,wma,mp2,mp3,adts,adt,aac,JPEG,JPG,PNG,GIF,BMP,ICO,WMF,EMF,JFIF,RLE,WIN,VST,VDA,TGA,ICB,TIFF,FAX,EPS,PCX,PCC,SCR,RPF,RLA,SGI,BW,PSD,PDD,PPM,PGM,PBM,CEL,PIC,PCD,CUT,PSP,PN")]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public string AllTypes
        {
            get => Conversions.ToString(this["AllTypes"]);
            set => this["AllTypes"] = value;
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("")]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public string myFolder
        {
            get => Conversions.ToString(this["myFolder"]);
            set => this["myFolder"] = value;
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\\MyDownLoad\\Data\\data.mdb;Persist Security Info=True")]
        [global::System.Configuration.SpecialSettingAttribute(global::System.Configuration.SpecialSetting.ConnectionString)]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public string dataConnectionString
        {
            get => Conversions.ToString(this["dataConnectionString"]);
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("5")]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public int MaxDownloads
        {
            get => Conversions.ToInteger(this["MaxDownloads"]);
            set => this["MaxDownloads"] = value;
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("True")]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public bool TrayMsg
        {
            get => Conversions.ToBoolean(this["TrayMsg"]);
            set => this["TrayMsg"] = value;
        }
    }

    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    internal sealed class MySettingsProperty
    {
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::QuataVio.My.MySettings Settings
        {
            get => global::QuataVio.My.MySettings.Default;
        }
    }
}
