''' <summary>
''' Console demo that prints TXT_USERNAME before any change, so a value saved from the first
''' argument appears only on the next run, then prints a resource's size, the assembly name and
''' nortaza's DefaultBaseURI.
''' </summary>
Module Program
    Sub Main(args As String())
        Console.WriteLine("TXT_USERNAME: " & My.Settings.TXT_USERNAME)
        If args.Length > 0 Then
            My.Settings.TXT_USERNAME = args(0)
            My.Settings.Save()
            Console.WriteLine("saved: " & args(0))
        End If
        Console.WriteLine("My.Resources._000: " & My.Resources._000.Size.ToString())
        Console.WriteLine("My.Application.Info.AssemblyName: " & My.Application.Info.AssemblyName)
        Console.WriteLine("nortaza DefaultBaseURI: " & nortaza.nl.webapi.devkit.MySettings.Default.DefaultBaseURI)
    End Sub
End Module
