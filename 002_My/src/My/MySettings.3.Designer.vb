Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=203.0.113.10,1433;Initial Catalog=DocRegData2;Persist Security Inf"& _ 
            "o=True;User ID=sampleuser;Password=<password>")>  _
        Public ReadOnly Property TestDocRegData2Netwerkconnection() As String
            Get
                Return CType(Me("TestDocRegData2Netwerkconnection"),String)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.\;Initial Catalog=docregdata2;Integrated Security=True")>  _
        Public ReadOnly Property Test_sqlexpress_docregdata2ConnectionString() As String
            Get
                Return CType(Me("Test_sqlexpress_docregdata2ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.\;Initial Catalog=Docregdata2;Persist Security Info=True;User ID=se"& _ 
            "rviceuser;Password=<password>")>  _
        Public ReadOnly Property Docregdata2ConnectionString() As String
            Get
                Return CType(Me("Docregdata2ConnectionString"),String)
            End Get
        End Property
    End Class
End Namespace
