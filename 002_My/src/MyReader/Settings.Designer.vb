Option Strict On
Option Explicit On


Namespace MyReader
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend NotInheritable Class Settings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As Settings = New Settings()
        
        Public Shared ReadOnly Property [Default]() As Settings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserId() As String
            Get
                Return CType(Me("UserId"),String)
            End Get
            Set
                Me("UserId") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Return CType(Me("Password"),String)
            End Get
            Set
                Me("Password") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PublishUrl() As String
            Get
                Return CType(Me("PublishUrl"),String)
            End Get
            Set
                Me("PublishUrl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protocol() As String
            Get
                Return CType(Me("Protocol"),String)
            End Get
            Set
                Me("Protocol") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Horizontal")>  _
        Public Property ViewOrientation() As Global.System.Windows.Forms.Orientation
            Get
                Return CType(Me("ViewOrientation"),Global.System.Windows.Forms.Orientation)
            End Get
            Set
                Me("ViewOrientation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("291")>  _
        Public Property ViewSplitterDistance() As Integer
            Get
                Return CType(Me("ViewSplitterDistance"),Integer)
            End Get
            Set
                Me("ViewSplitterDistance") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BlogID() As String
            Get
                Return CType(Me("BlogID"),String)
            End Get
            Set
                Me("BlogID") = value
            End Set
        End Property
    End Class
End Namespace

Namespace MyReader.My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.MyReader.Settings
            Get
                Return Global.MyReader.Settings.Default
            End Get
        End Property
    End Module
End Namespace
