Option Strict On
Option Explicit On


Namespace TALTANOR_Win
<Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Friend NotInheritable Class Settings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As Settings = New Settings()

    Public Shared ReadOnly Property [Default]() As Settings
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("http://localhost/TALTANOR_WS/DALWS.asmx"), _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl)> _
    Public ReadOnly Property TALTANOR_Win_TALTANOR_DALWS_DALWS() As String
        Get
            Return CType(Me("TALTANOR_Win_TALTANOR_DALWS_DALWS"), String)
        End Get
    End Property
End Class
End Namespace

Namespace TALTANOR_Win.My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.TALTANOR_Win.Settings
            Get
                Return Global.TALTANOR_Win.Settings.Default
            End Get
        End Property
    End Module
End Namespace
