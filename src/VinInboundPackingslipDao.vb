Imports System.Data.Entity

Public Class VinInboundPackingslipDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' The received lines of one owner at one depot. An empty text, a Nothing order id or a
    ''' Nothing date matches every row; DateEnd counts as a whole day. The list and its count
    ''' share it.
    ''' </summary>
    Private Function Query(OwnerID As Long, DepotId As Long, TxtSku As String, TxtIboId As Long?, TxtOrder As String, TxtDocument As String, TxtDocument2 As String, DateStart As Date?, DateEnd As Date?) As IQueryable(Of VIN_INBOUND_PACKINGSLIP_VO4)
        Dim dayAfterEnd = DateEnd?.AddDays(1)
        Return From o In Context.VIN_INBOUND_PACKINGSLIP_VO4
               Where o.TPS_OWNER_ID = OwnerID AndAlso o.TPS_DEPOT_ID = DepotId AndAlso
                     (o.MAI_SKU = TxtSku Or TxtSku = Nothing) AndAlso
                     (o.IBO_ID = TxtIboId Or TxtIboId Is Nothing) AndAlso
                     (o.IBO_ORDER = TxtOrder Or TxtOrder = Nothing) AndAlso
                     (o.TPS_DOCUMENT = TxtDocument Or TxtDocument = Nothing) AndAlso
                     (o.TPS_DOCUMENT2 = TxtDocument2 Or TxtDocument2 = Nothing) AndAlso
                     (o.TPS_DATE >= DateStart Or DateStart Is Nothing) AndAlso
                     (o.TPS_DATE < dayAfterEnd Or dayAfterEnd Is Nothing)
               Select o
    End Function

    ''' <summary>
    ''' A page of the rows (Skip and Take both 0: all of them), in the order of SortExpression
    ''' ("FIELD Asc|Desc"), or by packing slip when it is empty.
    ''' </summary>
    Public Function GetList(OwnerID As Long, DepotId As Long, TxtSku As String, TxtIboId As Long?, TxtOrder As String, TxtDocument As String, TxtDocument2 As String, DateStart As Date?, DateEnd As Date?, Skip As Long, Take As Long, SortExpression As String) As List(Of VIN_INBOUND_PACKINGSLIP_VO4)
        Dim rows = Query(OwnerID, DepotId, TxtSku, TxtIboId, TxtOrder, TxtDocument, TxtDocument2, DateStart, DateEnd)
        rows = If(SortExpression = Nothing, rows.OrderBy(Function(o) o.TPS_ID), Util.OrderBy(rows, SortExpression))
        If Take <> 0 OrElse Skip <> 0 Then rows = rows.Skip(CInt(Skip)).Take(CInt(Take))
        Return rows.ToList
    End Function

    Public Function GetListCount(OwnerID As Long, DepotId As Long, TxtSku As String, TxtIboId As Long?, TxtOrder As String, TxtDocument As String, TxtDocument2 As String, DateStart As Date?, DateEnd As Date?) As Long
        Return Query(OwnerID, DepotId, TxtSku, TxtIboId, TxtOrder, TxtDocument, TxtDocument2, DateStart, DateEnd).LongCount
    End Function

End Class
