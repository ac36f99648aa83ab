Option Strict On
Option Explicit On


Namespace EmployeeApp
<Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Friend NotInheritable Class Settings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As Settings = New Settings

    Public Shared ReadOnly Property [Default]() As Settings
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|Employees.mdb")> _
    Public ReadOnly Property DatabaseConnectionString() As String
        Get
            Return CType(Me("DatabaseConnectionString"), String)
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
             Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property ViewSalaryInfo() As Boolean
        Get
            Return CType(Me("ViewSalaryInfo"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("ViewSalaryInfo") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
             Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property EmployeesOpen() As Global.System.Collections.ArrayList
        Get
            Return CType(Me("EmployeesOpen"), Global.System.Collections.ArrayList)
        End Get
        Set(ByVal value As Global.System.Collections.ArrayList)
            Me("EmployeesOpen") = value
        End Set
    End Property

    <Global.System.Configuration.DefaultSettingValueAttribute("EmployeeApp.MyListBox"), _
             Global.System.Configuration.UserScopedSettingAttribute(), _
             Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property EmployeesListControl() As String
        Get
            Return CType(Me("EmployeesListControl"), String)
        End Get
        Set(ByVal value As String)
            Me("EmployeesListControl") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
             Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.Configuration.DefaultSettingValueAttribute("EmployeeApp")> _
    Public Property EmployeesListControlAssembly() As String
        Get
            Return CType(Me("EmployeesListControlAssembly"), String)
        End Get
        Set(ByVal value As String)
            Me("EmployeesListControlAssembly") = value
        End Set
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
             Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.Configuration.DefaultSettingValueAttribute("BusinessDataTiers.DataAccessTier.MSAccess2000DA")> _
    Public ReadOnly Property DataAccessClass() As String
        Get
            Return CType(Me("DataAccessClass"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
             Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.Configuration.DefaultSettingValueAttribute("BusinessDataTiers")> _
    Public ReadOnly Property DataAccessClassAssembly() As String
        Get
            Return CType(Me("DataAccessClassAssembly"), String)
        End Get
    End Property
End Class
End Namespace

Namespace EmployeeApp.My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.EmployeeApp.Settings
            Get
                Return Global.EmployeeApp.Settings.Default
            End Get
        End Property
    End Module
End Namespace
