' Forwards both calls to a single MachineInfo instance that is created along with each Win32_Id
' object.
Imports Machine

Public Class Win32_Id
    Dim MyMachine As New MachineInfo

    Public Function MachineId(RealCode As Boolean) As String
        Return MyMachine.GetMachineId(RealCode)
    End Function

    Public Function Licence() As String
        Return MyMachine.Licence
    End Function

End Class
