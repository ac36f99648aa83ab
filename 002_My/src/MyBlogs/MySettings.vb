' Gives the application one shared settings object, built on ApplicationSettingsBase and reached
' through the Default property.
Option Strict On
Option Explicit On

Namespace MyBlogs

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Created once during shared initialization, before Default is first read, so every caller
        ''' gets this same instance.
        ''' </summary>
        Private Shared defaultInstance As MySettings = New MySettings()

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace
