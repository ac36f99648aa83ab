Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator"& _ 
        ", "& _ 
        "9.0.0.0"),  _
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
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property sceneshotCount() As String
            Get
                Return CType(Me("sceneshotCount"),String)
            End Get
            Set
                Me("sceneshotCount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Title:"&Global.Microsoft.VisualBasic.ChrW(9)&"[FILE.NAME] - [FILE.SIZE]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Time:"&Global.Microsoft.VisualBasic.ChrW(9)&"[DURATION]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Res:"&Global.Microsoft.VisualBasic.ChrW(9)&"[WIDTH] x [HEIGHT"& _ 
            "] - [FPS]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Aspect:"&Global.Microsoft.VisualBasic.ChrW(9)&"[ASPECT.RATIO]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Video:"&Global.Microsoft.VisualBasic.ChrW(9)&"[CODEC] - ["& _ 
            "BITRATE]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Audio: "&Global.Microsoft.VisualBasic.ChrW(9)&"[A.CODEC] - [A.BITRATE]@[A.SAMPLE]")>  _
        Public Property detailtext() As String
            Get
                Return CType(Me("detailtext"),String)
            End Get
            Set
                Me("detailtext") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property columns() As Integer
            Get
                Return CType(Me("columns"),Integer)
            End Get
            Set
                Me("columns") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property quality() As Integer
            Get
                Return CType(Me("quality"),Integer)
            End Get
            Set
                Me("quality") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property progressive() As Boolean
            Get
                Return CType(Me("progressive"),Boolean)
            End Get
            Set
                Me("progressive") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("296")>  _
        Public Property tile_width() As Integer
            Get
                Return CType(Me("tile_width"),Integer)
            End Get
            Set
                Me("tile_width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("222")>  _
        Public Property tile_height() As Integer
            Get
                Return CType(Me("tile_height"),Integer)
            End Get
            Set
                Me("tile_height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property gap_height() As Integer
            Get
                Return CType(Me("gap_height"),Integer)
            End Get
            Set
                Me("gap_height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property gap_width() As Integer
            Get
                Return CType(Me("gap_width"),Integer)
            End Get
            Set
                Me("gap_width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property bordertype() As Integer
            Get
                Return CType(Me("bordertype"),Integer)
            End Get
            Set
                Me("bordertype") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property labels() As Boolean
            Get
                Return CType(Me("labels"),Boolean)
            End Get
            Set
                Me("labels") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property labelcolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("labelcolor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("labelcolor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial, 9.75pt, style=Bold")>  _
        Public Property labelfont() As Global.System.Drawing.Font
            Get
                Return CType(Me("labelfont"),Global.System.Drawing.Font)
            End Get
            Set
                Me("labelfont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property details() As Boolean
            Get
                Return CType(Me("details"),Boolean)
            End Get
            Set
                Me("details") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property detaillabelcolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("detaillabelcolor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("detaillabelcolor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial, 9.75pt, style=Bold")>  _
        Public Property detailfont() As Global.System.Drawing.Font
            Get
                Return CType(Me("detailfont"),Global.System.Drawing.Font)
            End Get
            Set
                Me("detailfont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Beige")>  _
        Public Property color() As Global.System.Drawing.Color
            Get
                Return CType(Me("color"),Global.System.Drawing.Color)
            End Get
            Set
                Me("color") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property updatecheck() As Boolean
            Get
                Return CType(Me("updatecheck"),Boolean)
            End Get
            Set
                Me("updatecheck") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property lastsavedpath() As String
            Get
                Return CType(Me("lastsavedpath"),String)
            End Get
            Set
                Me("lastsavedpath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property use_lastsavedpath() As Boolean
            Get
                Return CType(Me("use_lastsavedpath"),Boolean)
            End Get
            Set
                Me("use_lastsavedpath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property gen_filenames() As Boolean
            Get
                Return CType(Me("gen_filenames"),Boolean)
            End Get
            Set
                Me("gen_filenames") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property imageformat() As Integer
            Get
                Return CType(Me("imageformat"),Integer)
            End Get
            Set
                Me("imageformat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property autoplay() As Boolean
            Get
                Return CType(Me("autoplay"),Boolean)
            End Get
            Set
                Me("autoplay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property imagesizemode() As Integer
            Get
                Return CType(Me("imagesizemode"),Integer)
            End Get
            Set
                Me("imagesizemode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("80")>  _
        Public Property imagepercent() As Integer
            Get
                Return CType(Me("imagepercent"),Integer)
            End Get
            Set
                Me("imagepercent") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property savemode() As Integer
            Get
                Return CType(Me("savemode"),Integer)
            End Get
            Set
                Me("savemode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property savepath() As String
            Get
                Return CType(Me("savepath"),String)
            End Get
            Set
                Me("savepath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property background() As Integer
            Get
                Return CType(Me("background"),Integer)
            End Get
            Set
                Me("background") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property backgroundimage() As String
            Get
                Return CType(Me("backgroundimage"),String)
            End Get
            Set
                Me("backgroundimage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property use_watermark() As Boolean
            Get
                Return CType(Me("use_watermark"),Boolean)
            End Get
            Set
                Me("use_watermark") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property border_shadow() As Boolean
            Get
                Return CType(Me("border_shadow"),Boolean)
            End Get
            Set
                Me("border_shadow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property bordercolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("bordercolor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("bordercolor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property bordersize() As Integer
            Get
                Return CType(Me("bordersize"),Integer)
            End Get
            Set
                Me("bordersize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property watermarktype() As Integer
            Get
                Return CType(Me("watermarktype"),Integer)
            End Get
            Set
                Me("watermarktype") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SceneGrabber.NET")>  _
        Public Property watermarktext() As String
            Get
                Return CType(Me("watermarktext"),String)
            End Get
            Set
                Me("watermarktext") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property watermarkimage() As String
            Get
                Return CType(Me("watermarkimage"),String)
            End Get
            Set
                Me("watermarkimage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Verdana, 36pt")>  _
        Public Property watermarkfont() As Global.System.Drawing.Font
            Get
                Return CType(Me("watermarkfont"),Global.System.Drawing.Font)
            End Get
            Set
                Me("watermarkfont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property watermarkoffsetx() As Integer
            Get
                Return CType(Me("watermarkoffsetx"),Integer)
            End Get
            Set
                Me("watermarkoffsetx") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property watermarkoffsety() As Integer
            Get
                Return CType(Me("watermarkoffsety"),Integer)
            End Get
            Set
                Me("watermarkoffsety") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property watermarklocation() As Integer
            Get
                Return CType(Me("watermarklocation"),Integer)
            End Get
            Set
                Me("watermarklocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("224, 224, 224")>  _
        Public Property watermarkcolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("watermarkcolor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("watermarkcolor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property detailtextlocation() As Integer
            Get
                Return CType(Me("detailtextlocation"),Integer)
            End Get
            Set
                Me("detailtextlocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property labeltextlocation() As Integer
            Get
                Return CType(Me("labeltextlocation"),Integer)
            End Get
            Set
                Me("labeltextlocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property firststart() As Boolean
            Get
                Return CType(Me("firststart"),Boolean)
            End Get
            Set
                Me("firststart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ffmpeg_path() As String
            Get
                Return CType(Me("ffmpeg_path"),String)
            End Get
            Set
                Me("ffmpeg_path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ffmpeg_use() As Boolean
            Get
                Return CType(Me("ffmpeg_use"),Boolean)
            End Get
            Set
                Me("ffmpeg_use") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property use_count() As Integer
            Get
                Return CType(Me("use_count"),Integer)
            End Get
            Set
                Me("use_count") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property naming() As Integer
            Get
                Return CType(Me("naming"),Integer)
            End Get
            Set
                Me("naming") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mute() As Boolean
            Get
                Return CType(Me("mute"),Boolean)
            End Get
            Set
                Me("mute") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property volume() As Integer
            Get
                Return CType(Me("volume"),Integer)
            End Get
            Set
                Me("volume") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
