Namespace My.Resources
    
    '''<summary>
    '''  一個強型別的資源類別，用於尋找當地語系化的字串等等。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  傳回這個類別使用的快取的 ResourceManager 執行個體。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("YD_ERP_SYS.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  使用這個強型別資源類別，為所有資源查閱
        '''  覆寫目前執行緒的 CurrentUICulture 屬性。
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
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("003", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _004() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("004", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _005() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("005", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _006() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("006", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _007() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("007", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _008() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("008", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _009() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("009", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _015() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("015", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _016() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("016", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _017() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("017", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _018() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("018", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _019() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("019", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("020", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _021() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("021", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("022", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _023() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("023", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _024() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("024", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _025() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("025", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _026() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("026", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _027() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("027", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _028() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("028", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _029() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("029", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _030() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("030", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _031() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("031", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _032() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("032", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _033() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("033", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _034() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("034", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _035() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("035", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _036() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("036", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _037() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("037", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _038() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("038", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _039() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("039", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _040() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("040", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _041() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("041", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _042() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("042", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _043() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("043", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _044() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("044", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _045() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("045", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _046() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("046", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _047() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("047", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _048() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("048", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _049() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("049", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _050() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("050", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _051() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("051", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _052() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("052", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _053() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("053", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _054() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("054", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _055() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("055", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _056() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("056", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _057() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("057", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _058() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("058", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _059() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("059", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _060() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("060", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _061() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("061", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _062() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("062", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _063() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("063", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _064() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("064", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _065() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("065", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _066() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("066", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _067() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("067", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _068() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("068", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _069() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("069", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _070() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("070", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _071() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("071", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _072() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("072", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _073() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("073", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _074() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("074", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _075() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("075", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _076() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("076", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _077() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("077", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _078() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("078", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _079() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("079", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _080() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("080", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _081() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("081", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _082() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("082", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _083() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("083", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _084() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("084", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _085() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("085", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _086() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("086", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _087() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("087", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _088() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("088", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _089() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("089", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _090() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("090", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _091() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("091", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _092() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("092", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _093() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("093", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _094() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("094", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _095() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("095", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _096() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("096", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _097() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("097", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _098() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("098", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _099() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("099", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property _112233() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("112233", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property business_info() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("business-info", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property buy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("buy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property card_ipod() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("card_ipod", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property check() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property check1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property check2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property LOGO__01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOGO -01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property LOGO01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOGO01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Payment() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Payment", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Payment1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Payment1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Payment2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Payment2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property pen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property pen1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pen1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property pen2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pen2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Personnel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Personnel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Report() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Report", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Report1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Report1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Report2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Report2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Report3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Report3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Report4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Report4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Report5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Report5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Report6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Report6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Report7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Report7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Report8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Report8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Shipping5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Shipping5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Sys_Command() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sys-Command", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Sys_Command1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sys-Command1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Sys_Command11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sys-Command11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Sys_Command12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sys-Command12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Sys_Command13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sys-Command13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property Sys_Command14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sys-Command14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property timg02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("timg02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property timg03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("timg03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的 System.Drawing.Bitmap 型別資源。
        '''</summary>
        Friend ReadOnly Property 底圖1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("底圖1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
