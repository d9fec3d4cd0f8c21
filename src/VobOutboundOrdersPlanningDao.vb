' Reads outbound-order planning rows from the ReportsContext view VOB_OUTBOUNDORDERS_PLANNING_VO1
' for one owner and depot. GetList applies optional filters, sorts the rows and can page them.
' GetListCount applies the same filters and returns only the number of matching rows, so a caller
' can show one page alongside the total.
Imports System.Data.Entity

Public Class VobOutboundOrdersPlanningDao
    ''' <summary>
    ''' Supplied by the caller and shared by both queries. The class never creates or disposes it.
    ''' </summary>
    Private Context As ReportsContext

    Public Sub New(ByVal Context As ReportsContext)
        Me.Context = Context
    End Sub
    Public Function GetList(ByVal OwnerID As Long, ByVal DepotId As Long, ByVal TxtSku As String, ByVal TxtOboId As Long?, ByVal TxtOrder As String, ByVal TxtOrder2 As String, ByVal TxtInvoice As String, ByVal CmbState As String, ByVal CmbOutboundType As String, ByVal DateStart As Date?, ByVal DateEnd As Date?, ByVal Skip As Long, ByVal Take As Long, ByVal SortExpression As String) As List(Of VOB_OUTBOUNDORDERS_PLANNING_VO1)
        Dim result As IQueryable(Of VOB_OUTBOUNDORDERS_PLANNING_VO1)
        Try
            ' An optional filter left as Nothing or empty matches every row. Nothing runs in the database
            ' until ToList.
            result = Context.VOB_OUTBOUNDORDERS_PLANNING_VO1.Where(Function(o) (o.OBO_OWNER_ID = OwnerID AndAlso o.OBO_DEPOT_ID = DepotId) AndAlso (o.MAI_SKU = TxtSku OrElse TxtSku = Nothing) AndAlso (o.OBO_ID = TxtOboId OrElse TxtOboId Is Nothing) AndAlso (o.OBO_ORDER = TxtOrder OrElse TxtOrder = Nothing) AndAlso (o.OBO_ORDER2 = TxtOrder2 OrElse TxtOrder2 = Nothing) AndAlso (o.OBO_INVOICE = TxtInvoice OrElse TxtInvoice = Nothing) AndAlso (o.OBO_STATE = CmbState OrElse CmbState = Nothing) AndAlso (o.OBT_CODE2 = CmbOutboundType OrElse CmbOutboundType = Nothing) AndAlso ((o.OBO_ORDER_DATE >= DateStart Or DateStart Is Nothing) AndAlso (o.OBO_ORDER_DATE <= DateEnd Or DateEnd Is Nothing))).Select(Function(o) o)
            ' VB string comparison treats Nothing and an empty string alike, so an empty
            ' SortExpression also falls back to ordering by OBO_ID.
            If SortExpression <> Nothing Then
                result = Util.OrderBy(result, SortExpression)
            Else
                result = result.OrderBy(Function(o) o.OBO_ID)
            End If
            ' When Skip and Take are both zero, every matching row is returned. Otherwise Skip 20
            ' with Take 10 returns the 21st to 30th rows, and Take 0 with a nonzero Skip returns
            ' an empty list.
            If Take = 0 AndAlso Skip = 0 Then
                Return result.ToList
            Else
                ' Entity Framework rejects Skip on an unsorted query, hence the order by id when
                ' SortExpression is empty.
                Return result.Skip(Skip).Take(Take).ToList
            End If
        Catch ex As Exception

            Throw
        End Try
    End Function
    ''' <summary>
    ''' Repeats GetList's filter but does no sorting or paging. The filters in both methods must
    ''' change together, or the count will not match the listed rows.
    ''' </summary>
    Public Function GetListCount(ByVal OwnerID As Long, ByVal DepotId As Long, ByVal TxtSku As String, ByVal TxtOboId As Long?, ByVal TxtOrder As String, ByVal TxtOrder2 As String, ByVal TxtInvoice As String, ByVal CmbState As String, ByVal CmbOutboundType As String, ByVal DateStart As Date?, ByVal DateEnd As Date?) As Long
        Dim result As IQueryable(Of VOB_OUTBOUNDORDERS_PLANNING_VO1)
        Try
            ' Both date bounds are inclusive, and either one may be Nothing to leave that side of
            ' the range open.
            result = Context.VOB_OUTBOUNDORDERS_PLANNING_VO1.Where(Function(o) (o.OBO_OWNER_ID = OwnerID AndAlso o.OBO_DEPOT_ID = DepotId) AndAlso (o.MAI_SKU = TxtSku OrElse TxtSku = Nothing) AndAlso (o.OBO_ID = TxtOboId OrElse TxtOboId Is Nothing) AndAlso (o.OBO_ORDER = TxtOrder OrElse TxtOrder = Nothing) AndAlso (o.OBO_ORDER2 = TxtOrder2 OrElse TxtOrder2 = Nothing) AndAlso (o.OBO_INVOICE = TxtInvoice OrElse TxtInvoice = Nothing) AndAlso (o.OBO_STATE = CmbState OrElse CmbState = Nothing) AndAlso (o.OBT_CODE2 = CmbOutboundType OrElse CmbOutboundType = Nothing) AndAlso ((o.OBO_ORDER_DATE >= DateStart Or DateStart Is Nothing) AndAlso (o.OBO_ORDER_DATE <= DateEnd Or DateEnd Is Nothing))).Select(Function(o) o)
            Return result.Count
        Catch ex As Exception
            Throw
        End Try
    End Function

End Class
