namespace StringBuilderReplace.My
{[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
internal class MyApplication : global::Microsoft.VisualBasic.ApplicationServices.ApplicationBase
{public MyApplication()
{}}}
namespace StringBuilderReplace.My
{[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
internal class MyComputer : global::Microsoft.VisualBasic.Devices.Computer
{public MyComputer()
{}}}
namespace StringBuilderReplace.My.Resources
{[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
[global::Microsoft.VisualBasic.CompilerServices.StandardModule()]
[global::Microsoft.VisualBasic.HideModuleName()]
internal sealed class Resources
{
private static global::System.Resources.ResourceManager resourceMan;

private static global::System.Globalization.CultureInfo resourceCulture;

[global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
internal static global::System.Resources.ResourceManager ResourceManager
{get {
global::System.Resources.ResourceManager manager;
if(object.ReferenceEquals(resourceMan, null))
{var created = new global::System.Resources.ResourceManager("StringBuilderReplace.Resources", typeof(global::StringBuilderReplace.My.Resources.Resources).Assembly);
resourceMan=created;}
manager=resourceMan;
return manager;}}

[global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
internal static global::System.Globalization.CultureInfo Culture
{get {
var culture = resourceCulture;
return culture;}set {resourceCulture=value;}}}}
namespace StringBuilderReplace
{[global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
internal sealed class Settings : global::System.Configuration.ApplicationSettingsBase
{
private static Settings defaultInstance = new Settings();

public Settings()
{}

public static Settings Default
{get {
Settings instance;
var current = defaultInstance;
instance=current;
return instance;}}}}
namespace StringBuilderReplace.My
{[global::Microsoft.VisualBasic.CompilerServices.StandardModule()]
[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
[global::Microsoft.VisualBasic.HideModuleName()]
internal sealed class MySettingsProperty
{[global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
internal static global::StringBuilderReplace.Settings Settings
{get {
global::StringBuilderReplace.Settings settings;
var current = global::StringBuilderReplace.Settings.Default;
settings=current;
return settings;}}}}
