Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("XCM.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property Alert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Alert", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BCP010F010_印刷() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BCP010F010_印刷", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Calendar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Calendar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Copy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Copy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Delete", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EditTable() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EditTable", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ErrorProvider() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ErrorProvider", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Find() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Find", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LAX010F010_補助() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LAX010F010_補助", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LMN010F010_登録貸出() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LMN010F010_登録貸出", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LMN010F050_参照() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LMN010F050_参照", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LMN020F010_督促() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LMN020F010_督促", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LMS010F010_マスタ保守() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LMS010F010_マスタ保守", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LSR010F010_検索() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LSR010F010_検索", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LST010F010_統計() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LST010F010_統計", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MAX010F010_補助() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MAX010F010_補助", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MEN010F010_登録() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MEN010F010_登録", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MEN140F010_参照() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MEN140F010_参照", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MLN010F010_受領貸出() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MLN010F010_受領貸出", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MLN020F010_督促() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MLN020F010_督促", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MMS010F010_マスタ保守() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MMS010F010_マスタ保守", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSR010C120_1_AND() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MSR010C120_1_AND", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSR010C120_1_DIFF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MSR010C120_1_DIFF", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSR010C120_1_NOT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MSR010C120_1_NOT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSR010C120_1_OR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MSR010C120_1_OR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSR010C120_2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MSR010C120_2_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSR010C120_2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MSR010C120_2_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSR010C120_3_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MSR010C120_3_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSR010C120_3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MSR010C120_3_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSR010F010_検索() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MSR010F010_検索", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MSS010F010_照会() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MSS010F010_照会", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MST010F010_統計() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MST010F010_統計", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OpenFolder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OpenFolder", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Print() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Print", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PrintPreview", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSI010F010_システム連携() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSI010F010_システム連携", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSI010F010_システム連携管理() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSI010F010_システム連携管理", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSI010F010_システム連携貸出() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSI010F010_システム連携貸出", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSP110F020_病名マスタ参照() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSP110F020_病名マスタ参照", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSP140F020_手術マスタ参照() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSP140F020_手術マスタ参照", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSY010F010_起動状況() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSY010F010_起動状況", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSY020F010_Allow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSY020F010_Allow", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSY020F010_ConfigFile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSY020F010_ConfigFile", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSY020F010_DataBase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSY020F010_DataBase", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSY020F010_FolderBig() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSY020F010_FolderBig", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSY020F010_LogRelease() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSY020F010_LogRelease", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSY020F010_Template() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSY020F010_Template", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSY020F010_バックアップ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSY020F010_バックアップ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSY040F010_ライセンス() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSY040F010_ライセンス", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XSY050F010_動作環境設定() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XSY050F010_動作環境設定", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
