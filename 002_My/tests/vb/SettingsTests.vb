Imports System.ComponentModel
Imports System.Configuration
Imports System.Reflection
Imports Xunit

Public Class SettingsTests
    <Theory>
    <InlineData(GetType(My.MySettings))>
    <InlineData(GetType(Calculator.MySettings))>
    <InlineData(GetType(EmployeeApp.Settings))>
    <InlineData(GetType(Modified_TruSEQ_DNA_Library_PrepMacros.vbproj.Settings))>
    <InlineData(GetType(Personalized_Windows_Forms_Application.Settings))>
    <InlineData(GetType(PCmeasure.Settings))>
    Public Sub EverySettingLoadsItsDefault(settingsClass As Type)
        ' Each settings class is reached through its shared Default property and cast to
        ' ApplicationSettingsBase, so Reload and GetValue act on that one instance.
        Dim settings = CType(settingsClass.GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        settings.Reload()
        Dim checked = 0
        For Each p In settingsClass.GetProperties()
            Dim d = CType(Attribute.GetCustomAttribute(p, GetType(DefaultSettingValueAttribute)), DefaultSettingValueAttribute)
            If d Is Nothing Then Continue For
            ' Default strings are converted under invariant culture by the property type's
            ' converter before comparing with the typed value.
            Assert.Equal(TypeDescriptor.GetConverter(p.PropertyType).ConvertFromInvariantString(d.Value), p.GetValue(settings))
            checked += 1
        Next
        ' Here a class only needs at least one defaulted property; the count is not checked
        ' against its Properties.
        Assert.True(checked > 0)
    End Sub

    <Fact>
    Public Sub ChangedSettingSurvivesSaveAndReload()
        My.Settings.Def_Card_Name = "changed"
        My.Settings.Save()
        ' Reload must drop this unsaved value; the later Reset puts the setting back to its
        ' default for other tests.
        My.Settings.Def_Card_Name = "unsaved"
        My.Settings.Reload()
        Assert.Equal("changed", My.Settings.Def_Card_Name)
        My.Settings.Reset()
    End Sub

    <Fact>
    Public Sub EachNamespacedMySettingsReturnsItsClassDefault()
        ' Collects each type named MySettingsProperty whose namespace is not My; exactly 46 are
        ' expected.
        Dim modules = GetType(My.MySettings).Assembly.GetTypes().Where(Function(t) t.Name = "MySettingsProperty" AndAlso t.Namespace <> "My").ToList()
        Assert.Equal(46, modules.Count)
        For Each settingsModule In modules
            Dim settings = settingsModule.GetProperty("Settings", BindingFlags.Static Or BindingFlags.NonPublic)
            ' Each such type must sit in its settings class's namespace plus .My, e.g.
            ' Personalized_Windows_Forms_Application.My for
            ' Personalized_Windows_Forms_Application.Settings.
            Assert.Equal(settingsModule.Namespace, settings.PropertyType.Namespace & ".My")
            ' The non-public static Settings property must return the very same instance as the
            ' class's Default.
            Assert.Same(settings.PropertyType.GetProperty("Default").GetValue(Nothing), settings.GetValue(Nothing))
        Next
        ' Spot-checks one namespace directly through its My.Settings accessor.
        Assert.Same(Personalized_Windows_Forms_Application.Settings.Default, Personalized_Windows_Forms_Application.My.Settings)
    End Sub
End Class
