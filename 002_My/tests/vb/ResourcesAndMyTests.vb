Imports System.Globalization
Imports System.Reflection
Imports System.Resources
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

Public Class ResourcesAndMyTests
    ''' <summary>
    ''' Each row pairs a resources class with its expected count, 412 for My.Resources and 3 for the
    ''' global class; accessors of type ResourceManager or CultureInfo are not counted.
    ''' </summary>
    <Theory>
    <InlineData(GetType(My.Resources.Resources), 412)>
    <InlineData(GetType(Global.Resources), 3)>
    Public Sub EveryResourceReturnsItsDeclaredType(resources As Type, count As Integer)
        Dim read = 0
        For Each p In resources.GetProperties(BindingFlags.Static Or BindingFlags.NonPublic)
            If p.PropertyType Is GetType(ResourceManager) OrElse p.PropertyType Is GetType(CultureInfo) Then Continue For
            ' GetValue(Nothing) works because the properties are static; IsType demands the exact
            ' declared type, not a subtype.
            Assert.IsType(p.PropertyType, p.GetValue(Nothing))
            read += 1
        Next
        Assert.Equal(count, read)
    End Sub

    <Fact>
    Public Sub MyApplicationAnswers()
        Assert.IsAssignableFrom(Of WindowsFormsApplicationBase)(My.Application)
        Assert.Equal("App002.Tests", My.Application.Info.AssemblyName)
    End Sub
End Class
