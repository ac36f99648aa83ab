Imports System.Globalization
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Reflection
Imports System.Resources
Imports Xunit

Public Class ResourcesAndMyTests
    <Fact>
    Public Sub EveryResourceReturnsItsDeclaredType()
        Dim read = 0
        For Each p In GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic)
            ' The ResourceManager and Culture accessors are not resources, so they are skipped and
            ' left out of the count.
            If p.PropertyType Is GetType(ResourceManager) OrElse p.PropertyType Is GetType(CultureInfo) Then Continue For
            Assert.IsType(p.PropertyType, p.GetValue(Nothing))
            read += 1
        Next
        ' Pinning the count at 136 makes the test fail when a resource is added or removed, not
        ' only when one loads with the wrong type.
        Assert.Equal(136, read)
    End Sub

    <Fact>
    Public Sub MyApplicationAndMyComputerAnswer()
        Assert.IsAssignableFrom(Of WindowsFormsApplicationBase)(My.Application)
        Assert.Equal("App.Tests", My.Application.Info.AssemblyName)
        Assert.Equal(Environment.MachineName, My.Computer.Name)
    End Sub
End Class
