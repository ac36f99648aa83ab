namespace WoodgroveBankControl.My.Resources {
    using System.ComponentModel;
    using System.Runtime.CompilerServices;
    using System.Resources;
    using System.Globalization;
    using System.Drawing;

    internal class Resources {
        private static ResourceManager resourceMan;
        private static System.Globalization.CultureInfo resourceCulture;

        internal Resources() {
        }

        [System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)]
        internal static ResourceManager ResourceManager {
            get {
                ResourceManager temp = resourceMan;
                if (object.ReferenceEquals(temp, null)) {
                    ResourceManager temp1 = new ResourceManager("WoodgroveBankControl.Resources", typeof(Resources).Assembly);
                    resourceMan = temp1;
                }
                return resourceMan;
            }
        }

        [System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)]
        internal static System.Globalization.CultureInfo Culture {
            get {
                return resourceCulture;
            }
            set {
                resourceCulture = value;
            }
        }

        internal static Bitmap banner_small {
            get {
                object temp = ResourceManager.GetObject("banner_small", resourceCulture);
                return ((Bitmap)(temp));
            }
        }

        internal static Bitmap TaskPaneNavMenu {
            get {
                object temp = ResourceManager.GetObject("TaskPaneNavMenu", resourceCulture);
                return ((Bitmap)(temp));
            }
        }
    }
}
