Imports System.ComponentModel
Imports System.Configuration
Imports Xunit

Public Class SettingsTests
    <Fact>
    Public Sub EverySettingLoadsItsDefault()
        ' Reload drops in-memory changes, so each property is read from stored values rather than
        ' leftovers from earlier code.
        My.Settings.Reload()
        Dim checked = 0
        For Each p In GetType(My.MySettings).GetProperties()
            Dim d = CType(Attribute.GetCustomAttribute(p, GetType(DefaultSettingValueAttribute)), DefaultSettingValueAttribute)
            If d Is Nothing Then Continue For
            ' The default text is converted with the property type's converter under invariant
            ' culture, e.g. "100" becomes Integer 100, so typed values compare equal.
            Assert.Equal(TypeDescriptor.GetConverter(p.PropertyType).ConvertFromInvariantString(d.Value), p.GetValue(My.Settings))
            checked += 1
        Next
        ' Every setting must carry a default attribute; one without it lowers the count and fails
        ' the test.
        Assert.Equal(My.Settings.Properties.Count, checked)
    End Sub

    <Fact>
    Public Sub ChangedSettingSurvivesSaveAndReloadAndResetBringsBackTheDefault()
        My.Settings.IQ = 142
        My.Settings.FORM_QUERYSIM_WIDHT = 400
        My.Settings.Save()
        ' Reload must discard this unsaved 1, proving 142 came from storage.
        My.Settings.IQ = 1
        My.Settings.Reload()
        Assert.Equal(142, My.Settings.IQ)
        Assert.Equal(400, My.Settings.FORM_QUERYSIM_WIDHT)
        ' Reset returns the stored values to their defaults, 100 and 358 here.
        My.Settings.Reset()
        Assert.Equal(100, My.Settings.IQ)
        Assert.Equal(358, My.Settings.FORM_QUERYSIM_WIDHT)
    End Sub
End Class
