Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property PosTop() As Integer
            Get
                Return CType(Me("PosTop"),Integer)
            End Get
            Set
                Me("PosTop") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("600")>  _
        Public Property PosLeft() As Integer
            Get
                Return CType(Me("PosLeft"),Integer)
            End Get
            Set
                Me("PosLeft") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("283")>  _
        Public Property SizeWidth() As Integer
            Get
                Return CType(Me("SizeWidth"),Integer)
            End Get
            Set
                Me("SizeWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("432")>  _
        Public Property SizeHeight() As Integer
            Get
                Return CType(Me("SizeHeight"),Integer)
            End Get
            Set
                Me("SizeHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TimedSlew() As Boolean
            Get
                Return CType(Me("TimedSlew"),Boolean)
            End Get
            Set
                Me("TimedSlew") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TimedFocus() As Boolean
            Get
                Return CType(Me("TimedFocus"),Boolean)
            End Get
            Set
                Me("TimedFocus") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property SearchMs() As Integer
            Get
                Return CType(Me("SearchMs"),Integer)
            End Get
            Set
                Me("SearchMs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property SlewMs() As Integer
            Get
                Return CType(Me("SlewMs"),Integer)
            End Get
            Set
                Me("SlewMs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property FocusMs() As Integer
            Get
                Return CType(Me("FocusMs"),Integer)
            End Get
            Set
                Me("FocusMs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PosLeftRD() As Integer
            Get
                Return CType(Me("PosLeftRD"),Integer)
            End Get
            Set
                Me("PosLeftRD") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PosTopS() As Integer
            Get
                Return CType(Me("PosTopS"),Integer)
            End Get
            Set
                Me("PosTopS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PosLeftS() As Integer
            Get
                Return CType(Me("PosLeftS"),Integer)
            End Get
            Set
                Me("PosLeftS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TopAlways() As Boolean
            Get
                Return CType(Me("TopAlways"),Boolean)
            End Get
            Set
                Me("TopAlways") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PosTopReCal() As Integer
            Get
                Return CType(Me("PosTopReCal"),Integer)
            End Get
            Set
                Me("PosTopReCal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PoslLeftReCal() As Integer
            Get
                Return CType(Me("PoslLeftReCal"),Integer)
            End Get
            Set
                Me("PoslLeftReCal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200, 200")>  _
        Public Property MiniSlewPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("MiniSlewPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("MiniSlewPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("PaleTurquoise")>  _
        Public Property MiniActivateColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("MiniActivateColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("MiniActivateColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500, 500")>  _
        Public Property ShowComPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("ShowComPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("ShowComPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192, 255, 192")>  _
        Public Property RateColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("RateColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("RateColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NSbuttons() As Short
            Get
                Return CType(Me("NSbuttons"),Short)
            End Get
            Set
                Me("NSbuttons") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property EWbuttons() As Short
            Get
                Return CType(Me("EWbuttons"),Short)
            End Get
            Set
                Me("EWbuttons") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("COM1     Communications Port")>  _
        Public Property ComPort() As String
            Get
                Return CType(Me("ComPort"),String)
            End Get
            Set
                Me("ComPort") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property NeedUpgrade() As Boolean
            Get
                Return CType(Me("NeedUpgrade"),Boolean)
            End Get
            Set
                Me("NeedUpgrade") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property SearchDelay() As Integer
            Get
                Return CType(Me("SearchDelay"),Integer)
            End Get
            Set
                Me("SearchDelay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300, 300")>  _
        Public Property AzElPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("AzElPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("AzElPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("400, 400")>  _
        Public Property DomePos() As Global.System.Drawing.Point
            Get
                Return CType(Me("DomePos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("DomePos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DomeNet() As Integer
            Get
                Return CType(Me("DomeNet"),Integer)
            End Get
            Set
                Me("DomeNet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DomeIP() As String
            Get
                Return CType(Me("DomeIP"),String)
            End Get
            Set
                Me("DomeIP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("400, 450")>  _
        Public Property DomeHelpPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("DomeHelpPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("DomeHelpPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DomeLocateNet() As String
            Get
                Return CType(Me("DomeLocateNet"),String)
            End Get
            Set
                Me("DomeLocateNet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DomeSetIP() As String
            Get
                Return CType(Me("DomeSetIP"),String)
            End Get
            Set
                Me("DomeSetIP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("530")>  _
        Public Property WebWidth() As Integer
            Get
                Return CType(Me("WebWidth"),Integer)
            End Get
            Set
                Me("WebWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("600")>  _
        Public Property WebHeight() As Integer
            Get
                Return CType(Me("WebHeight"),Integer)
            End Get
            Set
                Me("WebHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200, 100")>  _
        Public Property WebPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("WebPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("WebPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property MsgTextPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("MsgTextPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("MsgTextPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("PaleTurquoise")>  _
        Public Property ActiveColorDefault() As Global.System.Drawing.Color
            Get
                Return CType(Me("ActiveColorDefault"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ActiveColorDefault") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("400, 200")>  _
        Public Property DiagsPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("DiagsPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("DiagsPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200, 200")>  _
        Public Property LogPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("LogPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LogPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property DiagRun() As Integer
            Get
                Return CType(Me("DiagRun"),Integer)
            End Get
            Set
                Me("DiagRun") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DiagDelay() As Integer
            Get
                Return CType(Me("DiagDelay"),Integer)
            End Get
            Set
                Me("DiagDelay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property VarSlew() As Integer
            Get
                Return CType(Me("VarSlew"),Integer)
            End Get
            Set
                Me("VarSlew") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("32")>  _
        Public Property VarCenter() As Integer
            Get
                Return CType(Me("VarCenter"),Integer)
            End Get
            Set
                Me("VarCenter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DomeLogWidth() As Integer
            Get
                Return CType(Me("DomeLogWidth"),Integer)
            End Get
            Set
                Me("DomeLogWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DomeLogHeight() As Integer
            Get
                Return CType(Me("DomeLogHeight"),Integer)
            End Get
            Set
                Me("DomeLogHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200, 200")>  _
        Public Property DomeLogPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("DomeLogPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("DomeLogPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property InternalWebBrowser() As Boolean
            Get
                Return CType(Me("InternalWebBrowser"),Boolean)
            End Get
            Set
                Me("InternalWebBrowser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LogWidth() As Integer
            Get
                Return CType(Me("LogWidth"),Integer)
            End Get
            Set
                Me("LogWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LogHeight() As Integer
            Get
                Return CType(Me("LogHeight"),Integer)
            End Get
            Set
                Me("LogHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200, 200")>  _
        Public Property MonitorPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("MonitorPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("MonitorPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("400, 400")>  _
        Public Property BiasPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("BiasPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("BiasPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DomeSettings() As Integer
            Get
                Return CType(Me("DomeSettings"),Integer)
            End Get
            Set
                Me("DomeSettings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250, 250")>  _
        Public Property RaDecPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("RaDecPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("RaDecPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property TrackInterval() As Integer
            Get
                Return CType(Me("TrackInterval"),Integer)
            End Get
            Set
                Me("TrackInterval") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ErrorMsgBox() As Boolean
            Get
                Return CType(Me("ErrorMsgBox"),Boolean)
            End Get
            Set
                Me("ErrorMsgBox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DomesFile() As String
            Get
                Return CType(Me("DomesFile"),String)
            End Get
            Set
                Me("DomesFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("COM1     Communications Port")>  _
        Public Property ComPortAGF() As String
            Get
                Return CType(Me("ComPortAGF"),String)
            End Get
            Set
                Me("ComPortAGF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DomeTab() As Integer
            Get
                Return CType(Me("DomeTab"),Integer)
            End Get
            Set
                Me("DomeTab") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6.43")>  _
        Public Property DomeDegSecAGF() As String
            Get
                Return CType(Me("DomeDegSecAGF"),String)
            End Get
            Set
                Me("DomeDegSecAGF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property DomeMoveDegAGF() As Integer
            Get
                Return CType(Me("DomeMoveDegAGF"),Integer)
            End Get
            Set
                Me("DomeMoveDegAGF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Delay1stCmd() As Boolean
            Get
                Return CType(Me("Delay1stCmd"),Boolean)
            End Get
            Set
                Me("Delay1stCmd") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StartAutoDomeTrack() As Boolean
            Get
                Return CType(Me("StartAutoDomeTrack"),Boolean)
            End Get
            Set
                Me("StartAutoDomeTrack") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property ReadTimeout() As Integer
            Get
                Return CType(Me("ReadTimeout"),Integer)
            End Get
            Set
                Me("ReadTimeout") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property AGFReadTimeout() As Integer
            Get
                Return CType(Me("AGFReadTimeout"),Integer)
            End Get
            Set
                Me("AGFReadTimeout") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("COM1")>  _
        Public Property ComPortAGFdsr() As String
            Get
                Return CType(Me("ComPortAGFdsr"),String)
            End Get
            Set
                Me("ComPortAGFdsr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TrackingDSR() As Boolean
            Get
                Return CType(Me("TrackingDSR"),Boolean)
            End Get
            Set
                Me("TrackingDSR") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DebugLogging() As Boolean
            Get
                Return CType(Me("DebugLogging"),Boolean)
            End Get
            Set
                Me("DebugLogging") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DurTimerParkDome() As Boolean
            Get
                Return CType(Me("DurTimerParkDome"),Boolean)
            End Get
            Set
                Me("DurTimerParkDome") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300, 300")>  _
        Public Property TimeDatePos() As Global.System.Drawing.Point
            Get
                Return CType(Me("TimeDatePos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("TimeDatePos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DomeLogNoDups() As Boolean
            Get
                Return CType(Me("DomeLogNoDups"),Boolean)
            End Get
            Set
                Me("DomeLogNoDups") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property SpeakRate() As Integer
            Get
                Return CType(Me("SpeakRate"),Integer)
            End Get
            Set
                Me("SpeakRate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0100")>  _
        Public Property StopTrackingDur() As String
            Get
                Return CType(Me("StopTrackingDur"),String)
            End Get
            Set
                Me("StopTrackingDur") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property StopTrackingDeg() As Integer
            Get
                Return CType(Me("StopTrackingDeg"),Integer)
            End Get
            Set
                Me("StopTrackingDeg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveDomeLogExit() As Boolean
            Get
                Return CType(Me("SaveDomeLogExit"),Boolean)
            End Get
            Set
                Me("SaveDomeLogExit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveCommandLogExit() As Boolean
            Get
                Return CType(Me("SaveCommandLogExit"),Boolean)
            End Get
            Set
                Me("SaveCommandLogExit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowStatusOnStartup() As Boolean
            Get
                Return CType(Me("ShowStatusOnStartup"),Boolean)
            End Get
            Set
                Me("ShowStatusOnStartup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MonitorWidth() As Integer
            Get
                Return CType(Me("MonitorWidth"),Integer)
            End Get
            Set
                Me("MonitorWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MonitorHeight() As Integer
            Get
                Return CType(Me("MonitorHeight"),Integer)
            End Get
            Set
                Me("MonitorHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300, 300")>  _
        Public Property SaveRestorePos() As Global.System.Drawing.Point
            Get
                Return CType(Me("SaveRestorePos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("SaveRestorePos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SaveRestoreWidth() As Integer
            Get
                Return CType(Me("SaveRestoreWidth"),Integer)
            End Get
            Set
                Me("SaveRestoreWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SaveRestoreHeight() As Integer
            Get
                Return CType(Me("SaveRestoreHeight"),Integer)
            End Get
            Set
                Me("SaveRestoreHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SaveRestoreFile() As String
            Get
                Return CType(Me("SaveRestoreFile"),String)
            End Get
            Set
                Me("SaveRestoreFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("350, 300")>  _
        Public Property TrackingRatePos() As Global.System.Drawing.Point
            Get
                Return CType(Me("TrackingRatePos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("TrackingRatePos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("+000.00000")>  _
        Public Property RArate() As String
            Get
                Return CType(Me("RArate"),String)
            End Get
            Set
                Me("RArate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("+000.00000")>  _
        Public Property DECrate() As String
            Get
                Return CType(Me("DECrate"),String)
            End Get
            Set
                Me("DECrate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00001000")>  _
        Public Property TrackingRAinc() As String
            Get
                Return CType(Me("TrackingRAinc"),String)
            End Get
            Set
                Me("TrackingRAinc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00001000")>  _
        Public Property TrackingDECinc() As String
            Get
                Return CType(Me("TrackingDECinc"),String)
            End Get
            Set
                Me("TrackingDECinc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TrackingRateFile() As String
            Get
                Return CType(Me("TrackingRateFile"),String)
            End Get
            Set
                Me("TrackingRateFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Park4_AL() As String
            Get
                Return CType(Me("Park4_AL"),String)
            End Get
            Set
                Me("Park4_AL") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Park4_AZ() As String
            Get
                Return CType(Me("Park4_AZ"),String)
            End Get
            Set
                Me("Park4_AZ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property Parkdome() As Integer
            Get
                Return CType(Me("Parkdome"),Integer)
            End Get
            Set
                Me("Parkdome") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DurTimerParkPos() As Integer
            Get
                Return CType(Me("DurTimerParkPos"),Integer)
            End Get
            Set
                Me("DurTimerParkPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100, 300")>  _
        Public Property SearchPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("SearchPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("SearchPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StopDomeTrackingOnTimeout() As Boolean
            Get
                Return CType(Me("StopDomeTrackingOnTimeout"),Boolean)
            End Get
            Set
                Me("StopDomeTrackingOnTimeout") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("COM2")>  _
        Public Property ComPort2() As String
            Get
                Return CType(Me("ComPort2"),String)
            End Get
            Set
                Me("ComPort2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ComPort2AdjRaDecJD() As Boolean
            Get
                Return CType(Me("ComPort2AdjRaDecJD"),Boolean)
            End Get
            Set
                Me("ComPort2AdjRaDecJD") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200, 300")>  _
        Public Property FocusPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("FocusPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("FocusPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StopMer() As Boolean
            Get
                Return CType(Me("StopMer"),Boolean)
            End Get
            Set
                Me("StopMer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StopDur() As Boolean
            Get
                Return CType(Me("StopDur"),Boolean)
            End Get
            Set
                Me("StopDur") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LastDomePos() As Integer
            Get
                Return CType(Me("LastDomePos"),Integer)
            End Get
            Set
                Me("LastDomePos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastRaPos() As String
            Get
                Return CType(Me("LastRaPos"),String)
            End Get
            Set
                Me("LastRaPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastDecPos() As String
            Get
                Return CType(Me("LastDecPos"),String)
            End Get
            Set
                Me("LastDecPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StopOnConnect() As Boolean
            Get
                Return CType(Me("StopOnConnect"),Boolean)
            End Get
            Set
                Me("StopOnConnect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.0.35")>  _
        Public Property AGFipAddress() As String
            Get
                Return CType(Me("AGFipAddress"),String)
            End Get
            Set
                Me("AGFipAddress") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.0.30")>  _
        Public Property APipAddress() As String
            Get
                Return CType(Me("APipAddress"),String)
            End Get
            Set
                Me("APipAddress") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StartOnConnect() As Boolean
            Get
                Return CType(Me("StartOnConnect"),Boolean)
            End Get
            Set
                Me("StartOnConnect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7777")>  _
        Public Property APipPort() As Integer
            Get
                Return CType(Me("APipPort"),Integer)
            End Get
            Set
                Me("APipPort") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property APipPurgeTimeout() As Integer
            Get
                Return CType(Me("APipPurgeTimeout"),Integer)
            End Get
            Set
                Me("APipPurgeTimeout") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property StopOnPark() As Boolean
            Get
                Return CType(Me("StopOnPark"),Boolean)
            End Get
            Set
                Me("StopOnPark") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StopOnAltAzSlew() As Boolean
            Get
                Return CType(Me("StopOnAltAzSlew"),Boolean)
            End Get
            Set
                Me("StopOnAltAzSlew") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DebugLoggingMain() As Boolean
            Get
                Return CType(Me("DebugLoggingMain"),Boolean)
            End Get
            Set
                Me("DebugLoggingMain") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DomeLastPos() As Integer
            Get
                Return CType(Me("DomeLastPos"),Integer)
            End Get
            Set
                Me("DomeLastPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("220, 320")>  _
        Public Property FocusMoonLitePos() As Global.System.Drawing.Point
            Get
                Return CType(Me("FocusMoonLitePos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("FocusMoonLitePos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("350, 200")>  _
        Public Property FocusAgfPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("FocusAgfPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("FocusAgfPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("COM1")>  _
        Public Property ComPortFocusAGF() As String
            Get
                Return CType(Me("ComPortFocusAGF"),String)
            End Get
            Set
                Me("ComPortFocusAGF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("COM1")>  _
        Public Property ComPortFocusML() As String
            Get
                Return CType(Me("ComPortFocusML"),String)
            End Get
            Set
                Me("ComPortFocusML") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FocusAgfTimed() As Boolean
            Get
                Return CType(Me("FocusAgfTimed"),Boolean)
            End Get
            Set
                Me("FocusAgfTimed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property FocusAgfTimems() As Integer
            Get
                Return CType(Me("FocusAgfTimems"),Integer)
            End Get
            Set
                Me("FocusAgfTimems") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property FocusMlInc1() As Integer
            Get
                Return CType(Me("FocusMlInc1"),Integer)
            End Get
            Set
                Me("FocusMlInc1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property FocusMlInc2() As Integer
            Get
                Return CType(Me("FocusMlInc2"),Integer)
            End Get
            Set
                Me("FocusMlInc2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FocusMlShowCmds() As Boolean
            Get
                Return CType(Me("FocusMlShowCmds"),Boolean)
            End Get
            Set
                Me("FocusMlShowCmds") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FocusMlSpeed1() As Integer
            Get
                Return CType(Me("FocusMlSpeed1"),Integer)
            End Get
            Set
                Me("FocusMlSpeed1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FocusMlSpeed2() As Integer
            Get
                Return CType(Me("FocusMlSpeed2"),Integer)
            End Get
            Set
                Me("FocusMlSpeed2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("247")>  _
        Public Property FocusMlLedBacklight() As Integer
            Get
                Return CType(Me("FocusMlLedBacklight"),Integer)
            End Get
            Set
                Me("FocusMlLedBacklight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FocusMlMotor() As Integer
            Get
                Return CType(Me("FocusMlMotor"),Integer)
            End Get
            Set
                Me("FocusMlMotor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FocusAgfMotor() As Integer
            Get
                Return CType(Me("FocusAgfMotor"),Integer)
            End Get
            Set
                Me("FocusAgfMotor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FocusAgfTimed2() As Boolean
            Get
                Return CType(Me("FocusAgfTimed2"),Boolean)
            End Get
            Set
                Me("FocusAgfTimed2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property FocusAgfTimems2() As String
            Get
                Return CType(Me("FocusAgfTimems2"),String)
            End Get
            Set
                Me("FocusAgfTimems2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FocusAgfWidth() As Integer
            Get
                Return CType(Me("FocusAgfWidth"),Integer)
            End Get
            Set
                Me("FocusAgfWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FocusAgfHeight() As Integer
            Get
                Return CType(Me("FocusAgfHeight"),Integer)
            End Get
            Set
                Me("FocusAgfHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FocusMlWidth() As Integer
            Get
                Return CType(Me("FocusMlWidth"),Integer)
            End Get
            Set
                Me("FocusMlWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FocusMlHeight() As Integer
            Get
                Return CType(Me("FocusMlHeight"),Integer)
            End Get
            Set
                Me("FocusMlHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FocusAgfRev1() As Boolean
            Get
                Return CType(Me("FocusAgfRev1"),Boolean)
            End Get
            Set
                Me("FocusAgfRev1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FocusAgfRev2() As Boolean
            Get
                Return CType(Me("FocusAgfRev2"),Boolean)
            End Get
            Set
                Me("FocusAgfRev2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FocusAgfShowCmds() As Boolean
            Get
                Return CType(Me("FocusAgfShowCmds"),Boolean)
            End Get
            Set
                Me("FocusAgfShowCmds") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DomeHeight() As Integer
            Get
                Return CType(Me("DomeHeight"),Integer)
            End Get
            Set
                Me("DomeHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DomeWidth() As Integer
            Get
                Return CType(Me("DomeWidth"),Integer)
            End Get
            Set
                Me("DomeWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200, 200")>  _
        Public Property MeridianPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("MeridianPos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("MeridianPos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00:00:00.0#")>  _
        Public Property MeridianOffset() As String
            Get
                Return CType(Me("MeridianOffset"),String)
            End Get
            Set
                Me("MeridianOffset") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DriverId() As String
            Get
                Return CType(Me("DriverId"),String)
            End Get
            Set
                Me("DriverId") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MeridianSwitchCP3() As Boolean
            Get
                Return CType(Me("MeridianSwitchCP3"),Boolean)
            End Get
            Set
                Me("MeridianSwitchCP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SetMeridianOffsetOnConnect() As Boolean
            Get
                Return CType(Me("SetMeridianOffsetOnConnect"),Boolean)
            End Get
            Set
                Me("SetMeridianOffsetOnConnect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AGFencoder() As Boolean
            Get
                Return CType(Me("AGFencoder"),Boolean)
            End Get
            Set
                Me("AGFencoder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("COM2")>  _
        Public Property ComPortAGFdebug() As String
            Get
                Return CType(Me("ComPortAGFdebug"),String)
            End Get
            Set
                Me("ComPortAGFdebug") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("+0000.00000")>  _
        Public Property RAdrift() As String
            Get
                Return CType(Me("RAdrift"),String)
            End Get
            Set
                Me("RAdrift") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("+0000.00000")>  _
        Public Property DECdrift() As String
            Get
                Return CType(Me("DECdrift"),String)
            End Get
            Set
                Me("DECdrift") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200, 300")>  _
        Public Property ControlPpos() As Global.System.Drawing.Point
            Get
                Return CType(Me("ControlPpos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("ControlPpos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TimedBeep() As Boolean
            Get
                Return CType(Me("TimedBeep"),Boolean)
            End Get
            Set
                Me("TimedBeep") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ControlPtab() As Integer
            Get
                Return CType(Me("ControlPtab"),Integer)
            End Get
            Set
                Me("ControlPtab") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192.168.0.30")>  _
        Public Property XportIP() As String
            Get
                Return CType(Me("XportIP"),String)
            End Get
            Set
                Me("XportIP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30704")>  _
        Public Property XportPort() As String
            Get
                Return CType(Me("XportPort"),String)
            End Get
            Set
                Me("XportPort") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DurTimerPwrOff() As Boolean
            Get
                Return CType(Me("DurTimerPwrOff"),Boolean)
            End Get
            Set
                Me("DurTimerPwrOff") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PwrRelay1() As Boolean
            Get
                Return CType(Me("PwrRelay1"),Boolean)
            End Get
            Set
                Me("PwrRelay1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Telescope")>  _
        Public Property PwrRelay1Name() As String
            Get
                Return CType(Me("PwrRelay1Name"),String)
            End Get
            Set
                Me("PwrRelay1Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PwrRelay2() As Boolean
            Get
                Return CType(Me("PwrRelay2"),Boolean)
            End Get
            Set
                Me("PwrRelay2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Network & USB")>  _
        Public Property PwrRelay2Name() As String
            Get
                Return CType(Me("PwrRelay2Name"),String)
            End Get
            Set
                Me("PwrRelay2Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PwrRelay3() As Boolean
            Get
                Return CType(Me("PwrRelay3"),Boolean)
            End Get
            Set
                Me("PwrRelay3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("PC")>  _
        Public Property PwrRelay3Name() As String
            Get
                Return CType(Me("PwrRelay3Name"),String)
            End Get
            Set
                Me("PwrRelay3Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DurTimerDisconnect() As Boolean
            Get
                Return CType(Me("DurTimerDisconnect"),Boolean)
            End Get
            Set
                Me("DurTimerDisconnect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MerTimerPark() As Boolean
            Get
                Return CType(Me("MerTimerPark"),Boolean)
            End Get
            Set
                Me("MerTimerPark") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DurTimerPark() As Boolean
            Get
                Return CType(Me("DurTimerPark"),Boolean)
            End Get
            Set
                Me("DurTimerPark") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MoonliteDualController() As Boolean
            Get
                Return CType(Me("MoonliteDualController"),Boolean)
            End Get
            Set
                Me("MoonliteDualController") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StopPHD() As Boolean
            Get
                Return CType(Me("StopPHD"),Boolean)
            End Get
            Set
                Me("StopPHD") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("phd2")>  _
        Public Property PHDname() As String
            Get
                Return CType(Me("PHDname"),String)
            End Get
            Set
                Me("PHDname") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("280")>  _
        Public Property MountD() As String
            Get
                Return CType(Me("MountD"),String)
            End Get
            Set
                Me("MountD") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-120")>  _
        Public Property Xla() As String
            Get
                Return CType(Me("Xla"),String)
            End Get
            Set
                Me("Xla") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property Zla() As String
            Get
                Return CType(Me("Zla"),String)
            End Get
            Set
                Me("Zla") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property DomeTestDeg() As Integer
            Get
                Return CType(Me("DomeTestDeg"),Integer)
            End Get
            Set
                Me("DomeTestDeg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property DomeTestWait() As Integer
            Get
                Return CType(Me("DomeTestWait"),Integer)
            End Get
            Set
                Me("DomeTestWait") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property DomeTestLoop() As Integer
            Get
                Return CType(Me("DomeTestLoop"),Integer)
            End Get
            Set
                Me("DomeTestLoop") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("CW")>  _
        Public Property DomeTestDir() As String
            Get
                Return CType(Me("DomeTestDir"),String)
            End Get
            Set
                Me("DomeTestDir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property Delay1stCmdTime() As Integer
            Get
                Return CType(Me("Delay1stCmdTime"),Integer)
            End Get
            Set
                Me("Delay1stCmdTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("+00000000")>  _
        Public Property RAdriftHMS() As String
            Get
                Return CType(Me("RAdriftHMS"),String)
            End Get
            Set
                Me("RAdriftHMS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("+00000000")>  _
        Public Property DECdriftHMS() As String
            Get
                Return CType(Me("DECdriftHMS"),String)
            End Get
            Set
                Me("DECdriftHMS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AdjustdRA() As Boolean
            Get
                Return CType(Me("AdjustdRA"),Boolean)
            End Get
            Set
                Me("AdjustdRA") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Focuser() As Integer
            Get
                Return CType(Me("Focuser"),Integer)
            End Get
            Set
                Me("Focuser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2000")>  _
        Public Property MoveSize() As Integer
            Get
                Return CType(Me("MoveSize"),Integer)
            End Get
            Set
                Me("MoveSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property IncDecSize() As Integer
            Get
                Return CType(Me("IncDecSize"),Integer)
            End Get
            Set
                Me("IncDecSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300, 300")>  _
        Public Property FocusASCOMpos() As Global.System.Drawing.Point
            Get
                Return CType(Me("FocusASCOMpos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("FocusASCOMpos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FocusASCOMid() As String
            Get
                Return CType(Me("FocusASCOMid"),String)
            End Get
            Set
                Me("FocusASCOMid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("310, 300")>  _
        Public Property FocusHelp() As Global.System.Drawing.Point
            Get
                Return CType(Me("FocusHelp"),Global.System.Drawing.Point)
            End Get
            Set
                Me("FocusHelp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("410, 410")>  _
        Public Property KeyHelp() As Global.System.Drawing.Point
            Get
                Return CType(Me("KeyHelp"),Global.System.Drawing.Point)
            End Get
            Set
                Me("KeyHelp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("325, 240")>  _
        Public Property KeyHelpSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("KeyHelpSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("KeyHelpSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DomeDiagToggle() As Boolean
            Get
                Return CType(Me("DomeDiagToggle"),Boolean)
            End Get
            Set
                Me("DomeDiagToggle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AGFbias() As Integer
            Get
                Return CType(Me("AGFbias"),Integer)
            End Get
            Set
                Me("AGFbias") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LogsFolder() As String
            Get
                Return CType(Me("LogsFolder"),String)
            End Get
            Set
                Me("LogsFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AGFemulator() As Boolean
            Get
                Return CType(Me("AGFemulator"),Boolean)
            End Get
            Set
                Me("AGFemulator") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500, 500")>  _
        Public Property GOSpos() As Global.System.Drawing.Point
            Get
                Return CType(Me("GOSpos"),Global.System.Drawing.Point)
            End Get
            Set
                Me("GOSpos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AltTimerPark() As Boolean
            Get
                Return CType(Me("AltTimerPark"),Boolean)
            End Get
            Set
                Me("AltTimerPark") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property StopTrackingAlt() As Integer
            Get
                Return CType(Me("StopTrackingAlt"),Integer)
            End Get
            Set
                Me("StopTrackingAlt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StopTrackingCheckMer() As Boolean
            Get
                Return CType(Me("StopTrackingCheckMer"),Boolean)
            End Get
            Set
                Me("StopTrackingCheckMer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StopTrackingCheckDur() As Boolean
            Get
                Return CType(Me("StopTrackingCheckDur"),Boolean)
            End Get
            Set
                Me("StopTrackingCheckDur") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StopTrackingCheckAlt() As Boolean
            Get
                Return CType(Me("StopTrackingCheckAlt"),Boolean)
            End Get
            Set
                Me("StopTrackingCheckAlt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2000")>  _
        Public Property MoveSize2() As Integer
            Get
                Return CType(Me("MoveSize2"),Integer)
            End Get
            Set
                Me("MoveSize2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property IncDecSize2() As Integer
            Get
                Return CType(Me("IncDecSize2"),Integer)
            End Get
            Set
                Me("IncDecSize2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FocusASCOMid2() As String
            Get
                Return CType(Me("FocusASCOMid2"),String)
            End Get
            Set
                Me("FocusASCOMid2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FocusASCOMmotor() As Integer
            Get
                Return CType(Me("FocusASCOMmotor"),Integer)
            End Get
            Set
                Me("FocusASCOMmotor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FocuserASCOMname() As String
            Get
                Return CType(Me("FocuserASCOMname"),String)
            End Get
            Set
                Me("FocuserASCOMname") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FocuserASCOMname2() As String
            Get
                Return CType(Me("FocuserASCOMname2"),String)
            End Get
            Set
                Me("FocuserASCOMname2") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
End Namespace
