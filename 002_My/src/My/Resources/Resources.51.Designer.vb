Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("_8085Interpreter.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _ACI() As String
            Get
                Return ResourceManager.GetString("_ACI", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _ADC() As String
            Get
                Return ResourceManager.GetString("_ADC", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _ADD() As String
            Get
                Return ResourceManager.GetString("_ADD", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _ADI() As String
            Get
                Return ResourceManager.GetString("_ADI", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _ANA() As String
            Get
                Return ResourceManager.GetString("_ANA", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _ANI() As String
            Get
                Return ResourceManager.GetString("_ANI", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _call() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_call", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _CMA() As String
            Get
                Return ResourceManager.GetString("_CMA", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _CMC() As String
            Get
                Return ResourceManager.GetString("_CMC", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _CMP() As String
            Get
                Return ResourceManager.GetString("_CMP", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _CPI() As String
            Get
                Return ResourceManager.GetString("_CPI", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_d", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _DAA() As String
            Get
                Return ResourceManager.GetString("_DAA", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _DAD() As String
            Get
                Return ResourceManager.GetString("_DAD", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _dad1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_dad1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _DCR() As String
            Get
                Return ResourceManager.GetString("_DCR", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _DCX() As String
            Get
                Return ResourceManager.GetString("_DCX", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _HLT() As String
            Get
                Return ResourceManager.GetString("_HLT", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _hlt1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_hlt1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _in() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_in", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _INR() As String
            Get
                Return ResourceManager.GetString("_INR", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _inr_m_dcr_m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_inr_m_dcr_m", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _INX() As String
            Get
                Return ResourceManager.GetString("_INX", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _inx_dcx_sphl_pchl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_inx_dcx_sphl_pchl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _JC() As String
            Get
                Return ResourceManager.GetString("_JC", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _JMP() As String
            Get
                Return ResourceManager.GetString("_JMP", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _JNC() As String
            Get
                Return ResourceManager.GetString("_JNC", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _JNZ() As String
            Get
                Return ResourceManager.GetString("_JNZ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _JPE() As String
            Get
                Return ResourceManager.GetString("_JPE", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _JPO() As String
            Get
                Return ResourceManager.GetString("_JPO", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _JZ() As String
            Get
                Return ResourceManager.GetString("_JZ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _LDA() As String
            Get
                Return ResourceManager.GetString("_LDA", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _lda1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_lda1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _LDAX() As String
            Get
                Return ResourceManager.GetString("_LDAX", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _LHLD() As String
            Get
                Return ResourceManager.GetString("_LHLD", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _lhld1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_lhld1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _LXI() As String
            Get
                Return ResourceManager.GetString("_LXI", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _lxi_jmp_jcond() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_lxi_jmp_jcond", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _MOV() As String
            Get
                Return ResourceManager.GetString("_MOV", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _MVI() As String
            Get
                Return ResourceManager.GetString("_MVI", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _NOP() As String
            Get
                Return ResourceManager.GetString("_NOP", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _ORA() As String
            Get
                Return ResourceManager.GetString("_ORA", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _ORI() As String
            Get
                Return ResourceManager.GetString("_ORI", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _out() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_out", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _POP() As String
            Get
                Return ResourceManager.GetString("_POP", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _pop1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_pop1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _PUSH() As String
            Get
                Return ResourceManager.GetString("_PUSH", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _push_rst_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_push_rst_n", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _push1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_push1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _RAL() As String
            Get
                Return ResourceManager.GetString("_RAL", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _RAR() As String
            Get
                Return ResourceManager.GetString("_RAR", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _RCondition() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_RCondition", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _RLC() As String
            Get
                Return ResourceManager.GetString("_RLC", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _RRC() As String
            Get
                Return ResourceManager.GetString("_RRC", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _RST1() As String
            Get
                Return ResourceManager.GetString("_RST1", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _SBB() As String
            Get
                Return ResourceManager.GetString("_SBB", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _SBI() As String
            Get
                Return ResourceManager.GetString("_SBI", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _SHLD() As String
            Get
                Return ResourceManager.GetString("_SHLD", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _shld1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_shld1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _SPHL() As String
            Get
                Return ResourceManager.GetString("_SPHL", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _STA() As String
            Get
                Return ResourceManager.GetString("_STA", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _sta1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_sta1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _STAX() As String
            Get
                Return ResourceManager.GetString("_STAX", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _STC() As String
            Get
                Return ResourceManager.GetString("_STC", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _SUB() As String
            Get
                Return ResourceManager.GetString("_SUB", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _SUI() As String
            Get
                Return ResourceManager.GetString("_SUI", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _XCHG() As String
            Get
                Return ResourceManager.GetString("_XCHG", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _XRA() As String
            Get
                Return ResourceManager.GetString("_XRA", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _XRI() As String
            Get
                Return ResourceManager.GetString("_XRI", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string.
        '</summary>
        Friend ReadOnly Property _XTHL() As String
            Get
                Return ResourceManager.GetString("_XTHL", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _xthl1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_xthl1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
