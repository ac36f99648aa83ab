Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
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
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property Def_DomeParkPosition() As Double
            Get
                Return CType(Me("Def_DomeParkPosition"),Double)
            End Get
            Set
                Me("Def_DomeParkPosition") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Def_CounterScale() As Double
            Get
                Return CType(Me("Def_CounterScale"),Double)
            End Get
            Set
                Me("Def_CounterScale") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Card_USBdress() As Integer
            Get
                Return CType(Me("Def_Card_USBdress"),Integer)
            End Get
            Set
                Me("Def_Card_USBdress") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("800")>  _
        Public Property Def_DomeStopPause() As Integer
            Get
                Return CType(Me("Def_DomeStopPause"),Integer)
            End Get
            Set
                Me("Def_DomeStopPause") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Def_Relays_Role_Number_01_Rotation_CCW() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_01_Rotation_CCW"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_01_Rotation_CCW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property Def_Relays_Role_Number_02_Rotation_CW() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_02_Rotation_CW"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_02_Rotation_CW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property Def_Relays_Role_Number_03_Shutter_1_Open() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_03_Shutter_1_Open"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_03_Shutter_1_Open") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property Def_Relays_Role_Number_04_Shutter_1_Close() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_04_Shutter_1_Close"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_04_Shutter_1_Close") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Rotation CCW")>  _
        Public Property Def_Relays_Name_01() As String
            Get
                Return CType(Me("Def_Relays_Name_01"),String)
            End Get
            Set
                Me("Def_Relays_Name_01") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Rotation CW")>  _
        Public Property Def_Relays_Name_02() As String
            Get
                Return CType(Me("Def_Relays_Name_02"),String)
            End Get
            Set
                Me("Def_Relays_Name_02") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Shutter 1 - Open")>  _
        Public Property Def_Relays_Name_03() As String
            Get
                Return CType(Me("Def_Relays_Name_03"),String)
            End Get
            Set
                Me("Def_Relays_Name_03") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Shutter 1 - Close")>  _
        Public Property Def_Relays_Name_04() As String
            Get
                Return CType(Me("Def_Relays_Name_04"),String)
            End Get
            Set
                Me("Def_Relays_Name_04") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Telescop On/Off")>  _
        Public Property Def_Relays_Name_05() As String
            Get
                Return CType(Me("Def_Relays_Name_05"),String)
            End Get
            Set
                Me("Def_Relays_Name_05") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Camera On/Off")>  _
        Public Property Def_Relays_Name_06() As String
            Get
                Return CType(Me("Def_Relays_Name_06"),String)
            End Get
            Set
                Me("Def_Relays_Name_06") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Light")>  _
        Public Property Def_Relays_Name_07() As String
            Get
                Return CType(Me("Def_Relays_Name_07"),String)
            End Get
            Set
                Me("Def_Relays_Name_07") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fan")>  _
        Public Property Def_Relays_Name_08() As String
            Get
                Return CType(Me("Def_Relays_Name_08"),String)
            End Get
            Set
                Me("Def_Relays_Name_08") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property Def_Relays_Role_Number_05_Scope_On_Off() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_05_Scope_On_Off"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_05_Scope_On_Off") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property Def_Relays_Role_Number_06_CCD_On_Off() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_06_CCD_On_Off"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_06_CCD_On_Off") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Az Counter")>  _
        Public Property Def_Sensor_Name_01() As String
            Get
                Return CType(Me("Def_Sensor_Name_01"),String)
            End Get
            Set
                Me("Def_Sensor_Name_01") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Rotate CCW")>  _
        Public Property Def_Sensor_Name_02() As String
            Get
                Return CType(Me("Def_Sensor_Name_02"),String)
            End Get
            Set
                Me("Def_Sensor_Name_02") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Dome at Home")>  _
        Public Property Def_Sensor_Name_03() As String
            Get
                Return CType(Me("Def_Sensor_Name_03"),String)
            End Get
            Set
                Me("Def_Sensor_Name_03") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Shutter 1 Open")>  _
        Public Property Def_Sensor_Name_04() As String
            Get
                Return CType(Me("Def_Sensor_Name_04"),String)
            End Get
            Set
                Me("Def_Sensor_Name_04") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Shutter 1 Close")>  _
        Public Property Def_Sensor_Name_05() As String
            Get
                Return CType(Me("Def_Sensor_Name_05"),String)
            End Get
            Set
                Me("Def_Sensor_Name_05") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Scope_X0() As Integer
            Get
                Return CType(Me("Def_Scope_X0"),Integer)
            End Get
            Set
                Me("Def_Scope_X0") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Scope_Y0() As Integer
            Get
                Return CType(Me("Def_Scope_Y0"),Integer)
            End Get
            Set
                Me("Def_Scope_Y0") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Scope_Z0() As Integer
            Get
                Return CType(Me("Def_Scope_Z0"),Integer)
            End Get
            Set
                Me("Def_Scope_Z0") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1500")>  _
        Public Property Def_DomeRadius() As Integer
            Get
                Return CType(Me("Def_DomeRadius"),Integer)
            End Get
            Set
                Me("Def_DomeRadius") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Gem_Axis() As Integer
            Get
                Return CType(Me("Def_Gem_Axis"),Integer)
            End Get
            Set
                Me("Def_Gem_Axis") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7")>  _
        Public Property Def_Relays_Role_Number_07_Light_On_Off() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_07_Light_On_Off"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_07_Light_On_Off") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property Def_Relays_Role_Number_08_Fan_On_Off() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_08_Fan_On_Off"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_08_Fan_On_Off") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property Def_TelescopePositionScanInterval() As Integer
            Get
                Return CType(Me("Def_TelescopePositionScanInterval"),Integer)
            End Get
            Set
                Me("Def_TelescopePositionScanInterval") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Def_FormSizeState() As Integer
            Get
                Return CType(Me("Def_FormSizeState"),Integer)
            End Get
            Set
                Me("Def_FormSizeState") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_FormTopMostState() As Boolean
            Get
                Return CType(Me("Def_FormTopMostState"),Boolean)
            End Get
            Set
                Me("Def_FormTopMostState") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1 degrees")>  _
        Public Property Def_Precision() As String
            Get
                Return CType(Me("Def_Precision"),String)
            End Get
            Set
                Me("Def_Precision") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Def_Sensor_Role_Number_01_Az_Counter() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_01_Az_Counter"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_01_Az_Counter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property Def_Sensor_Role_Number_02_Rotate_CCW() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_02_Rotate_CCW"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_02_Rotate_CCW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property Def_Sensor_Role_Number_03_Home() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_03_Home"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_03_Home") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property Def_Sensor_Role_Number_04_Shutter_1_Open() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_04_Shutter_1_Open"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_04_Shutter_1_Open") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property Def_Sensor_Role_Number_05_Shutter_1_Close() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_05_Shutter_1_Close"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_05_Shutter_1_Close") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("N")>  _
        Public Property Def_Site_Latitude_Direction() As String
            Get
                Return CType(Me("Def_Site_Latitude_Direction"),String)
            End Get
            Set
                Me("Def_Site_Latitude_Direction") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Site_Latitude_Degrees() As Double
            Get
                Return CType(Me("Def_Site_Latitude_Degrees"),Double)
            End Get
            Set
                Me("Def_Site_Latitude_Degrees") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Site_Latitude_Minutes() As Double
            Get
                Return CType(Me("Def_Site_Latitude_Minutes"),Double)
            End Get
            Set
                Me("Def_Site_Latitude_Minutes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Site_Latitude_Seconds() As Double
            Get
                Return CType(Me("Def_Site_Latitude_Seconds"),Double)
            End Get
            Set
                Me("Def_Site_Latitude_Seconds") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("E")>  _
        Public Property Def_Site_Longitude_Direction() As String
            Get
                Return CType(Me("Def_Site_Longitude_Direction"),String)
            End Get
            Set
                Me("Def_Site_Longitude_Direction") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Site_Longitude_Degrees() As Double
            Get
                Return CType(Me("Def_Site_Longitude_Degrees"),Double)
            End Get
            Set
                Me("Def_Site_Longitude_Degrees") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Site_Longitude_Minutes() As Double
            Get
                Return CType(Me("Def_Site_Longitude_Minutes"),Double)
            End Get
            Set
                Me("Def_Site_Longitude_Minutes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Site_Longitude_Seconds() As Double
            Get
                Return CType(Me("Def_Site_Longitude_Seconds"),Double)
            End Get
            Set
                Me("Def_Site_Longitude_Seconds") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Simulator")>  _
        Public Property Def_Card_Name() As String
            Get
                Return CType(Me("Def_Card_Name"),String)
            End Get
            Set
                Me("Def_Card_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_TelescopeAtPark_Alt() As Double
            Get
                Return CType(Me("Def_TelescopeAtPark_Alt"),Double)
            End Get
            Set
                Me("Def_TelescopeAtPark_Alt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_TelescopeAtPark_Az() As Double
            Get
                Return CType(Me("Def_TelescopeAtPark_Az"),Double)
            End Get
            Set
                Me("Def_TelescopeAtPark_Az") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property Def_TelescopeWakeUpPause() As Integer
            Get
                Return CType(Me("Def_TelescopeWakeUpPause"),Integer)
            End Get
            Set
                Me("Def_TelescopeWakeUpPause") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ASCOM")>  _
        Public Property Def_Telescope_Type() As String
            Get
                Return CType(Me("Def_Telescope_Type"),String)
            End Get
            Set
                Me("Def_Telescope_Type") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_Telescope_Sync_Slave() As Boolean
            Get
                Return CType(Me("Def_Telescope_Sync_Slave"),Boolean)
            End Get
            Set
                Me("Def_Telescope_Sync_Slave") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3700")>  _
        Public Property Def_DomeAzCounter_Max() As Long
            Get
                Return CType(Me("Def_DomeAzCounter_Max"),Long)
            End Get
            Set
                Me("Def_DomeAzCounter_Max") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Dome_Counter_Rotate() As Long
            Get
                Return CType(Me("Def_Dome_Counter_Rotate"),Long)
            End Get
            Set
                Me("Def_Dome_Counter_Rotate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property Def_ShutterMaxOpeningTime() As Integer
            Get
                Return CType(Me("Def_ShutterMaxOpeningTime"),Integer)
            End Get
            Set
                Me("Def_ShutterMaxOpeningTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Def_RotateMinDelta() As Integer
            Get
                Return CType(Me("Def_RotateMinDelta"),Integer)
            End Get
            Set
                Me("Def_RotateMinDelta") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property Def_ProgramLoopTime() As Integer
            Get
                Return CType(Me("Def_ProgramLoopTime"),Integer)
            End Get
            Set
                Me("Def_ProgramLoopTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property Def_Rotate_TimeCheck() As Integer
            Get
                Return CType(Me("Def_Rotate_TimeCheck"),Integer)
            End Get
            Set
                Me("Def_Rotate_TimeCheck") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("c:\MiveVia\MiveViaUSBCard_Log.txt")>  _
        Public Property Def_Log_FileName() As String
            Get
                Return CType(Me("Def_Log_FileName"),String)
            End Get
            Set
                Me("Def_Log_FileName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Def_Log_Enable() As Boolean
            Get
                Return CType(Me("Def_Log_Enable"),Boolean)
            End Get
            Set
                Me("Def_Log_Enable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Def_Weather_AllSky_Camera_Ip_Address() As String
            Get
                Return CType(Me("Def_Weather_AllSky_Camera_Ip_Address"),String)
            End Get
            Set
                Me("Def_Weather_AllSky_Camera_Ip_Address") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Def_Weather_Current_Sky_Condition_Log_Filename() As String
            Get
                Return CType(Me("Def_Weather_Current_Sky_Condition_Log_Filename"),String)
            End Get
            Set
                Me("Def_Weather_Current_Sky_Condition_Log_Filename") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Def_Weather_CurrentData_FileName() As String
            Get
                Return CType(Me("Def_Weather_CurrentData_FileName"),String)
            End Get
            Set
                Me("Def_Weather_CurrentData_FileName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property Def_Weather_StationType() As String
            Get
                Return CType(Me("Def_Weather_StationType"),String)
            End Get
            Set
                Me("Def_Weather_StationType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Def_Weather_Boltwood_CloudSensor_Log_Directory() As String
            Get
                Return CType(Me("Def_Weather_Boltwood_CloudSensor_Log_Directory"),String)
            End Get
            Set
                Me("Def_Weather_Boltwood_CloudSensor_Log_Directory") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property Def_Weather_CloudSensor_Type() As String
            Get
                Return CType(Me("Def_Weather_CloudSensor_Type"),String)
            End Get
            Set
                Me("Def_Weather_CloudSensor_Type") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property Def_WeatherScanInterval() As Integer
            Get
                Return CType(Me("Def_WeatherScanInterval"),Integer)
            End Get
            Set
                Me("Def_WeatherScanInterval") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property Def_WeatherHiWindSpeed() As Integer
            Get
                Return CType(Me("Def_WeatherHiWindSpeed"),Integer)
            End Get
            Set
                Me("Def_WeatherHiWindSpeed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property Def_WeatherMidWindSpeed() As Integer
            Get
                Return CType(Me("Def_WeatherMidWindSpeed"),Integer)
            End Get
            Set
                Me("Def_WeatherMidWindSpeed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1024")>  _
        Public Property Def_Log_Max_File_Size() As Integer
            Get
                Return CType(Me("Def_Log_Max_File_Size"),Integer)
            End Get
            Set
                Me("Def_Log_Max_File_Size") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("c:\MiveVia\MiveViaUSBCard_Log_ASCOM.txt")>  _
        Public Property Def_Log_FileName_ASCOM() As String
            Get
                Return CType(Me("Def_Log_FileName_ASCOM"),String)
            End Get
            Set
                Me("Def_Log_FileName_ASCOM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("c:\MiveVia\MapPoints.txt")>  _
        Public Property Def_MapPoint_FileName() As String
            Get
                Return CType(Me("Def_MapPoint_FileName"),String)
            End Get
            Set
                Me("Def_MapPoint_FileName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property Def_MapPoint_Radius() As Double
            Get
                Return CType(Me("Def_MapPoint_Radius"),Double)
            End Get
            Set
                Me("Def_MapPoint_Radius") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Def_MapPoint_Accuracy() As Double
            Get
                Return CType(Me("Def_MapPoint_Accuracy"),Double)
            End Get
            Set
                Me("Def_MapPoint_Accuracy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_MapPoint_UseMapPoint() As Boolean
            Get
                Return CType(Me("Def_MapPoint_UseMapPoint"),Boolean)
            End Get
            Set
                Me("Def_MapPoint_UseMapPoint") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Rotate_Range_To() As Double
            Get
                Return CType(Me("Def_Rotate_Range_To"),Double)
            End Get
            Set
                Me("Def_Rotate_Range_To") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Rotate_Range_From() As Double
            Get
                Return CType(Me("Def_Rotate_Range_From"),Double)
            End Get
            Set
                Me("Def_Rotate_Range_From") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("360")>  _
        Public Property Def_Max_Derotate_Angle() As Double
            Get
                Return CType(Me("Def_Max_Derotate_Angle"),Double)
            End Get
            Set
                Me("Def_Max_Derotate_Angle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_DomeAzCounter_DomeWay() As Long
            Get
                Return CType(Me("Def_DomeAzCounter_DomeWay"),Long)
            End Get
            Set
                Me("Def_DomeAzCounter_DomeWay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_DomeHomePosition() As Double
            Get
                Return CType(Me("Def_DomeHomePosition"),Double)
            End Get
            Set
                Me("Def_DomeHomePosition") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Def_DebounceTime_Counter() As Integer
            Get
                Return CType(Me("Def_DebounceTime_Counter"),Integer)
            End Get
            Set
                Me("Def_DebounceTime_Counter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3461")>  _
        Public Property Def_DomeAzCounterFor360() As Integer
            Get
                Return CType(Me("Def_DomeAzCounterFor360"),Integer)
            End Get
            Set
                Me("Def_DomeAzCounterFor360") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ASCOM AtPark")>  _
        Public Property Def_TelescopeParkSensorType() As String
            Get
                Return CType(Me("Def_TelescopeParkSensorType"),String)
            End Get
            Set
                Me("Def_TelescopeParkSensorType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3000")>  _
        Public Property Def_ShutterSensorDelay() As Integer
            Get
                Return CType(Me("Def_ShutterSensorDelay"),Integer)
            End Get
            Set
                Me("Def_ShutterSensorDelay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Def_DomeInertia() As Integer
            Get
                Return CType(Me("Def_DomeInertia"),Integer)
            End Get
            Set
                Me("Def_DomeInertia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("21")>  _
        Public Property Def_Relays_Role_Number_09_REL1() As String
            Get
                Return CType(Me("Def_Relays_Role_Number_09_REL1"),String)
            End Get
            Set
                Me("Def_Relays_Role_Number_09_REL1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("22")>  _
        Public Property Def_Relays_Role_Number_10_REL2() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_10_REL2"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_10_REL2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("23")>  _
        Public Property Def_Relays_Role_Number_11_REL3() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_11_REL3"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_11_REL3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("24")>  _
        Public Property Def_Relays_Role_Number_12_REL4() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_12_REL4"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_12_REL4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property Def_Relays_Role_Number_13_Shutter2_Open() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_13_Shutter2_Open"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_13_Shutter2_Open") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("26")>  _
        Public Property Def_Relays_Role_Number_14_Shutter2_Close() As Integer
            Get
                Return CType(Me("Def_Relays_Role_Number_14_Shutter2_Close"),Integer)
            End Get
            Set
                Me("Def_Relays_Role_Number_14_Shutter2_Close") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("REL1")>  _
        Public Property Def_Relays_Name_09() As String
            Get
                Return CType(Me("Def_Relays_Name_09"),String)
            End Get
            Set
                Me("Def_Relays_Name_09") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("REL2")>  _
        Public Property Def_Relays_Name_10() As String
            Get
                Return CType(Me("Def_Relays_Name_10"),String)
            End Get
            Set
                Me("Def_Relays_Name_10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("REL3")>  _
        Public Property Def_Relays_Name_11() As String
            Get
                Return CType(Me("Def_Relays_Name_11"),String)
            End Get
            Set
                Me("Def_Relays_Name_11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("REL4")>  _
        Public Property Def_Relays_Name_12() As String
            Get
                Return CType(Me("Def_Relays_Name_12"),String)
            End Get
            Set
                Me("Def_Relays_Name_12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Shutter 2- Open")>  _
        Public Property Def_Relays_Name_13() As String
            Get
                Return CType(Me("Def_Relays_Name_13"),String)
            End Get
            Set
                Me("Def_Relays_Name_13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Shutter 2- Close")>  _
        Public Property Def_Relays_Name_14() As String
            Get
                Return CType(Me("Def_Relays_Name_14"),String)
            End Get
            Set
                Me("Def_Relays_Name_14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property Def_DebounceTime_Sensors() As Integer
            Get
                Return CType(Me("Def_DebounceTime_Sensors"),Integer)
            End Get
            Set
                Me("Def_DebounceTime_Sensors") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-3700")>  _
        Public Property Def_DomeAzCounter_Min() As Long
            Get
                Return CType(Me("Def_DomeAzCounter_Min"),Long)
            End Get
            Set
                Me("Def_DomeAzCounter_Min") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Shutter 2 Open")>  _
        Public Property Def_Sensor_Name_06() As String
            Get
                Return CType(Me("Def_Sensor_Name_06"),String)
            End Get
            Set
                Me("Def_Sensor_Name_06") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Shutter 2 Close")>  _
        Public Property Def_Sensor_Name_07() As String
            Get
                Return CType(Me("Def_Sensor_Name_07"),String)
            End Get
            Set
                Me("Def_Sensor_Name_07") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property Def_Sensor_Role_Number_06_Shutter_2_Open() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_06_Shutter_2_Open"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_06_Shutter_2_Open") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7")>  _
        Public Property Def_Sensor_Role_Number_07_Shutter_2_Close() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_07_Shutter_2_Close"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_07_Shutter_2_Close") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Def_Card_NegHomeSensor() As Boolean
            Get
                Return CType(Me("Def_Card_NegHomeSensor"),Boolean)
            End Get
            Set
                Me("Def_Card_NegHomeSensor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Scope At Home")>  _
        Public Property Def_Sensor_Name_08() As String
            Get
                Return CType(Me("Def_Sensor_Name_08"),String)
            End Get
            Set
                Me("Def_Sensor_Name_08") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Rain Sensor")>  _
        Public Property Def_Sensor_Name_09() As String
            Get
                Return CType(Me("Def_Sensor_Name_09"),String)
            End Get
            Set
                Me("Def_Sensor_Name_09") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Cloud Sensor")>  _
        Public Property Def_Sensor_Name_10() As String
            Get
                Return CType(Me("Def_Sensor_Name_10"),String)
            End Get
            Set
                Me("Def_Sensor_Name_10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Observatory Safe")>  _
        Public Property Def_Sensor_Name_11() As String
            Get
                Return CType(Me("Def_Sensor_Name_11"),String)
            End Get
            Set
                Me("Def_Sensor_Name_11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Power Failure")>  _
        Public Property Def_Sensor_Name_12() As String
            Get
                Return CType(Me("Def_Sensor_Name_12"),String)
            End Get
            Set
                Me("Def_Sensor_Name_12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Free Input")>  _
        Public Property Def_Sensor_Name_13() As String
            Get
                Return CType(Me("Def_Sensor_Name_13"),String)
            End Get
            Set
                Me("Def_Sensor_Name_13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property Def_Sensor_Role_Number_08_Scope_At_Home() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_08_Scope_At_Home"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_08_Scope_At_Home") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9")>  _
        Public Property Def_Sensor_Role_Number_09_Rain_Sensor() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_09_Rain_Sensor"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_09_Rain_Sensor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property Def_Sensor_Role_Number_10_Cloud_Sensor() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_10_Cloud_Sensor"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_10_Cloud_Sensor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("11")>  _
        Public Property Def_Sensor_Role_Number_11_Observatory_Safe() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_11_Observatory_Safe"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_11_Observatory_Safe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property Def_Sensor_Role_Number_12_Power_Failure() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_12_Power_Failure"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_12_Power_Failure") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("13")>  _
        Public Property Def_Sensor_Role_Number_13_Free_Input() As Integer
            Get
                Return CType(Me("Def_Sensor_Role_Number_13_Free_Input"),Integer)
            End Get
            Set
                Me("Def_Sensor_Role_Number_13_Free_Input") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Low_Battery_Treshold_Shutter() As Double
            Get
                Return CType(Me("Def_Low_Battery_Treshold_Shutter"),Double)
            End Get
            Set
                Me("Def_Low_Battery_Treshold_Shutter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property Def_Weather_GoToBadWeatherCounter_Max() As Integer
            Get
                Return CType(Me("Def_Weather_GoToBadWeatherCounter_Max"),Integer)
            End Get
            Set
                Me("Def_Weather_GoToBadWeatherCounter_Max") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_Use_Card_Rain_Sensor() As Boolean
            Get
                Return CType(Me("Def_Use_Card_Rain_Sensor"),Boolean)
            End Get
            Set
                Me("Def_Use_Card_Rain_Sensor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_Use_Card_Cloud_Sensor() As Boolean
            Get
                Return CType(Me("Def_Use_Card_Cloud_Sensor"),Boolean)
            End Get
            Set
                Me("Def_Use_Card_Cloud_Sensor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property Def_SensorsLoopTime() As Integer
            Get
                Return CType(Me("Def_SensorsLoopTime"),Integer)
            End Get
            Set
                Me("Def_SensorsLoopTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Low_Battery_Treshold_Dome() As Double
            Get
                Return CType(Me("Def_Low_Battery_Treshold_Dome"),Double)
            End Get
            Set
                Me("Def_Low_Battery_Treshold_Dome") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_Use_Card_NoPower_Sensor() As Boolean
            Get
                Return CType(Me("Def_Use_Card_NoPower_Sensor"),Boolean)
            End Get
            Set
                Me("Def_Use_Card_NoPower_Sensor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property Def_GoToPowerFail_Counter_Max() As Integer
            Get
                Return CType(Me("Def_GoToPowerFail_Counter_Max"),Integer)
            End Get
            Set
                Me("Def_GoToPowerFail_Counter_Max") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_Use_Card_FreeInput_Sensor() As Boolean
            Get
                Return CType(Me("Def_Use_Card_FreeInput_Sensor"),Boolean)
            End Get
            Set
                Me("Def_Use_Card_FreeInput_Sensor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Thermometers_Delta_Temp() As Double
            Get
                Return CType(Me("Def_Thermometers_Delta_Temp"),Double)
            End Get
            Set
                Me("Def_Thermometers_Delta_Temp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_Use_Low_Dome_Battery_Treshold() As Boolean
            Get
                Return CType(Me("Def_Use_Low_Dome_Battery_Treshold"),Boolean)
            End Get
            Set
                Me("Def_Use_Low_Dome_Battery_Treshold") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_Use_Low_Shutter_Battery_Treshold() As Boolean
            Get
                Return CType(Me("Def_Use_Low_Shutter_Battery_Treshold"),Boolean)
            End Get
            Set
                Me("Def_Use_Low_Shutter_Battery_Treshold") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_Use_Bad_Weather() As Boolean
            Get
                Return CType(Me("Def_Use_Bad_Weather"),Boolean)
            End Get
            Set
                Me("Def_Use_Bad_Weather") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property Def_Max_Graph_List_Count() As Integer
            Get
                Return CType(Me("Def_Max_Graph_List_Count"),Integer)
            End Get
            Set
                Me("Def_Max_Graph_List_Count") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Def_Use_Card_PCLink_Sensor() As Boolean
            Get
                Return CType(Me("Def_Use_Card_PCLink_Sensor"),Boolean)
            End Get
            Set
                Me("Def_Use_Card_PCLink_Sensor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Def_Shutter_HavePower_Only_AtHomeSensor() As Boolean
            Get
                Return CType(Me("Def_Shutter_HavePower_Only_AtHomeSensor"),Boolean)
            End Get
            Set
                Me("Def_Shutter_HavePower_Only_AtHomeSensor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_Use_Two_Shutters() As Boolean
            Get
                Return CType(Me("Def_Use_Two_Shutters"),Boolean)
            End Get
            Set
                Me("Def_Use_Two_Shutters") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Def_Shutter_Powered_By_Cable() As Boolean
            Get
                Return CType(Me("Def_Shutter_Powered_By_Cable"),Boolean)
            End Get
            Set
                Me("Def_Shutter_Powered_By_Cable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Dome_Counter_Az() As Long
            Get
                Return CType(Me("Def_Dome_Counter_Az"),Long)
            End Get
            Set
                Me("Def_Dome_Counter_Az") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_OnHomeSensor_Relay_Name() As String
            Get
                Return CType(Me("Def_OnHomeSensor_Relay_Name"),String)
            End Get
            Set
                Me("Def_OnHomeSensor_Relay_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property Def_OnHomeSensor_Relay_Delay() As Integer
            Get
                Return CType(Me("Def_OnHomeSensor_Relay_Delay"),Integer)
            End Get
            Set
                Me("Def_OnHomeSensor_Relay_Delay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("c:\MiveVia\Scripts")>  _
        Public Property Def_Script_Directory() As String
            Get
                Return CType(Me("Def_Script_Directory"),String)
            End Get
            Set
                Me("Def_Script_Directory") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Temp_In_Treshold() As Double
            Get
                Return CType(Me("Def_Temp_In_Treshold"),Double)
            End Get
            Set
                Me("Def_Temp_In_Treshold") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Temp_Out_Treshold() As Double
            Get
                Return CType(Me("Def_Temp_Out_Treshold"),Double)
            End Get
            Set
                Me("Def_Temp_Out_Treshold") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Temp_In_ActiveRelay1() As String
            Get
                Return CType(Me("Def_Temp_In_ActiveRelay1"),String)
            End Get
            Set
                Me("Def_Temp_In_ActiveRelay1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Temp_Out_ActiveRelay1() As String
            Get
                Return CType(Me("Def_Temp_Out_ActiveRelay1"),String)
            End Get
            Set
                Me("Def_Temp_Out_ActiveRelay1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Temp_Offset_In() As Double
            Get
                Return CType(Me("Def_Temp_Offset_In"),Double)
            End Get
            Set
                Me("Def_Temp_Offset_In") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Temp_Offset_Out() As Double
            Get
                Return CType(Me("Def_Temp_Offset_Out"),Double)
            End Get
            Set
                Me("Def_Temp_Offset_Out") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Temp_Offset_Humidity() As String
            Get
                Return CType(Me("Def_Temp_Offset_Humidity"),String)
            End Get
            Set
                Me("Def_Temp_Offset_Humidity") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Thermometers_RelayName_1() As String
            Get
                Return CType(Me("Def_Thermometers_RelayName_1"),String)
            End Get
            Set
                Me("Def_Thermometers_RelayName_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Def_Shutter_1_Counter_MaxValue() As Long
            Get
                Return CType(Me("Def_Shutter_1_Counter_MaxValue"),Long)
            End Get
            Set
                Me("Def_Shutter_1_Counter_MaxValue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Def_Shutter_2_Counter_MaxValue() As Long
            Get
                Return CType(Me("Def_Shutter_2_Counter_MaxValue"),Long)
            End Get
            Set
                Me("Def_Shutter_2_Counter_MaxValue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_Shutter_1_Have_Encoder() As Boolean
            Get
                Return CType(Me("Def_Shutter_1_Have_Encoder"),Boolean)
            End Get
            Set
                Me("Def_Shutter_1_Have_Encoder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Def_Shutter_2_Have_Encoder() As Boolean
            Get
                Return CType(Me("Def_Shutter_2_Have_Encoder"),Boolean)
            End Get
            Set
                Me("Def_Shutter_2_Have_Encoder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("99")>  _
        Public Property Def_Shutter_1_MaxOpening_Degree() As Double
            Get
                Return CType(Me("Def_Shutter_1_MaxOpening_Degree"),Double)
            End Get
            Set
                Me("Def_Shutter_1_MaxOpening_Degree") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("99")>  _
        Public Property Def_Shutter_2_MaxOpening_Degree() As Double
            Get
                Return CType(Me("Def_Shutter_2_MaxOpening_Degree"),Double)
            End Get
            Set
                Me("Def_Shutter_2_MaxOpening_Degree") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Shutter_1_Counter() As Long
            Get
                Return CType(Me("Def_Shutter_1_Counter"),Long)
            End Get
            Set
                Me("Def_Shutter_1_Counter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Shutter_2_Counter() As Long
            Get
                Return CType(Me("Def_Shutter_2_Counter"),Long)
            End Get
            Set
                Me("Def_Shutter_2_Counter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Def_SideOfPier_Use() As Boolean
            Get
                Return CType(Me("Def_SideOfPier_Use"),Boolean)
            End Get
            Set
                Me("Def_SideOfPier_Use") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_SideOfPier_Calculate() As Boolean
            Get
                Return CType(Me("Def_SideOfPier_Calculate"),Boolean)
            End Get
            Set
                Me("Def_SideOfPier_Calculate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Def_Check_ForUpdates() As Boolean
            Get
                Return CType(Me("Def_Check_ForUpdates"),Boolean)
            End Get
            Set
                Me("Def_Check_ForUpdates") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_CloseShutter_Automatically_TimeInHours() As Double
            Get
                Return CType(Me("Def_CloseShutter_Automatically_TimeInHours"),Double)
            End Get
            Set
                Me("Def_CloseShutter_Automatically_TimeInHours") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_CloseShutter_Automatically_On_Lost_Internet_Connection() As Boolean
            Get
                Return CType(Me("Def_CloseShutter_Automatically_On_Lost_Internet_Connection"),Boolean)
            End Get
            Set
                Me("Def_CloseShutter_Automatically_On_Lost_Internet_Connection") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.google.com")>  _
        Public Property Def_CloseShutter_Automatically_On_Lost_Internet_Connection_Site_ToCheck() As String
            Get
                Return CType(Me("Def_CloseShutter_Automatically_On_Lost_Internet_Connection_Site_ToCheck"),String)
            End Get
            Set
                Me("Def_CloseShutter_Automatically_On_Lost_Internet_Connection_Site_ToCheck") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_SideOfPier_Invers() As Boolean
            Get
                Return CType(Me("Def_SideOfPier_Invers"),Boolean)
            End Get
            Set
                Me("Def_SideOfPier_Invers") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Temp_In_ActiveRelay2() As String
            Get
                Return CType(Me("Def_Temp_In_ActiveRelay2"),String)
            End Get
            Set
                Me("Def_Temp_In_ActiveRelay2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Temp_Out_ActiveRelay2() As String
            Get
                Return CType(Me("Def_Temp_Out_ActiveRelay2"),String)
            End Get
            Set
                Me("Def_Temp_Out_ActiveRelay2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Temp_Weather_In_ActiveRelay1() As String
            Get
                Return CType(Me("Def_Temp_Weather_In_ActiveRelay1"),String)
            End Get
            Set
                Me("Def_Temp_Weather_In_ActiveRelay1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Temp_Weather_Out_ActiveRelay1() As String
            Get
                Return CType(Me("Def_Temp_Weather_Out_ActiveRelay1"),String)
            End Get
            Set
                Me("Def_Temp_Weather_Out_ActiveRelay1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Temp_CloudSensor_ActiveRelay1() As String
            Get
                Return CType(Me("Def_Temp_CloudSensor_ActiveRelay1"),String)
            End Get
            Set
                Me("Def_Temp_CloudSensor_ActiveRelay1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Temp_Weather_In_ActiveRelay2() As String
            Get
                Return CType(Me("Def_Temp_Weather_In_ActiveRelay2"),String)
            End Get
            Set
                Me("Def_Temp_Weather_In_ActiveRelay2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Temp_Weather_Out_ActiveRelay2() As String
            Get
                Return CType(Me("Def_Temp_Weather_Out_ActiveRelay2"),String)
            End Get
            Set
                Me("Def_Temp_Weather_Out_ActiveRelay2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Temp_CloudSensor_ActiveRelay2() As String
            Get
                Return CType(Me("Def_Temp_CloudSensor_ActiveRelay2"),String)
            End Get
            Set
                Me("Def_Temp_CloudSensor_ActiveRelay2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Temp_Weather_In_Treshold() As Double
            Get
                Return CType(Me("Def_Temp_Weather_In_Treshold"),Double)
            End Get
            Set
                Me("Def_Temp_Weather_In_Treshold") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Temp_Weather_Out_Treshold() As Double
            Get
                Return CType(Me("Def_Temp_Weather_Out_Treshold"),Double)
            End Get
            Set
                Me("Def_Temp_Weather_Out_Treshold") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Temp_CloudSensor_Treshold() As Double
            Get
                Return CType(Me("Def_Temp_CloudSensor_Treshold"),Double)
            End Get
            Set
                Me("Def_Temp_CloudSensor_Treshold") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lower")>  _
        Public Property Def_Temp_In_Active_If_Biger_Lower() As String
            Get
                Return CType(Me("Def_Temp_In_Active_If_Biger_Lower"),String)
            End Get
            Set
                Me("Def_Temp_In_Active_If_Biger_Lower") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lower")>  _
        Public Property Def_Temp_Out_Active_If_Biger_Lower() As String
            Get
                Return CType(Me("Def_Temp_Out_Active_If_Biger_Lower"),String)
            End Get
            Set
                Me("Def_Temp_Out_Active_If_Biger_Lower") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lower")>  _
        Public Property Def_Temp_Weather_In_Active_If_Biger_Lower() As String
            Get
                Return CType(Me("Def_Temp_Weather_In_Active_If_Biger_Lower"),String)
            End Get
            Set
                Me("Def_Temp_Weather_In_Active_If_Biger_Lower") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lower")>  _
        Public Property Def_Temp_Weather_Out_Active_If_Biger_Lower() As String
            Get
                Return CType(Me("Def_Temp_Weather_Out_Active_If_Biger_Lower"),String)
            End Get
            Set
                Me("Def_Temp_Weather_Out_Active_If_Biger_Lower") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lower")>  _
        Public Property Def_Temp_CloudSensor_Active_If_Biger_Lower() As String
            Get
                Return CType(Me("Def_Temp_CloudSensor_Active_If_Biger_Lower"),String)
            End Get
            Set
                Me("Def_Temp_CloudSensor_Active_If_Biger_Lower") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Temp_Offset_Weather_In() As Double
            Get
                Return CType(Me("Def_Temp_Offset_Weather_In"),Double)
            End Get
            Set
                Me("Def_Temp_Offset_Weather_In") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Temp_Offset_Weather_Out() As Double
            Get
                Return CType(Me("Def_Temp_Offset_Weather_Out"),Double)
            End Get
            Set
                Me("Def_Temp_Offset_Weather_Out") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Temp_Offset_CloudSensor() As Double
            Get
                Return CType(Me("Def_Temp_Offset_CloudSensor"),Double)
            End Get
            Set
                Me("Def_Temp_Offset_CloudSensor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lower")>  _
        Public Property Def_Temp_Hum_Active_If_Biger_Lower() As String
            Get
                Return CType(Me("Def_Temp_Hum_Active_If_Biger_Lower"),String)
            End Get
            Set
                Me("Def_Temp_Hum_Active_If_Biger_Lower") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Def_Temp_Hum_Treshold() As Double
            Get
                Return CType(Me("Def_Temp_Hum_Treshold"),Double)
            End Get
            Set
                Me("Def_Temp_Hum_Treshold") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Temp_Hum_ActiveRelay1() As String
            Get
                Return CType(Me("Def_Temp_Hum_ActiveRelay1"),String)
            End Get
            Set
                Me("Def_Temp_Hum_ActiveRelay1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Temp_Hum_ActiveRelay2() As String
            Get
                Return CType(Me("Def_Temp_Hum_ActiveRelay2"),String)
            End Get
            Set
                Me("Def_Temp_Hum_ActiveRelay2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Def_Weather_SQM_Status_FileName() As String
            Get
                Return CType(Me("Def_Weather_SQM_Status_FileName"),String)
            End Get
            Set
                Me("Def_Weather_SQM_Status_FileName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property Def_Thermometers_RelayName_2() As String
            Get
                Return CType(Me("Def_Thermometers_RelayName_2"),String)
            End Get
            Set
                Me("Def_Thermometers_RelayName_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Card Temp. In")>  _
        Public Property Def_Thermometers_Name_1() As String
            Get
                Return CType(Me("Def_Thermometers_Name_1"),String)
            End Get
            Set
                Me("Def_Thermometers_Name_1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Card Temp. Out")>  _
        Public Property Def_Thermometers_Name_2() As String
            Get
                Return CType(Me("Def_Thermometers_Name_2"),String)
            End Get
            Set
                Me("Def_Thermometers_Name_2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e.g. info@observatory.example")>  _
        Public Property Def_Reg_Email() As String
            Get
                Return CType(Me("Def_Reg_Email"),String)
            End Get
            Set
                Me("Def_Reg_Email") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e.g. John Smith")>  _
        Public Property Def_Reg_FullName() As String
            Get
                Return CType(Me("Def_Reg_FullName"),String)
            End Get
            Set
                Me("Def_Reg_FullName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e.g. +1 555 010 0100")>  _
        Public Property Def_Reg_Telephone() As String
            Get
                Return CType(Me("Def_Reg_Telephone"),String)
            End Get
            Set
                Me("Def_Reg_Telephone") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e.g. JohnSmith")>  _
        Public Property Def_Reg_SkyPeId() As String
            Get
                Return CType(Me("Def_Reg_SkyPeId"),String)
            End Get
            Set
                Me("Def_Reg_SkyPeId") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e.g.  My Postal Address")>  _
        Public Property Def_Reg_Address() As String
            Get
                Return CType(Me("Def_Reg_Address"),String)
            End Get
            Set
                Me("Def_Reg_Address") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e.g. GoogleMapLink")>  _
        Public Property Def_Reg_GoggleMapLink() As String
            Get
                Return CType(Me("Def_Reg_GoggleMapLink"),String)
            End Get
            Set
                Me("Def_Reg_GoggleMapLink") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_Reg_RegisterDone() As Boolean
            Get
                Return CType(Me("Def_Reg_RegisterDone"),Boolean)
            End Get
            Set
                Me("Def_Reg_RegisterDone") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e.g. Poland")>  _
        Public Property Def_Reg_Country() As String
            Get
                Return CType(Me("Def_Reg_Country"),String)
            End Get
            Set
                Me("Def_Reg_Country") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e.g. 3M")>  _
        Public Property Def_Reg_DomeType() As String
            Get
                Return CType(Me("Def_Reg_DomeType"),String)
            End Get
            Set
                Me("Def_Reg_DomeType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e.g. Simulator")>  _
        Public Property Def_Reg_CardType() As String
            Get
                Return CType(Me("Def_Reg_CardType"),String)
            End Get
            Set
                Me("Def_Reg_CardType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e.g. ParamountMe")>  _
        Public Property Def_Reg_MountType() As String
            Get
                Return CType(Me("Def_Reg_MountType"),String)
            End Get
            Set
                Me("Def_Reg_MountType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e.g. Astrograph ASA 12''")>  _
        Public Property Def_Reg_Telescope() As String
            Get
                Return CType(Me("Def_Reg_Telescope"),String)
            End Get
            Set
                Me("Def_Reg_Telescope") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("e.g. TheSky6")>  _
        Public Property Def_Reg_SkyAtlas() As String
            Get
                Return CType(Me("Def_Reg_SkyAtlas"),String)
            End Get
            Set
                Me("Def_Reg_SkyAtlas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Def_SideOfPier_From_Diagram() As Boolean
            Get
                Return CType(Me("Def_SideOfPier_From_Diagram"),Boolean)
            End Get
            Set
                Me("Def_SideOfPier_From_Diagram") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("E")>  _
        Public Property Def_SideOfPier_Diagram_Part_A() As String
            Get
                Return CType(Me("Def_SideOfPier_Diagram_Part_A"),String)
            End Get
            Set
                Me("Def_SideOfPier_Diagram_Part_A") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("W")>  _
        Public Property Def_SideOfPier_Diagram_Part_B() As String
            Get
                Return CType(Me("Def_SideOfPier_Diagram_Part_B"),String)
            End Get
            Set
                Me("Def_SideOfPier_Diagram_Part_B") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("E")>  _
        Public Property Def_SideOfPier_Diagram_Part_C() As String
            Get
                Return CType(Me("Def_SideOfPier_Diagram_Part_C"),String)
            End Get
            Set
                Me("Def_SideOfPier_Diagram_Part_C") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("W")>  _
        Public Property Def_SideOfPier_Diagram_Part_D() As String
            Get
                Return CType(Me("Def_SideOfPier_Diagram_Part_D"),String)
            End Get
            Set
                Me("Def_SideOfPier_Diagram_Part_D") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\MiveVia\MiveVia_Config.ini")>  _
        Public Property Def_Load_Save_Config_ToFile() As String
            Get
                Return CType(Me("Def_Load_Save_Config_ToFile"),String)
            End Get
            Set
                Me("Def_Load_Save_Config_ToFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("c:\MiveVia\CurrentTelescopeStatus.txt")>  _
        Public Property Def_TelescopeStatusFileName() As String
            Get
                Return CType(Me("Def_TelescopeStatusFileName"),String)
            End Get
            Set
                Me("Def_TelescopeStatusFileName") = value
            End Set
        End Property
    End Class
End Namespace
