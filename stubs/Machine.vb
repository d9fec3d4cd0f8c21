' Stand-in for the Machine library (machine id and licence), which can't be had here.
' GetMachineId gives an id of this machine; Licence always refuses (an empty string): no key is made.
Namespace Machine

    Public Class MachineInfo
        Public Function GetMachineId(RealCode As Boolean) As String
            Dim id As String = Environment.MachineName
            If RealCode Then Return id
            Return Math.Abs(id.GetHashCode()).ToString("X8")
        End Function

        Public Function Licence() As String
            Return String.Empty
        End Function
    End Class

End Namespace
