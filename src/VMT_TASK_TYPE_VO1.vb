''' <summary>
''' Bare id-and-name pair with auto-properties and no validation.
''' </summary>
Public Class VMT_TASK_TYPE_VO1
    Public Property TTT_ID As Long
    Public Property TTT_NAME As String
End Class
