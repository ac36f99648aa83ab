Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Devuelve la instancia de ResourceManager almacenada en caché utilizada por esta clase.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Control.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Reemplaza la propiedad CurrentUICulture del subproceso actual para todas las
        '''  búsquedas de recursos mediante esta clase de recurso fuertemente tipado.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _1_El_Gallo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1 El Gallo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _10_El_Arbol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("10 El Arbol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _11_El_Melon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("11 El Melon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _12_El_Valiente() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("12 El Valiente", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _13_El_Gorrito() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("13 El Gorrito", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _14_La_Muerte() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("14 La Muerte", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _15_La_Pera() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("15 La Pera", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _16_La_Bandera() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("16 La Bandera", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _17_El_Bandolon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("17 El Bandolon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _18_El_Violoncello() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("18 El Violoncello", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _19_La_Garza() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("19 La Garza", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _2_El_Diablito() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2 El Diablito", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _20_El_Pajaro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("20 El Pajaro", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _21_La_Mano() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("21 La Mano", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _22_La_Bota() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("22 La Bota", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _23_La_Luna() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("23 La Luna", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _24_El_Cotorro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("24 El Cotorro", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _25_El_Borracho() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("25 El Borracho", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _26_El_Negrito() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("26 El Negrito", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _27_El_Corazon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("27 El Corazon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _28_La_Sandia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("28 La Sandia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _29_El_Tambor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("29 El Tambor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _3_La_Dama() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("3 La Dama", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _30_El_Camaron() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("30 El Camaron", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _31_Las_Jaras() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("31 Las Jaras", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _32_El_Musico() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("32 El Musico", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _33_La_Arana() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("33 La Arana", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _34_El_Soldado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("34 El Soldado", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _35_La_Estrella() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("35 La Estrella", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _36_El_Cazo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("36 El Cazo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _37_El_Mundo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("37 El Mundo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _38_El_Apache() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("38 El Apache", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _39_El_Nopal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("39 El Nopal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _4_El_Catrin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("4 El Catrin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _40_El_Alacran() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("40 El Alacran", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _41_La_Rosa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("41 La Rosa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _42_La_Calavera() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("42 La Calavera", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _43_La_Campana() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("43 La Campana", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _44_El_Cantarito() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("44 El Cantarito", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _45_El_Venado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("45 El Venado", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _46_El_Sol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("46 El Sol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _47_La_Corona() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("47 La Corona", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _48_La_Chalupa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("48 La Chalupa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _49_El_Pino() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("49 El Pino", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _5_El_Paraguas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("5 El Paraguas", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _50_El_Pescado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("50 El Pescado", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _51_La_Palma() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51 La Palma", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _52_La_Maceta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("52 La Maceta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _53_El_Arpa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("53 El Arpa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _54_La_Rana() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("54 La Rana", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _6_La_Sirena() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("6 La Sirena", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _7_La_Escalera() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("7 La Escalera", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _8_La_Botella() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("8 La Botella", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _9_El_Barril() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("9 El Barril", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Screenshot_2021_03_31_TAROT_con_BARAJA_ESPAÑOLA_Gratis___Amor__Trabajo__Salud_Futooro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Screenshot_2021-03-31 TAROT con BARAJA ESPAÑOLA Gratis - Amor, Trabajo, Salud " & _
                        "Futooro", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
