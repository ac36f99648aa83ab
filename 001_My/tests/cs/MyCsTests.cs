/*
 * xUnit checks over the generated My helpers of several projects. Resource classes return values
 * of each property's declared type, and one project's user settings keep a saved change across
 * Reload and return to defaults on Reset. Each MySettingsProperty module hands out its class's
 * Default, and SolnoTia's MyApplication and MyComputer report the test assembly and machine names.
 */
using System;
using System.Globalization;
using System.Reflection;
using System.Resources;
using Xunit;

public class MyCsTests
{
    [Theory]
    [InlineData(typeof(Jalreza.My.Resources.Resources))]
    [InlineData(typeof(JustAPendulum_companion.My.Resources.Resources))]
    [InlineData(typeof(SolnoTia.My.Resources.Resources))]
    [InlineData(typeof(TLOZ_A_Link_Between_Worlds_Save_Editor.My.Resources.Resources))]
    [InlineData(typeof(TellaRix.My.Resources.Resources))]
    public void EveryResourceReturnsItsDeclaredType(Type resources)
    {
        foreach (var p in resources.GetProperties(BindingFlags.Static | BindingFlags.NonPublic))
        {
            // ResourceManager and CultureInfo properties belong to the resource class itself
            // rather than to its entries, so they are skipped.
            if (p.PropertyType == typeof(ResourceManager) || p.PropertyType == typeof(CultureInfo)) continue;
            Assert.IsType(p.PropertyType, p.GetValue(null));
        }
    }

    [Fact]
    public void NortazaSettingsGiveTheirDefaultsAndKeepAChangeThroughSaveAndReload()
    {
        var settings = nortaza.nl.webapi.devkit.MySettings.Default;
        Assert.True(settings.DemoMode);
        Assert.Equal("https://api.meterdata.example", settings.DefaultBaseURI);
        settings.Email = "someone@example.org";
        settings.ScreenWidth = 1024.5;
        settings.Save();
        // Clearing Email after Save shows that Reload reads the persisted value back, not the
        // in-memory one.
        settings.Email = "";
        settings.Reload();
        Assert.Equal("someone@example.org", settings.Email);
        Assert.Equal(1024.5, settings.ScreenWidth);
        // Reset puts the defaults back and stores them, so Email reads empty again and the next
        // run starts from the default values.
        settings.Reset();
        Assert.Equal("", settings.Email);
    }

    [Fact]
    public void EachMySettingsPropertyHandsOutItsClassDefault()
    {
        Assert.Same(Jalreza.My.MySettings.Default, Jalreza.My.MySettingsProperty.Settings);
        Assert.Same(SolnoTia.My.MySettings.Default, SolnoTia.My.MySettingsProperty.Settings);
        Assert.Same(TLOZ_A_Link_Between_Worlds_Save_Editor.My.MySettings.Default, TLOZ_A_Link_Between_Worlds_Save_Editor.My.MySettingsProperty.Settings);
    }

    [Fact]
    public void SolnoTiaMyApplicationAndMyComputerAnswer()
    {
        Assert.Equal("MyCs.Tests", new SolnoTia.My.MyApplication().Info.AssemblyName);
        Assert.Equal(Environment.MachineName, new SolnoTia.My.MyComputer().Name);
    }
}
