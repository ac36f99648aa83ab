Option Strict On
Option Explicit On


Namespace MFConsoleApplication1.MFConsoleApplication1
    Class Resources

        Private Shared manager As System.Resources.ResourceManager


#If NETMF_MINOR_REVISION = 0 Then
        Shared ReadOnly Property ResourceManager() As System.Resources.ResourceManager
#Else
        Friend Shared ReadOnly Property ResourceManager() As System.Resources.ResourceManager
#End If
            Get
                If (manager Is Nothing) Then
                    manager = New System.Resources.ResourceManager("MFConsoleApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return manager
            End Get
        End Property

#If NETMF_MINOR_REVISION = 0 Then
        Shared Function GetString(ByVal id As StringResources) As System.String
#Else
        Friend Shared Function GetString(ByVal id As StringResources) As System.String
#End If
            Return CType(Microsoft.SPOT.ResourceUtility.GetObject(Resources.ResourceManager, id), System.String)
        End Function

        <System.Serializable()>
        Friend Enum StringResources As Short
            String1 = 1228
        End Enum

    End Class
End Namespace
