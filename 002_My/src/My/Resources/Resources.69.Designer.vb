Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  ÁâπÂÆö„ÅÆÂ§ñÂõΩË™ûÁ≠â„Å´Âº∑„ÅÑÂûã‰ªò„Åë„Çâ„Çå„Åü„É™„ÇΩ„Éº„Çπ ÊñáÂ≠óÂàó„Å™„Å©„ÇíÊ§úÁ¥¢„Åô„Çã„Åü„ÇÅ„ÅÆ„ÄÅ„É™„ÇΩ„Éº„ÇπÂûã
    '''  „ÅÆ„ÇØ„É©„Çπ„Åß„Åô„ÄÇ
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  ‰ΩøÁî®„Åï„Çå„Å¶„ÅÑ„ÇãÂÖ¨Èñã„ÅÆ ResourceManager „Ç§„É≥„Çπ„Çø„É≥„Çπ„ÇíËøî„Åó„Åæ„Åô„ÄÇ
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("hayami7.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  ÂàóÊåô„Å´Âº∑„ÅÑÂûã‰ªò„Åë„Çí‰ΩøÁî®„Åó„Å¶„Åì„ÅÆÊ§úÁ¥¢„É™„ÇΩ„Éº„Çπ„Å´„Ç¢„ÇØ„Çª„Çπ„É¨„ÄÅ„Åô„Åπ„Å¶„ÅÆ .NET Framework „É™„ÇΩ„Éº„ÇπÂûã„ÅÆÁèæÂú®„ÅÆ„Çπ„É¨„ÉÉ„Éâ„Å´Ë®≠ÂÆö„Çí„Ç™„Éº„Éê„Éº„É©„Ç§„Éâ„Åó„Åæ„Åô„ÄÇ
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property btn_view() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn_view", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chuji() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chuji", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chuji_a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chuji_a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chuji1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("chuji1", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property chuji2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chuji2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CONS_YALE() As String
            Get
                Return ResourceManager.GetString("CONS_YALE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CONS_YALE00() As String
            Get
                Return ResourceManager.GetString("CONS_YALE00", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property hayami_ini() As String
            Get
                Return ResourceManager.GetString("hayami_ini", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HIP_MAIN() As String
            Get
                Return ResourceManager.GetString("HIP_MAIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IDOKEIDO() As String
            Get
                Return ResourceManager.GetString("IDOKEIDO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property JUPITERU() As String
            Get
                Return ResourceManager.GetString("JUPITERU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property JUPITERV() As String
            Get
                Return ResourceManager.GetString("JUPITERV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property JUPITERW() As String
            Get
                Return ResourceManager.GetString("JUPITERW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KOSEI() As String
            Get
                Return ResourceManager.GetString("KOSEI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MARSU() As String
            Get
                Return ResourceManager.GetString("MARSU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MARSV() As String
            Get
                Return ResourceManager.GetString("MARSV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MARSW() As String
            Get
                Return ResourceManager.GetString("MARSW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MESSIER() As String
            Get
                Return ResourceManager.GetString("MESSIER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MILKYWAY() As String
            Get
                Return ResourceManager.GetString("MILKYWAY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MOONSSI() As String
            Get
                Return ResourceManager.GetString("MOONSSI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MOONSSK() As String
            Get
                Return ResourceManager.GetString("MOONSSK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NAME() As String
            Get
                Return ResourceManager.GetString("NAME", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NAMES() As String
            Get
                Return ResourceManager.GetString("NAMES", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Readme() As String
            Get
                Return ResourceManager.GetString("Readme", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sandogasa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sandogasa", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sandogasa_180() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sandogasa_180", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sandogasa_270() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sandogasa_270", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sandogasa_90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sandogasa_90", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SATURNU() As String
            Get
                Return ResourceManager.GetString("SATURNU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SATURNV() As String
            Get
                Return ResourceManager.GetString("SATURNV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SATURNW() As String
            Get
                Return ResourceManager.GetString("SATURNW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SEISHUKU() As String
            Get
                Return ResourceManager.GetString("SEISHUKU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SEIZA() As String
            Get
                Return ResourceManager.GetString("SEIZA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property tongari() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("tongari", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property VENUSU() As String
            Get
                Return ResourceManager.GetString("VENUSU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VENUSV() As String
            Get
                Return ResourceManager.GetString("VENUSV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VENUSW() As String
            Get
                Return ResourceManager.GetString("VENUSW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YALE() As String
            Get
                Return ResourceManager.GetString("YALE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YALE45() As String
            Get
                Return ResourceManager.GetString("YALE45", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
