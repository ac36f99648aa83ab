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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("NBISTest.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property a011_02() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011_02", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011_03() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011_03", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011_04() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011_04", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011_05() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011_05", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011_13() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011_13", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011_131() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011_131", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011p_02() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011p_02", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011p_021() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011p_021", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011p_03() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011p_03", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011p_031() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011p_031", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011p_04() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011p_04", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011p_041() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011p_041", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011p_05() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011p_05", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011p_051() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011p_051", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011r_02() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011r_02", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011r_021() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011r_021", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011r_03() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011r_03", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011r_031() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011r_031", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011r_04() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011r_04", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011r_041() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011r_041", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011r_05() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011r_05", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property a011r_051() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("a011r_051", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property cmp00001() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("cmp00001", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property cmp00002() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("cmp00002", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property cmp00003() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("cmp00003", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property cmp00004() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("cmp00004", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property cmp00005() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("cmp00005", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property cmp00011() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("cmp00011", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property cmp00012() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("cmp00012", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property cmp00013() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("cmp00013", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property
    End Module
End Namespace
