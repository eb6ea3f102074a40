' Stands in for the WMI scripting service that GetObject("winmgmts:...") gives on Windows
' (Mono has no COM: Microsoft.VisualBasic's GetObject throws "Cannot create ActiveX component").
' As a module in namespace SyriRia, its GetObject wins the program's unqualified calls over
' the imported Microsoft.VisualBasic.Interaction.GetObject; other paths are passed on to it.
Namespace SyriRia

    Public Module Wmi
        Public Function GetObject(Optional PathName As String = Nothing, Optional [Class] As String = Nothing) As Object
            If PathName IsNot Nothing AndAlso PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then
                Return New SWbemServices()
            End If
            Return Interaction.GetObject(PathName, [Class])
        End Function
    End Module

    Public Class SWbemServices
        Public Function ExecQuery(strQuery As String) As System.Management.ManagementObjectCollection
            Return New System.Management.ManagementObjectSearcher(strQuery).Get()
        End Function
    End Class

End Namespace
