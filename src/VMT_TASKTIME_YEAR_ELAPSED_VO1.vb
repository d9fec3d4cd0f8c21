''' <summary>
''' Carries one flat row of task-time data through auto-properties only, with no logic; both date
''' fields are held as strings rather than Date values.
''' </summary>
Public Class VMT_TASKTIME_YEAR_ELAPSED_VO1
    Public Property TYE_ID As Long
    Public Property TYE_OWNER_ID As Long
    Public Property TYE_DEPOT_ID As Long
    Public Property TYE_DATE As String
    Public Property TYE_DATE_MONTH As String
    Public Property TYE_TYPE_ID As Long
    Public Property TTT_NAME As String
    Public Property USR_NAME As String
    Public Property TYE_QTY As Long
    Public Property TYE_ELAPSED_TIME As Long
    Public Property RTYP_NAME As String
    ''' <summary>
    ''' Unlike the Long quantities above, the rating is nullable, so it can be Nothing.
    ''' </summary>
    Public Property TYE_RATING As Nullable(Of Decimal)
End Class
