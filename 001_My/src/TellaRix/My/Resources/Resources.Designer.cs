namespace TellaRix.My.Resources
{
    /// <summary>
    ///   Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    /// </summary>
    // Diese Klasse wurde von der StronglyTypedResourceBuilder automatisch generiert
    // -Klasse über ein Tool wie ResGen oder Visual Studio automatisch generiert.
    // Um Änderungen hinzuzufügen oder zu entfernen, bearbeiten Sie die .ResX-Datei und führen Sie dann ResGen
    // mit der Option /str erneut aus, oder Sie erstellen Ihr VS-Projekt neu.
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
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
                    global::System.Resources.ResourceManager temp = new global::System.Resources.ResourceManager("TellaRix.Resources", typeof(Resources).Assembly);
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
                return resourceCulture;
            }
            set
            {
                resourceCulture = value;
            }
        }

        internal static System.Drawing.Bitmap Aktuelle_Mission
        {
            get
            {
                object obj = ResourceManager.GetObject("Aktuelle_Mission", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Arma3Pfad
        {
            get
            {
                object obj = ResourceManager.GetObject("Arma3Pfad", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Background3
        {
            get
            {
                object obj = ResourceManager.GetObject("Background3", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Download
        {
            get
            {
                object obj = ResourceManager.GetObject("Download", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Downloads
        {
            get
            {
                object obj = ResourceManager.GetObject("Downloads", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap DownloadServer
        {
            get
            {
                object obj = ResourceManager.GetObject("DownloadServer", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Eigene_Startparameter
        {
            get
            {
                object obj = ResourceManager.GetObject("Eigene_Startparameter", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Einstellungen
        {
            get
            {
                object obj = ResourceManager.GetObject("Einstellungen", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Einstellungens
        {
            get
            {
                object obj = ResourceManager.GetObject("Einstellungens", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap GameServer
        {
            get
            {
                object obj = ResourceManager.GetObject("GameServer", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Minimieren
        {
            get
            {
                object obj = ResourceManager.GetObject("Minimieren", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Minimierens
        {
            get
            {
                object obj = ResourceManager.GetObject("Minimierens", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap News
        {
            get
            {
                object obj = ResourceManager.GetObject("News", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static string para
        {
            get
            {
                return ResourceManager.GetString("para", resourceCulture);
            }
        }

        internal static System.Drawing.Bitmap PbarBGB
        {
            get
            {
                object obj = ResourceManager.GetObject("PbarBGB", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static string pfad
        {
            get
            {
                return ResourceManager.GetString("pfad", resourceCulture);
            }
        }

        internal static System.Drawing.Bitmap Speichern
        {
            get
            {
                object obj = ResourceManager.GetObject("Speichern", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Speicherns
        {
            get
            {
                object obj = ResourceManager.GetObject("Speicherns", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Spielen
        {
            get
            {
                object obj = ResourceManager.GetObject("Spielen", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Spielens
        {
            get
            {
                object obj = ResourceManager.GetObject("Spielens", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Suchen
        {
            get
            {
                object obj = ResourceManager.GetObject("Suchen", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Suchens
        {
            get
            {
                object obj = ResourceManager.GetObject("Suchens", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Update
        {
            get
            {
                object obj = ResourceManager.GetObject("Update", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Updates
        {
            get
            {
                object obj = ResourceManager.GetObject("Updates", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static string version
        {
            get
            {
                return ResourceManager.GetString("version", resourceCulture);
            }
        }

        internal static System.Drawing.Bitmap X
        {
            get
            {
                object obj = ResourceManager.GetObject("X", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap Xs
        {
            get
            {
                object obj = ResourceManager.GetObject("Xs", resourceCulture);
                return ((global::System.Drawing.Bitmap)(obj));
            }
        }
    }
}
