/*
 * Gives typed, read-only access to images and one sound embedded in the assembly's resources.
 * Every property goes through the shared ResourceManager and passes the Culture value to its
 * lookup, so setting Culture beforehand changes which localized copy later reads return. The image
 * properties cast the object they look up to Bitmap, while the sound property returns a stream
 * instead. No call order is needed, because the first property read builds the manager.
 */
namespace JustAPendulum_companion.My.Resources
{

    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    internal sealed class Resources
    {
        /// <summary>
        /// Cached manager. It stays null until ResourceManager is first read, then holds the same
        /// instance for the rest of the process.
        /// </summary>
        private static global::System.Resources.ResourceManager resourceMan;
        /// <summary>
        /// Culture passed to every lookup. While it is null, ResourceManager falls back to the
        /// current thread's UI culture.
        /// </summary>
        private static global::System.Globalization.CultureInfo resourceCulture;
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Resources.ResourceManager ResourceManager {
            get {
                if ((object.ReferenceEquals(resourceMan, null)))
                {
                    // Constructing the manager does not open the resource file yet. The file is
                    // located on the first GetObject or GetStream call, and the result is reused
                    // after that.
                    global::System.Resources.ResourceManager temp = new global::System.Resources.ResourceManager("JustAPendulum_companion.Resources", typeof(Resources).Assembly);
                    resourceMan = temp;
                }
                return resourceMan;
            }
        }
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Globalization.CultureInfo Culture {
            get {
                return resourceCulture;
            }
            set {
                resourceCulture = value;
            }
        }
        /// <summary>
        /// Each image property follows this pattern. GetObject returns null when the name is
        /// absent, and the cast passes that through as null. A stored value of another type makes
        /// the cast throw InvalidCastException.
        /// </summary>
        internal static global::System.Drawing.Bitmap ADC
        {
            get
            {
                object obj = ResourceManager.GetObject("ADC", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap CC
        {
            get
            {
                object obj = ResourceManager.GetObject("CC", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap Clock
        {
            get
            {
                object obj = ResourceManager.GetObject("Clock", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap Epsilon
        {
            get
            {
                object obj = ResourceManager.GetObject("Epsilon", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap Excel_logo
        {
            get
            {
                object obj = ResourceManager.GetObject("Excel_logo", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        /// <summary>
        /// Returns a stream over the embedded data instead of a decoded object. GetStream throws
        /// InvalidOperationException if the named resource is not a stream, and returns null if it
        /// is missing.
        /// </summary>
        internal static global::System.IO.UnmanagedMemoryStream FastBeep
        {
            get
            {
                return ResourceManager.GetStream("FastBeep", resourceCulture);
            }
        }
        internal static global::System.Drawing.Bitmap Fist
        {
            get
            {
                object obj = ResourceManager.GetObject("Fist", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        /// <summary>
        /// Same lookup as ADC, keyed by a lowercase name. Resource names are matched
        /// case-sensitively unless IgnoreCase is set on the manager, so the key must match the
        /// stored entry exactly.
        /// </summary>
        internal static global::System.Drawing.Bitmap g
        {
            get
            {
                object obj = ResourceManager.GetObject("g", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap load
        {
            get
            {
                object obj = ResourceManager.GetObject("load", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap Logo
        {
            get
            {
                object obj = ResourceManager.GetObject("Logo", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap Main_button
        {
            get
            {
                object obj = ResourceManager.GetObject("Main_button", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap Pendulum
        {
            get
            {
                object obj = ResourceManager.GetObject("Pendulum", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap Reset
        {
            get
            {
                object obj = ResourceManager.GetObject("Reset", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        /// <summary>
        /// Lowercase key like load, so the same exact-case rule applies to both lookups.
        /// </summary>
        internal static global::System.Drawing.Bitmap save
        {
            get
            {
                object obj = ResourceManager.GetObject("save", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap Second
        {
            get
            {
                object obj = ResourceManager.GetObject("Second", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap Start
        {
            get
            {
                object obj = ResourceManager.GetObject("Start", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap Stop_jump
        {
            get
            {
                object obj = ResourceManager.GetObject("Stop_jump", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        /// <summary>
        /// The key string passed to GetObject, not the property name, decides which entry is read.
        /// Renaming a property alone leaves its lookup unchanged.
        /// </summary>
        internal static global::System.Drawing.Bitmap StopImage
        {
            get
            {
                object obj = ResourceManager.GetObject("StopImage", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        internal static global::System.Drawing.Bitmap Third
        {
            get
            {
                // Last image lookup, handled like ADC: it returns null when the entry is missing
                // and throws InvalidCastException for a non-Bitmap value.
                object obj = ResourceManager.GetObject("Third", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
    }
}
