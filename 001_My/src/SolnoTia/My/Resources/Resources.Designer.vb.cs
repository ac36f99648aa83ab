/*
 * Exposes the assembly's embedded images as typed static Bitmap properties and, in the SolnoTia.My
 * namespace, a shortcut to the settings object. Every image property goes through one lazily
 * created ResourceManager and passes the shared resourceCulture, so setting Culture changes the
 * lookup for all later reads. Each getter fetches an object by a string key identical to the
 * property name and casts it to Bitmap. The Settings property forwards to MySettings.Default.
 */
namespace SolnoTia.My.Resources {
    /// <summary>
    /// StandardModule lets Visual Basic callers reach these static members without the class
    /// prefix, and HideModuleName keeps the class name out of IntelliSense; every member is static.
    /// </summary>
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0")]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    internal sealed class Resources {
        
        /// <summary>
        /// Cached manager shared by every property; it stays null until the first read of
        /// ResourceManager, which builds it, and later reads reuse the same instance.
        /// </summary>
        private static global::System.Resources.ResourceManager resourceMan;
        
        /// <summary>
        /// Culture passed to every GetObject call; it stays null unless Culture is set, and with
        /// null the ResourceManager uses the current thread's UI culture.
        /// </summary>
        private static global::System.Globalization.CultureInfo resourceCulture;
        
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Resources.ResourceManager ResourceManager {
            get {
                // The check and the assignment are not synchronised, so two threads reading for
                // the first time at once can each build a manager; the later assignment is kept
                // and both managers read the same embedded resources.
                if (object.ReferenceEquals(resourceMan, null)) {
                    // The base name must match the manifest name of the embedded .resources data
                    // in this assembly; a mismatch does not fail here but surfaces as a
                    // MissingManifestResourceException on the first GetObject call.
                    global::System.Resources.ResourceManager temp = new global::System.Resources.ResourceManager("SolnoTia.Resources", typeof(Resources).Assembly);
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
                // Any CultureInfo is stored as given, including null, which restores the
                // UI-culture fallback.
                resourceCulture = value;
            }
        }

        /// <summary>
        /// Pattern shared by every image property below: look up the key, then cast. A key absent
        /// from every culture in the fallback chain makes GetObject return null, and the cast then
        /// yields null rather than throwing; an entry of another type throws InvalidCastException.
        /// </summary>
        internal static global::System.Drawing.Bitmap _001_huella_dactilar {
            get {
                object obj = ResourceManager.GetObject("_001_huella_dactilar", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// The key is passed verbatim, so the _2x suffix here must match the resource entry
        /// exactly; renaming the entry without updating this string makes only this getter return
        /// null.
        /// </summary>
        internal static global::System.Drawing.Bitmap _001_huella_dactilar_2x {
            get {
                object obj = ResourceManager.GetObject("_001_huella_dactilar_2x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap _001_huella_dactilar_3x {
            get {
                object obj = ResourceManager.GetObject("_001_huella_dactilar_3x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap _002_huella_dactilar_1 {
            get {
                object obj = ResourceManager.GetObject("_002_huella_dactilar_1", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap _002_huella_dactilar_1_2x {
            get {
                object obj = ResourceManager.GetObject("_002_huella_dactilar_1_2x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap _002_huella_dactilar_1_3x {
            get {
                object obj = ResourceManager.GetObject("_002_huella_dactilar_1_3x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap _003_huella_dactilar_2 {
            get {
                object obj = ResourceManager.GetObject("_003_huella_dactilar_2", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap _003_huella_dactilar_2_2x {
            get {
                object obj = ResourceManager.GetObject("_003_huella_dactilar_2_2x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap _003_huella_dactilar_2_3x {
            get {
                object obj = ResourceManager.GetObject("_003_huella_dactilar_2_3x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap _004_huella_dactilar_3 {
            get {
                object obj = ResourceManager.GetObject("_004_huella_dactilar_3", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap _004_huella_dactilar_3_2x {
            get {
                object obj = ResourceManager.GetObject("_004_huella_dactilar_3_2x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap _004_huella_dactilar_3_3x {
            get {
                object obj = ResourceManager.GetObject("_004_huella_dactilar_3_3x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// ResourceManager.IgnoreCase is false by default, so this lowercase key matches only an
        /// entry stored with the same casing.
        /// </summary>
        internal static global::System.Drawing.Bitmap bloquear {
            get {
                object obj = ResourceManager.GetObject("bloquear", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap casa {
            get {
                object obj = ResourceManager.GetObject("casa", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// circuloAzul24 and circuloRojo24 are separate keys fetched independently, so one can be
        /// missing while the other still resolves.
        /// </summary>
        internal static global::System.Drawing.Bitmap circuloAzul24 {
            get {
                object obj = ResourceManager.GetObject("circuloAzul24", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap circuloRojo24 {
            get {
                object obj = ResourceManager.GetObject("circuloRojo24", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// With a specific culture set, lookup tries that culture, then its parent, then the
        /// neutral resources; for example es-MX falls back to es and then to neutral. A
        /// culture-specific image can therefore replace this one without changing the code.
        /// </summary>
        internal static global::System.Drawing.Bitmap ConexionBdLocal24 {
            get {
                object obj = ResourceManager.GetObject("ConexionBdLocal24", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ConexionBdMaestra24 {
            get {
                object obj = ResourceManager.GetObject("ConexionBdMaestra24", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap ConexionBdMaestra64 {
            get {
                object obj = ResourceManager.GetObject("ConexionBdMaestra64", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap desbloquear {
            get {
                object obj = ResourceManager.GetObject("desbloquear", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap huella {
            get {
                object obj = ResourceManager.GetObject("huella", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// The double underscores are part of the key; the property name and the lookup string must
        /// stay identical for the getter to find the entry.
        /// </summary>
        internal static global::System.Drawing.Bitmap huella_dactilar__2_ {
            get {
                object obj = ResourceManager.GetObject("huella_dactilar__2_", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap huella_dactilar__2__2x {
            get {
                object obj = ResourceManager.GetObject("huella_dactilar__2__2x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap huella_dactilar__2__3x {
            get {
                object obj = ResourceManager.GetObject("huella_dactilar__2__3x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Like every getter here, it has no setter; the image can change only by changing the
        /// embedded resources, not at run time.
        /// </summary>
        internal static global::System.Drawing.Bitmap huellaBien {
            get {
                object obj = ResourceManager.GetObject("huellaBien", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap huellaEscaneo {
            get {
                object obj = ResourceManager.GetObject("huellaEscaneo", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap huellaMala {
            get {
                object obj = ResourceManager.GetObject("huellaMala", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Resolution happens on each read, not once when the type loads, so the Culture in effect
        /// at the moment of the call decides which variant is returned.
        /// </summary>
        internal static global::System.Drawing.Bitmap Icon_awesome_fingerprint {
            get {
                object obj = ResourceManager.GetObject("Icon_awesome_fingerprint", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap Icon_material_delete {
            get {
                object obj = ResourceManager.GetObject("Icon_material_delete", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap lapiz {
            get {
                object obj = ResourceManager.GetObject("lapiz", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap lupa {
            get {
                object obj = ResourceManager.GetObject("lupa", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Neighbouring getters differ only in their key; a property added here should repeat the
        /// same two steps, a GetObject call with resourceCulture followed by a Bitmap cast.
        /// </summary>
        internal static global::System.Drawing.Bitmap NoConexionBdLocal24 {
            get {
                object obj = ResourceManager.GetObject("NoConexionBdLocal24", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap NoConexionBdMaestra24 {
            get {
                object obj = ResourceManager.GetObject("NoConexionBdMaestra24", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap NoConexionBdMaestra64 {
            get {
                object obj = ResourceManager.GetObject("NoConexionBdMaestra64", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap undraw_fingerprint_re_uf3f {
            get {
                object obj = ResourceManager.GetObject("undraw_fingerprint_re_uf3f", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap undraw_fingerprint_re_uf3f_2x {
            get {
                object obj = ResourceManager.GetObject("undraw_fingerprint_re_uf3f_2x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap undraw_fingerprint_re_uf3f_3x {
            get {
                object obj = ResourceManager.GetObject("undraw_fingerprint_re_uf3f_3x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap undraw_people_re_8spw {
            get {
                object obj = ResourceManager.GetObject("undraw_people_re_8spw", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap undraw_people_re_8spw_2x {
            get {
                object obj = ResourceManager.GetObject("undraw_people_re_8spw_2x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap undraw_people_re_8spw_3x {
            get {
                object obj = ResourceManager.GetObject("undraw_people_re_8spw_3x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap undraw_set_preferences_kwia {
            get {
                object obj = ResourceManager.GetObject("undraw_set_preferences_kwia", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap undraw_set_preferences_kwia_2x {
            get {
                object obj = ResourceManager.GetObject("undraw_set_preferences_kwia_2x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap undraw_set_preferences_kwia_3x {
            get {
                object obj = ResourceManager.GetObject("undraw_set_preferences_kwia_3x", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static global::System.Drawing.Bitmap usuario {
            get {
                object obj = ResourceManager.GetObject("usuario", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
        
        /// <summary>
        /// Last image getter; like the others, it yields null if the usuarioX1 key is missing from
        /// every resource set in the fallback chain.
        /// </summary>
        internal static global::System.Drawing.Bitmap usuarioX1 {
            get {
                object obj = ResourceManager.GetObject("usuarioX1", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
    }
}

namespace SolnoTia.My {
    
    
    // Módulo MySettingsProperty
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    internal sealed class MySettingsProperty {
        
        /// <summary>
        /// HelpKeyword only feeds design-time help lookup; it has no effect on what the property
        /// returns.
        /// </summary>
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::SolnoTia.My.MySettings Settings {
            get {
                // Nothing is cached here; each read forwards to MySettings.Default, so the object
                // returned is whatever Default yields at that moment.
                return global::SolnoTia.My.MySettings.Default;
            }
        }
    }
}
