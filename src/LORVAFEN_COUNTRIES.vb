''' <summary>
''' Holds one country row: its id, code, name, state and deleted flag, with no links to other rows.
''' </summary>
Public Class LORVAFEN_COUNTRIES
    Public Property COU_ID As Long
    Public Property COU_CODE As String
    Public Property COU_NAME As String
    Public Property COU_STATE As String
    Public Property COU_DELETED As String
End Class
