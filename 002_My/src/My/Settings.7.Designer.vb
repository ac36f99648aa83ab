Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                   If Not addedHandler Then
                        SyncLock addedHandlerLockObject
                            If Not addedHandler Then
                                AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                                addedHandler = True
                            End If
                        End SyncLock
                    End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TXT_USERNAME() As String
            Get
                Return CType(Me("TXT_USERNAME"), String)
            End Get
            Set(ByVal value As String)
                Me("TXT_USERNAME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CHK_SAVEUSERNAME() As Boolean
            Get
                Return CType(Me("CHK_SAVEUSERNAME"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CHK_SAVEUSERNAME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CHK_PREVIEW() As Boolean
            Get
                Return CType(Me("CHK_PREVIEW"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CHK_PREVIEW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("358")> _
        Public Property FORM_QUERYSIM_WIDHT() As Integer
            Get
                Return CType(Me("FORM_QUERYSIM_WIDHT"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_QUERYSIM_WIDHT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("499")> _
        Public Property FORM_QUERYSIM_HEIGHT() As Integer
            Get
                Return CType(Me("FORM_QUERYSIM_HEIGHT"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_QUERYSIM_HEIGHT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("444")> _
        Public Property FORM_QUERYSTORAGE_WIDTH() As Integer
            Get
                Return CType(Me("FORM_QUERYSTORAGE_WIDTH"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_QUERYSTORAGE_WIDTH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("444")> _
        Public Property FORM_QUERYSTORAGE_HEIGHT() As Integer
            Get
                Return CType(Me("FORM_QUERYSTORAGE_HEIGHT"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_QUERYSTORAGE_HEIGHT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FORM_QUERYSIM_WINSTATE() As Integer
            Get
                Return CType(Me("FORM_QUERYSIM_WINSTATE"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_QUERYSIM_WINSTATE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FORM_QUERYSTORAGE_WINSTATE() As Integer
            Get
                Return CType(Me("FORM_QUERYSTORAGE_WINSTATE"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_QUERYSTORAGE_WINSTATE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FORM_QUERYSIM_X() As Integer
            Get
                Return CType(Me("FORM_QUERYSIM_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_QUERYSIM_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FORM_QUERYSIM_Y() As Integer
            Get
                Return CType(Me("FORM_QUERYSIM_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_QUERYSIM_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FORM_QUERYSTORAGE_X() As Integer
            Get
                Return CType(Me("FORM_QUERYSTORAGE_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_QUERYSTORAGE_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FORM_QUERYSTORAGE_Y() As Integer
            Get
                Return CType(Me("FORM_QUERYSTORAGE_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_QUERYSTORAGE_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FORM_PARTNUMBER_X() As Integer
            Get
                Return CType(Me("FORM_PARTNUMBER_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_PARTNUMBER_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FORM_PARTNUMBER_Y() As Integer
            Get
                Return CType(Me("FORM_PARTNUMBER_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_PARTNUMBER_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FORM_MATERIAL_X() As Integer
            Get
                Return CType(Me("FORM_MATERIAL_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_MATERIAL_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FORM_MATERIAL_Y() As Integer
            Get
                Return CType(Me("FORM_MATERIAL_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_MATERIAL_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("730")> _
        Public Property FORM_SYSLOG_WIDTH() As Integer
            Get
                Return CType(Me("FORM_SYSLOG_WIDTH"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_SYSLOG_WIDTH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("530")> _
        Public Property FORM_SYSLOG_HEIGHT() As Integer
            Get
                Return CType(Me("FORM_SYSLOG_HEIGHT"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_SYSLOG_HEIGHT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FORM_SYSLOG_X() As Integer
            Get
                Return CType(Me("FORM_SYSLOG_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_SYSLOG_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FORM_SYSLOG_Y() As Integer
            Get
                Return CType(Me("FORM_SYSLOG_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FORM_SYSLOG_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CHK_SHOWIMAGE() As Boolean
            Get
                Return CType(Me("CHK_SHOWIMAGE"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CHK_SHOWIMAGE") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
