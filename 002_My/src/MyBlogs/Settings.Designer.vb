Option Strict On
Option Explicit On


Namespace MyBlogs
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend NotInheritable Class Settings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As Settings = New Settings()
        
        Public Shared ReadOnly Property [Default]() As Settings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("metablogapi.aspx")>  _
        Public ReadOnly Property MetablogAPIEndpoint() As String
            Get
                Return CType(Me("MetablogAPIEndpoint"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace MyBlogs.My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.MyBlogs.Settings
            Get
                Return Global.MyBlogs.Settings.Default
            End Get
        End Property
    End Module
End Namespace
