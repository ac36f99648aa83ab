Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Kelas sumber daya yang dipisahkan sesuai bahasa yang kuat, digunakan untuk mencari string yang dilokalkan dan lain-lain.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Mengembalikan instance ResourceManager yang di-cache digunakan oleh kelas ini.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("M.Elbedex_Brasaro.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Mengganti properti CurrentUICulture thread saat ini untuk semua
        '''  pencarian sumber daya menggunakan kelas sumber daya yang dipisahkan sesuai bahasa yang kuat ini.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property b_offer_a_256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_offer_a_256", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property barang() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("barang", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property check() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("close", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property customer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("customer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property d_dispatch_order_256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("d_dispatch_order_256", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property daftarbarang() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("daftarbarang", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delete1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delete2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property edit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("edit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GoliveCS2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GoliveCS2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Icon yang mirip dengan (Ikon).
        '''</summary>
        Friend ReadOnly Property Help() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Help", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Home() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Home", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jenislaundry() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jenislaundry", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karyawan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karyawan", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pemakaianbarang() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pemakaianbarang", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pembelian() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pembelian", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pembelianrinci() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pembelianrinci", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property profil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("profil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property recycle_bin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("recycle_bin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rincian() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rincian", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property save() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property setting() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("setting", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property spyglass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spyglass", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Supplier() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Supplier", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tambah() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tambah", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tarif() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tarif", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transaksi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transaksi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property transaksirinci() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("transaksirinci", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user_male_white_blue_black() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_male_white_blue_black", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Mencari sumber daya yang dilokalkan dari System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vector_Background_and_Design_24_Cool_Wallpapers_HD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vector_Background_and_Design_24_Cool_Wallpapers_HD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
