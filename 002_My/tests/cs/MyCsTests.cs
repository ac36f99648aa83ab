/*
 * xUnit checks over the generated My helpers of many projects compiled into one assembly. Resource
 * properties return their declared types, and a CYRINEX user setting survives Save and Reload.
 * Every MySettingsProperty module returns its class's Default, and each MyProject exposes
 * Computer, Application, User and WebServices objects that stay the same across reads. The
 * standalone MyApplication and MyComputer classes report the test assembly and machine names.
 */
using System;
using System.Globalization;
using System.Linq;
using System.Reflection;
using System.Resources;
using Microsoft.VisualBasic.ApplicationServices;
using Microsoft.VisualBasic.Devices;
using Xunit;

public class MyCsTests
{
    [Theory]
    [InlineData(typeof(CYRINEX.My.Resources.Resources))]
    [InlineData(typeof(Main_E_Portfolio.My.Resources.Resources))]
    [InlineData(typeof(QuataVio.My.Resources.Resources))]
    [InlineData(typeof(Sistema_de_Gestion_Tecnica.My.Resources.Resources))]
    [InlineData(typeof(SmallEdit_Ribbon.My.Resources.Resources))]
    [InlineData(typeof(Smart_Haus.My.Resources.Resources))]
    [InlineData(typeof(Stopwatch.My.Resources.Resources))]
    [InlineData(typeof(SysInformation.My.Resources.Resources))]
    [InlineData(typeof(WoodgroveBankControl.My.Resources.Resources))]
    [InlineData(typeof(Zune_Customs.My.Resources.Resources))]
    [InlineData(typeof(_2007_04_19_Sosající_pták.My.Resources.Resources))]
    public void EveryResourceReturnsItsDeclaredType(Type resources)
    {
        foreach (var p in resources.GetProperties(BindingFlags.Static | BindingFlags.NonPublic))
        {
            // Only resource entries are checked; the ResourceManager and CultureInfo accessors
            // belong to the generated class itself.
            if (p.PropertyType == typeof(ResourceManager) || p.PropertyType == typeof(CultureInfo)) continue;
            Assert.IsType(p.PropertyType, p.GetValue(null));
        }
    }

    [Fact]
    public void UserSettingKeepsAChangeThroughSaveAndReload()
    {
        var settings = CYRINEX.My.MySettings.Default;
        Assert.Equal("about://blank", settings.Home);
        settings.Home = "https://example.org/";
        settings.Save();
        // Overwriting Home without saving lets Reload show that it reads back the stored value,
        // not the in-memory one.
        settings.Home = "unsaved";
        settings.Reload();
        Assert.Equal("https://example.org/", settings.Home);
        settings.Reset();
    }

    [Fact]
    public void EachMySettingsPropertyHandsOutItsClassDefault()
    {
        // Modules are found by simple name because each project declares its own
        // MySettingsProperty in its own namespace, and the count of 16 fails the test when one is
        // added or lost.
        var modules = typeof(CYRINEX.My.MySettings).Assembly.GetTypes().Where(t => t.Name == "MySettingsProperty").ToList();
        Assert.Equal(16, modules.Count);
        foreach (var module in modules)
        {
            var settings = module.GetProperty("Settings", BindingFlags.Static | BindingFlags.NonPublic);
            // Settings is static and non-public, and its declared type is the project's
            // MySettings, whose Default is compared by reference.
            Assert.Same(settings.PropertyType.GetProperty("Default").GetValue(null), settings.GetValue(null));
        }
    }

    [Theory]
    [InlineData(typeof(LanriDex.My.MyProject))]
    [InlineData(typeof(Main_E_Portfolio.My.MyProject))]
    [InlineData(typeof(QuataVio.My.MyProject))]
    [InlineData(typeof(Sistema_de_Gestion_Tecnica.My.MyProject))]
    [InlineData(typeof(_2007_04_19_Sosající_pták.My.MyProject))]
    public void MyProjectHandsOutOneWorkingObjectPerMember(Type myProject)
    {
        // Reads a static non-public property of the MyProject type by name; a name that is not
        // found makes GetProperty return null, so the GetValue call throws.
        object Member(string name) => myProject.GetProperty(name, BindingFlags.Static | BindingFlags.NonPublic).GetValue(null);
        Assert.Equal(Environment.MachineName, ((Computer)Member("Computer")).Name);
        Assert.Equal("MyCs002.Tests", ((ApplicationBase)Member("Application")).Info.AssemblyName);
        Assert.NotNull(((User)Member("User")).Name);
        Assert.NotNull(Member("WebServices"));
        // Reading each member twice and comparing references checks that MyProject returns the
        // same object on repeated reads.
        foreach (var name in new[] { "Computer", "Application", "User", "WebServices" })
            Assert.Same(Member(name), Member(name));
    }

    [Theory]
    [InlineData(typeof(BackPackAPI_PartI_VB.My.MyApplication), typeof(BackPackAPI_PartI_VB.My.MyComputer))]
    [InlineData(typeof(IntellisenseInZone.My.MyApplication), typeof(IntellisenseInZone.My.MyComputer))]
    [InlineData(typeof(Stopwatch.My.MyApplication), typeof(Stopwatch.My.MyComputer))]
    [InlineData(typeof(StringBuilderReplace.My.MyApplication), typeof(StringBuilderReplace.My.MyComputer))]
    [InlineData(typeof(SysInformation.My.MyApplication), typeof(SysInformation.My.MyComputer))]
    [InlineData(typeof(WoodgroveBankControl.My.MyApplication), typeof(WoodgroveBankControl.My.MyComputer))]
    [InlineData(typeof(Zune_Customs.My.MyApplication), typeof(Zune_Customs.My.MyComputer))]
    [InlineData(null, typeof(Smart_Haus.My.MyComputer))]
    public void StandaloneMyApplicationAndMyComputerAnswer(Type application, Type computer)
    {
        // Smart_Haus passes null for the application type, so only its MyComputer is checked.
        if (application != null)
            Assert.Equal("MyCs002.Tests", ((ApplicationBase)Activator.CreateInstance(application, true)).Info.AssemblyName);
        // Passing true to CreateInstance lets a non-public parameterless constructor be used as
        // well.
        Assert.Equal(Environment.MachineName, ((Computer)Activator.CreateInstance(computer, true)).Name);
    }
}
