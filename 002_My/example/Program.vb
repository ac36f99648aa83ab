''' <summary>
''' Console demo that prints Def_Card_Name before any change, saves the first argument as its new
''' value when one is given, then prints a resource's size, the assembly name and settings from two
''' other namespaced settings classes.
''' </summary>
Module Program
    Sub Main(args As String())
        Console.WriteLine("Def_Card_Name: " & My.Settings.Def_Card_Name)
        If args.Length > 0 Then
            My.Settings.Def_Card_Name = args(0)
            My.Settings.Save()
            Console.WriteLine("saved: " & args(0))
        End If
        Console.WriteLine("My.Resources.bell_link: " & My.Resources.bell_link.Size.ToString())
        Console.WriteLine("My.Application.Info.AssemblyName: " & My.Application.Info.AssemblyName)
        Console.WriteLine("Personalized_Windows_Forms_Application.My.Settings.ForeColor: " & Personalized_Windows_Forms_Application.My.Settings.ForeColor.Name)
        Console.WriteLine("CYRINEX Home: " & CYRINEX.My.MySettings.Default.Home)
    End Sub
End Module
