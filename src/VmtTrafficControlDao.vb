Imports System.Data.Entity

Public Class VmtTrafficControlDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Truck visits of one owner's carriers. An empty text, a Nothing date or a check-in/out of
    ''' Nothing (Date.MinValue) matches every row; DateTo counts as a whole day.
    ''' </summary>
    Public Function GetList(CrrOwnerId As Long, CrrName As String, TrkName As String, TtcPLate As String, DateFrom As Date?, DateTo As Date?, TtcCheckIn As Date, TtcCheckOut As Date, TtcState As String) As List(Of VMT_TRAFFIC_CONTROL_VO1)
        Dim dayAfterTo = DateTo?.AddDays(1)
        Dim anyCheckIn = (TtcCheckIn = Nothing), anyCheckOut = (TtcCheckOut = Nothing)
        Return (From o In Context.VMT_TRAFFIC_CONTROL_VO1
                Where o.CRR_OWNER_ID = CrrOwnerId AndAlso
                      (o.CRR_NAME = CrrName Or CrrName = Nothing) AndAlso
                      (o.TRK_NAME = TrkName Or TrkName = Nothing) AndAlso
                      (o.TTC_PLATE = TtcPLate Or TtcPLate = Nothing) AndAlso
                      (o.TTC_DATE >= DateFrom Or DateFrom Is Nothing) AndAlso
                      (o.TTC_DATE < dayAfterTo Or dayAfterTo Is Nothing) AndAlso
                      (o.TTC_CHECK_IN = TtcCheckIn Or anyCheckIn) AndAlso
                      (o.TTC_CHECK_OUT = TtcCheckOut Or anyCheckOut) AndAlso
                      (o.TTC_STATE = TtcState Or TtcState = Nothing)
                Select o).ToList
    End Function

End Class
