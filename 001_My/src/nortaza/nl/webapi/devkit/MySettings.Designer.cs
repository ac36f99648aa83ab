namespace nortaza.nl.webapi.devkit;

[System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.9.0.0")]
[System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)]
internal sealed class MySettings : System.Configuration.ApplicationSettingsBase
{
    private static MySettings defaultInstance = (MySettings)System.Configuration.SettingsBase.Synchronized(new MySettings());

    public MySettings()
    {
    }

    public static MySettings Default => defaultInstance;

    [System.Configuration.ApplicationScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    [System.Configuration.DefaultSettingValueAttribute("True")]
    public bool DemoMode
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(this["DemoMode"]);
    }

    [System.Configuration.ApplicationScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    [System.Configuration.DefaultSettingValueAttribute("https://api.meterdata.example")]
    public string DefaultBaseURI
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this["DefaultBaseURI"]);
    }

    [System.Configuration.UserScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    [System.Configuration.DefaultSettingValueAttribute("")]
    public string Email
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this["Email"]);
        set => this["Email"] = value;
    }

    [System.Configuration.UserScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    [System.Configuration.DefaultSettingValueAttribute("")]
    public string ResponseURI
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this["ResponseURI"]);
        set => this["ResponseURI"] = value;
    }

    [System.Configuration.UserScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    [System.Configuration.DefaultSettingValueAttribute("")]
    public string ApiKey
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this["ApiKey"]);
        set => this["ApiKey"] = value;
    }

    [System.Configuration.UserScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    [System.Configuration.DefaultSettingValueAttribute("False")]
    public bool JsonFormat
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(this["JsonFormat"]);
        set => this["JsonFormat"] = value;
    }

    [System.Configuration.UserScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    [System.Configuration.DefaultSettingValueAttribute("900")]
    public double ScreenWidth
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(this["ScreenWidth"]);
        set => this["ScreenWidth"] = value;
    }

    [System.Configuration.UserScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    [System.Configuration.DefaultSettingValueAttribute("600")]
    public double ScreenHeight
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(this["ScreenHeight"]);
        set => this["ScreenHeight"] = value;
    }

    [System.Configuration.UserScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    [System.Configuration.DefaultSettingValueAttribute("False")]
    public bool ScreenMax
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(this["ScreenMax"]);
        set => this["ScreenMax"] = value;
    }

    [System.Configuration.UserScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    public double ScreenLeft
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(this["ScreenLeft"]);
        set => this["ScreenLeft"] = value;
    }

    [System.Configuration.UserScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    public double ScreenTop
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(this["ScreenTop"]);
        set => this["ScreenTop"] = value;
    }

    [System.Configuration.UserScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    [System.Configuration.DefaultSettingValueAttribute("")]
    public string Map
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this["Map"]);
        set => this["Map"] = value;
    }

    [System.Configuration.UserScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    [System.Configuration.DefaultSettingValueAttribute("")]
    public string OpenRequests
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this["OpenRequests"]);
        set => this["OpenRequests"] = value;
    }

    [System.Configuration.UserScopedSettingAttribute]
    [System.Diagnostics.DebuggerNonUserCode]
    [System.Configuration.DefaultSettingValueAttribute("")]
    public string UserName
    {
        get => Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this["UserName"]);
        set => this["UserName"] = value;
    }
}
