namespace Jalreza.My
{
[System.Runtime.CompilerServices.CompilerGeneratedAttribute(), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
internal sealed class MySettings : System.Configuration.ApplicationSettingsBase
{

    private static MySettings defaultInstance = (MySettings)System.Configuration.SettingsBase.Synchronized(new MySettings());

    public static MySettings Default
    {
        get
        {
            return defaultInstance;
        }
    }
}
}
