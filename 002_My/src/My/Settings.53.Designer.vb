Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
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
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SettingsDebugLogging() As Boolean
            Get
                Return CType(Me("SettingsDebugLogging"),Boolean)
            End Get
            Set
                Me("SettingsDebugLogging") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SettingsUIH264EncodingChecked() As Boolean
            Get
                Return CType(Me("SettingsUIH264EncodingChecked"),Boolean)
            End Get
            Set
                Me("SettingsUIH264EncodingChecked") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SettingsUIConversionDevice() As Integer
            Get
                Return CType(Me("SettingsUIConversionDevice"),Integer)
            End Get
            Set
                Me("SettingsUIConversionDevice") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SettingsUIAC3PassthroughChecked() As Boolean
            Get
                Return CType(Me("SettingsUIAC3PassthroughChecked"),Boolean)
            End Get
            Set
                Me("SettingsUIAC3PassthroughChecked") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SettingsUIOutputFolder() As String
            Get
                Return CType(Me("SettingsUIOutputFolder"),String)
            End Get
            Set
                Me("SettingsUIOutputFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SettingsUIAdvancedFFmpegFlags() As String
            Get
                Return CType(Me("SettingsUIAdvancedFFmpegFlags"),String)
            End Get
            Set
                Me("SettingsUIAdvancedFFmpegFlags") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SettingsUIAutoSplitChecked() As Boolean
            Get
                Return CType(Me("SettingsUIAutoSplitChecked"),Boolean)
            End Get
            Set
                Me("SettingsUIAutoSplitChecked") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SettingsUIOutputForTVChecked() As Boolean
            Get
                Return CType(Me("SettingsUIOutputForTVChecked"),Boolean)
            End Get
            Set
                Me("SettingsUIOutputForTVChecked") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SettingsUIAdvancedFFmpegFlagsChecked() As Boolean
            Get
                Return CType(Me("SettingsUIAdvancedFFmpegFlagsChecked"),Boolean)
            End Get
            Set
                Me("SettingsUIAdvancedFFmpegFlagsChecked") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("English")>  _
        Public Property SettingsUIAdvancedPreferredAudioLanguage() As String
            Get
                Return CType(Me("SettingsUIAdvancedPreferredAudioLanguage"),String)
            End Get
            Set
                Me("SettingsUIAdvancedPreferredAudioLanguage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsManageabilityAttribute(Global.System.Configuration.SettingsManageability.Roaming),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SettingsUIAdvancedSoftSubsChecked() As Boolean
            Get
                Return CType(Me("SettingsUIAdvancedSoftSubsChecked"),Boolean)
            End Get
            Set
                Me("SettingsUIAdvancedSoftSubsChecked") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SettingsUIStreamCopyChecked() As Boolean
            Get
                Return CType(Me("SettingsUIStreamCopyChecked"),Boolean)
            End Get
            Set
                Me("SettingsUIStreamCopyChecked") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
