Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("server=db.example;User Id=RiaBapp;password=YOUR_PASSWORD;Persist "& _ 
            "Security Info=True;database=RiaBwebDB;Default Command Timeout=30;Character Set=" & _ 
            "utf8")>  _
        Public ReadOnly Property RiaBWeb() As String
            Get
                Return CType(Me("RiaBWeb"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("RiaBServer")>  _
        Public Property RiaBServer() As String
            Get
                Return CType(Me("RiaBServer"),String)
            End Get
            Set
                Me("RiaBServer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RiaBEventFile() As String
            Get
                Return CType(Me("RiaBEventFile"),String)
            End Get
            Set
                Me("RiaBEventFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RiaBCrewFile() As String
            Get
                Return CType(Me("RiaBCrewFile"),String)
            End Get
            Set
                Me("RiaBCrewFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RiaBCompetitorFile() As String
            Get
                Return CType(Me("RiaBCompetitorFile"),String)
            End Get
            Set
                Me("RiaBCompetitorFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RiabContactFile() As String
            Get
                Return CType(Me("RiabContactFile"),String)
            End Get
            Set
                Me("RiabContactFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RiaBCurrUser() As String
            Get
                Return CType(Me("RiaBCurrUser"),String)
            End Get
            Set
                Me("RiaBCurrUser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RiaBCurrPass() As String
            Get
                Return CType(Me("RiaBCurrPass"),String)
            End Get
            Set
                Me("RiaBCurrPass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RiaBSavePass() As Boolean
            Get
                Return CType(Me("RiaBSavePass"),Boolean)
            End Get
            Set
                Me("RiaBSavePass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RiaBLocalBackupFolder() As String
            Get
                Return CType(Me("RiaBLocalBackupFolder"),String)
            End Get
            Set
                Me("RiaBLocalBackupFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("server=RiaB;user id=RiaBapp;persistsecurityinfo=True;database=TEMS")>  _
        Public ReadOnly Property TEMSConnectionString() As String
            Get
                Return CType(Me("TEMSConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("server=RiaBServer;User Id=RiaBapp;Password=YOUR_PASSWORD;Port=3306;Persist Security Info="& _ 
            "True;database=TEMS;Default Command Timeout=90;CharSet=utf8;Convert Zero Datetime="& _ 
            "True")>  _
        Public ReadOnly Property RiaBConnectionString() As String
            Get
                Return CType(Me("RiaBConnectionString"),String)
            End Get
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
