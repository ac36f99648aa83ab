Option Strict On
Option Explicit On


Namespace Modified_TruSEQ_DNA_Library_PrepMacros.vbproj

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"), _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Friend NotInheritable Class Settings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As Settings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New Settings), Settings)


    Public Shared ReadOnly Property [Default]() As Settings
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("A4")> _
    Public ReadOnly Property Index1() As String
        Get
            Return CType(Me("Index1"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("B4")> _
    Public ReadOnly Property Index2() As String
        Get
            Return CType(Me("Index2"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("C4")> _
    Public ReadOnly Property Index3() As String
        Get
            Return CType(Me("Index3"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("D4")> _
    Public ReadOnly Property Index4() As String
        Get
            Return CType(Me("Index4"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("E4")> _
    Public ReadOnly Property Index5() As String
        Get
            Return CType(Me("Index5"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("F4")> _
    Public ReadOnly Property Index6() As String
        Get
            Return CType(Me("Index6"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("G4")> _
    Public ReadOnly Property Index7() As String
        Get
            Return CType(Me("Index7"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("H4")> _
    Public ReadOnly Property Index8() As String
        Get
            Return CType(Me("Index8"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("A5")> _
    Public ReadOnly Property Index9() As String
        Get
            Return CType(Me("Index9"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("B5")> _
    Public ReadOnly Property Index10() As String
        Get
            Return CType(Me("Index10"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("C5")> _
    Public ReadOnly Property Index11() As String
        Get
            Return CType(Me("Index11"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("D5")> _
    Public ReadOnly Property Index12() As String
        Get
            Return CType(Me("Index12"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("E5")> _
    Public ReadOnly Property Index13() As String
        Get
            Return CType(Me("Index13"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("F5")> _
    Public ReadOnly Property Index14() As String
        Get
            Return CType(Me("Index14"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("G5")> _
    Public ReadOnly Property Index15() As String
        Get
            Return CType(Me("Index15"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("H5")> _
    Public ReadOnly Property Index16() As String
        Get
            Return CType(Me("Index16"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("A6")> _
    Public ReadOnly Property Index17() As String
        Get
            Return CType(Me("Index17"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("B6")> _
    Public ReadOnly Property Index18() As String
        Get
            Return CType(Me("Index18"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("C6")> _
    Public ReadOnly Property Index19() As String
        Get
            Return CType(Me("Index19"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("D6")> _
    Public ReadOnly Property Index20() As String
        Get
            Return CType(Me("Index20"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("E6")> _
    Public ReadOnly Property Index21() As String
        Get
            Return CType(Me("Index21"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("F6")> _
    Public ReadOnly Property Index22() As String
        Get
            Return CType(Me("Index22"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("G6")> _
    Public ReadOnly Property Index23() As String
        Get
            Return CType(Me("Index23"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("H6")> _
    Public ReadOnly Property Index24() As String
        Get
            Return CType(Me("Index24"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("A7")> _
    Public ReadOnly Property Index25() As String
        Get
            Return CType(Me("Index25"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("B7")> _
    Public ReadOnly Property Index26() As String
        Get
            Return CType(Me("Index26"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("C7")> _
    Public ReadOnly Property Index27() As String
        Get
            Return CType(Me("Index27"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("D7")> _
    Public ReadOnly Property Index28() As String
        Get
            Return CType(Me("Index28"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("E7")> _
    Public ReadOnly Property Index29() As String
        Get
            Return CType(Me("Index29"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("F7")> _
    Public ReadOnly Property Index30() As String
        Get
            Return CType(Me("Index30"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("G7")> _
    Public ReadOnly Property Index31() As String
        Get
            Return CType(Me("Index31"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("H7")> _
    Public ReadOnly Property Index32() As String
        Get
            Return CType(Me("Index32"), String)
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property SQLDBConn() As String
        Get
            Return CType(Me("SQLDBConn"), String)
        End Get
        Set(ByVal value As String)
            Me("SQLDBConn") = value
        End Set
    End Property
End Class
End Namespace
