Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Класс ресурса со строгой типизацией для поиска локализованных строк и т.д.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Возвращает кэшированный экземпляр ResourceManager, использованный данным классом.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("OceanSky.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Перезаписывает свойство CurrentUICulture текущего потока для всех
        '''  обращений к ресурсу с помощью этого класса ресурса со строгой типизацией.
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
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _112() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("112", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("121", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _236_x_114_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("236 x 114_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _236x114v2_note_back() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("236x114v2_note_back", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _236x114v2_note_back1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("236x114v2_note_back1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _236x114v2_note_back2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("236x114v2_note_back2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _44x50v2_tab_activeidle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("44x50v2_tab_activeidle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _44x50v2_tab_activeidle11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("44x50v2_tab_activeidle11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _as() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("as", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _for() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("for", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _next() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("next", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aaaa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aaaa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aaaaaa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aaaaaa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property active_idle_rowhighlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("active_idle_rowhighlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property active_idle_rowhighlight1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("active_idle_rowhighlight1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property active_idle_rowhighlight2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("active_idle_rowhighlight2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property active_idle_rowhighlight3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("active_idle_rowhighlight3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property active_idle_rowhighlight4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("active_idle_rowhighlight4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property add_correction_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add_correction_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property add_correction_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add_correction_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aero_busy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aero_busy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aero_busy_xl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aero_busy_xl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ajax_loader() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ajax-loader", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property as1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("as1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property asa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("asa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property authui_12202() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("authui_12202", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property authui_12203() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("authui_12203", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property authui_12259() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("authui_12259", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property authui_12260() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("authui_12260", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property authui_12262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("authui_12262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property authui_12263() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("authui_12263", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property authui_12265() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("authui_12265", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property authui_12270() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("authui_12270", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property authui_12276() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("authui_12276", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property authui_12302() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("authui_12302", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property authui_123021() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("authui_123021", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property auto_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("auto_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property b11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property back() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property back1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property back2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property backaa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("backaa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property backaa1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("backaa1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property backaa2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("backaa2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property backaa3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("backaa3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bassssssck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bassssssck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BtFullScreen_GlyphDown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BtFullScreen_GlyphDown", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BtSetup_GlyphDown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BtSetup_GlyphDown", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CLICKDOWNNORMAL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLICKDOWNNORMAL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CLICKDOWNNORMAL1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLICKDOWNNORMAL1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CLICKDOWNNORMAL2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLICKDOWNNORMAL2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Clock_glass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clock_glass", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("close", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property close1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("close1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property close2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("close2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("d", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Display_102() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Display_102", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Display_103() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Display_103", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Display_109() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Display_109", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Display_1091() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Display_1091", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Display_113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Display_113", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dowdnload_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dowdnload~1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property download() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("download", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property download_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("download~1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property download_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("download~2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property download_2_jpgr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("download~2.jpgr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property download_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("download~21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property download_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("download~3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property download1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("download1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property downloadadd_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("downloadadd_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property downloadd_2_jpgr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("downloadd~2.jpgr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property downloaddd_2_jpgr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("downloaddd~2.jpgr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property downloadsd_2_jpgr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("downloadsd~2.jpgr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property downloadssd_2_jpgr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("downloadssd~2.jpgr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property downlokad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("downlokad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property f() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("f", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property f1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("f1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property feed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("feed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fm_black_sett_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fm-black-sett-48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property for1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("for1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property for2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("for2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property form_selected_222x38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("form_selected_222x38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hghg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hghg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hghg1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hghg1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hh1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hh1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property highrt_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("highrt_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property homaae_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("homaae~1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property homaae_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("homaae~11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property homaae_111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("homaae~111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("home", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("home1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("home2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property homqe_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("homqe~1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property homqe_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("homqe~2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property homqe_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("homqe~3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property homqe_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("homqe~4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Icon_169() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Icon_169", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Icon_1691() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Icon_1691", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Icon_186() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Icon_186", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Icon_219() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Icon_219", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ie() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ie", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property iefram_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iefram_36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieframe_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieframe_20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieframe_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieframe_36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieframe_364() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieframe_364", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieframe_596_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieframe_596'", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieframe_596d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieframe_596d", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieframe_ADDRESS_MIaNIE_HOT_GLASS_120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieframe_ADDRESS_MIaNIE_HOT_GLASS_120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieframe_ADDRESS_MINIE_HOT_GLASS_120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieframe_ADDRESS_MINIE_HOT_GLASS_120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieframe_ADDRESS_MINIE_HOT_GLASS_1201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieframe_ADDRESS_MINIE_HOT_GLASS_1201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieframe_ADDRESS_MINIE_HOT_GLASS_1202() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieframe_ADDRESS_MINIE_HOT_GLASS_1202", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieframe_CLEA_BUTTON_36_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieframe_CLEA_BUTTON_36~1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieframe_CLEAR_BUTTON_36_BMP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieframe_CLEAR_BUTTON_36.BMP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ieframe0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ieframe0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property iexplore_3253d6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iexplore_3253d6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property img0_2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("img0(2)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property img0_5_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("img0(5)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property img1_2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("img1(2)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property img16_1_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("img16(1)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property img17_1_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("img17(1)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property img2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("img2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property img29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("img29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property img49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("img49", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property img494() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("img494", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property index() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("index", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property info() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("info", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property l() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("l", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property leftsoftkey_bg_1_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("leftsoftkey_bg(1)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property load() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("load", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loadi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loadi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading141() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading141", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading151() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading151", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading351() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading351", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading46", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property log_3_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("log(3)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property main1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("main1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property next1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("next1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property notes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("notes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property notes1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("notes1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property opti() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("opti", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property page_flip_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("page-flip-down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property page_flip_down1k() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("page-flip-down1k", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property page_flip_down1k1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("page-flip-down1k1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PlayListAdv_GlyphOver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PlayListAdv_GlyphOver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PlayListAdv_GlyphOver1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PlayListAdv_GlyphOver1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prev() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prev", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prev1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prev1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prev2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prev2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Prozr_fon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Prozr fon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qq() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qq", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property qwq() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qwq", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property reee() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("reee", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property regfresh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("regfresh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property settings_kopiera_bl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("settings kopiera bl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Settings1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Settings1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sssss() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sssss", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stee() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stee", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tb_left() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tb_left", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tb_right() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tb_right", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UIRibbonRes_1572() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UIRibbonRes_1572", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UIRibbonRes_1576() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UIRibbonRes_1576", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UIRibbonRes_15761() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UIRibbonRes_15761", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UIRibbonRes_1579() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UIRibbonRes_1579", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Untitled_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Untitled 1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Untitled_1___copy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Untitled 1 - copy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Untitled_1___copy1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Untitled 1 - copy1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Untitled_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Untitled 11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Untitled_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Untitled 12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Untitled_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Untitled 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Untitled_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Untitled 21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Untitled_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Untitled 22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Untitled_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Untitled 23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Untitled_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Untitled 3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Untitled_j() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Untitled j", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vsep() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vsep", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property W_G_blec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W G blec", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wait_graphics() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wait_graphics", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wait_graphics1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wait_graphics1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Ищет локализованный ресурс типа System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property web_bl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("web bl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
