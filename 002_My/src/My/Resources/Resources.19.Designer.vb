Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("td2.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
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

        Friend ReadOnly Property loading() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property padd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("padd", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pbrowse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pbrowse", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pbrowseclick() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pbrowseclick", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pbrowsedisable() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pbrowsedisable", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pbrowseenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pbrowseenter", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pconvert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pconvert", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pconverting() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pconverting", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pf1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pf1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pf1select() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pf1select", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pf2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pf2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pf2select() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pf2select", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pf3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pf3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pf3select() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pf3select", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pf4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pf4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pnext() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pnext", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ppreview() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ppreview", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pprevious() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pprevious", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property premove() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("premove", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property premovedefault() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("premovedefault", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pulse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pulse", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sfil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfil", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sfil2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfil2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sfil3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfil3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property terapi_musik() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("terapi_musik", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
