Imports System.Data.Entity

Public Class TibInboundContainersDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Received container lines (the view has no owner or depot, and the call takes none). An
    ''' empty text or a Nothing date matches every row; DateTo counts as a whole day.
    ''' </summary>
    Public Function GetList(Order As String, Invoice As String, Container As String, DateFrom As Date?, DateTo As Date?) As List(Of TIB_INBOUND_CONTAINERS_VO1)
        Dim dayAfterTo = DateTo?.AddDays(1)
        Return (From o In Context.TIB_INBOUND_CONTAINERS_VO1
                Where (o.IBO_ORDER = Order Or Order = Nothing) AndAlso
                      (o.IBO_INVOICE = Invoice Or Invoice = Nothing) AndAlso
                      (o.TTC_CONTAINER = Container Or Container = Nothing) AndAlso
                      (o.TPS_DATE >= DateFrom Or DateFrom Is Nothing) AndAlso
                      (o.TPS_DATE < dayAfterTo Or dayAfterTo Is Nothing)
                Select o).ToList
    End Function

End Class
