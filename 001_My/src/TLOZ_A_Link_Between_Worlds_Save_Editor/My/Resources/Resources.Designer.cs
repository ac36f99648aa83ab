namespace TLOZ_A_Link_Between_Worlds_Save_Editor.My.Resources
{
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0")]
    [System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [Microsoft.VisualBasic.HideModuleNameAttribute()]
    internal static class Resources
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
                    System.Resources.ResourceManager temp = new System.Resources.ResourceManager("TLOZ_A_Link_Between_Worlds_Save_Editor.Resources", typeof(Resources).Assembly);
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

        internal static System.Drawing.Bitmap bg_betwse
        {
            get
            {
                object obj = ResourceManager.GetObject("bg_betwse", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bg_menu
        {
            get
            {
                object obj = ResourceManager.GetObject("bg_menu", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bg_menuitems_off
        {
            get
            {
                object obj = ResourceManager.GetObject("bg_menuitems_off", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bg_menuitems_on
        {
            get
            {
                object obj = ResourceManager.GetObject("bg_menuitems_on", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_apple
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_apple", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_bee
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_bee", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_bluepotion
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_bluepotion", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_empty
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_empty", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_fairy
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_fairy", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_goldenbee
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_goldenbee", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_greenapple
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_greenapple", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_heart
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_heart", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_letter
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_letter", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_milk
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_milk", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_premiummilk
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_premiummilk", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_purplepotion
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_purplepotion", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_redpotion
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_redpotion", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap bottle_yellowpotion
        {
            get
            {
                object obj = ResourceManager.GetObject("bottle_yellowpotion", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap close_red_tl
        {
            get
            {
                object obj = ResourceManager.GetObject("close_red_tl", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap close_tl
        {
            get
            {
                object obj = ResourceManager.GetObject("close_tl", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_AdvH
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_AdvH", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_bombs
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_bombs", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_bombs_nice
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_bombs_nice", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_bombs_rented
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_bombs_rented", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_bombs_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_bombs_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_boomerang
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_boomerang", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_boomerang_nice
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_boomerang_nice", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_boomerang_rented
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_boomerang_rented", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_boomerang_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_boomerang_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_bottles
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_bottles", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_bottles_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_bottles_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_bow
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_bow", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_bow_nice
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_bow_nice", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_bow_rented
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_bow_rented", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_bow_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_bow_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_bowoflight
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_bowoflight", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_bowoflight_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_bowoflight_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_description
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_description", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_description_inventory
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_description_inventory", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_firerod
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_firerod", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_firerod_nice
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_firerod_nice", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_firerod_rented
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_firerod_rented", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_firerod_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_firerod_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_foulfruit
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_foulfruit", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_foulfruit_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_foulfruit_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_hammer
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_hammer", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_hammer_nice
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_hammer_nice", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_hammer_rented
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_hammer_rented", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_hammer_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_hammer_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_heart_0x4
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_heart_0x4", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_heart_1x4
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_heart_1x4", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_heart_2x4
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_heart_2x4", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_heart_3x4
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_heart_3x4", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_heart_4x4
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_heart_4x4", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
        
        internal static System.Drawing.Bitmap icon_hintglasses
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_hintglasses", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_hintglasses_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_hintglasses_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_hookshot
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_hookshot", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_hookshot_nice
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_hookshot_nice", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_hookshot_rented
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_hookshot_rented", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_hookshot_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_hookshot_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_icerod
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_icerod", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_icerod_nice
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_icerod_nice", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_icerod_rented
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_icerod_rented", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_icerod_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_icerod_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_lamp
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_lamp", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_lamp_nice
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_lamp_nice", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_lamp_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_lamp_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_lostmaiamai
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_lostmaiamai", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_monsterguts
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_monsterguts", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_monsterhorn
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_monsterhorn", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_monstertail
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_monstertail", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_net
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_net", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_net_nice
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_net_nice", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_net_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_net_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_rupees
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_rupees", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_sandrod
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_sandrod", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_sandrod_nice
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_sandrod_nice", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_sandrod_rented
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_sandrod_rented", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_sandrod_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_sandrod_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_scootfruit
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_scootfruit", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_scootfruit_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_scootfruit_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_tornadorod
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_tornadorod", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_tornadorod_nice
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_tornadorod_nice", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_tornadorod_rented
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_tornadorod_rented", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_tornadorod_unavailable
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_tornadorod_unavailable", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap icon_unusword
        {
            get
            {
                object obj = ResourceManager.GetObject("icon_unusword", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap minimize
        {
            get
            {
                object obj = ResourceManager.GetObject("minimize", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap minimize_gray
        {
            get
            {
                object obj = ResourceManager.GetObject("minimize_gray", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }

        internal static System.Drawing.Bitmap title_ZALBWSE
        {
            get
            {
                object obj = ResourceManager.GetObject("title_ZALBWSE", resourceCulture);
                return ((System.Drawing.Bitmap)(obj));
            }
        }
    }
}
