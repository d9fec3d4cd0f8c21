Imports System.Data.Entity

''' <summary>
''' Reads the recall tracking view through the shared ReportsContext; GetListDt builds on GetList,
''' so both apply the same filters.
''' </summary>
Public Class VinItemRecallDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Recall tracking of one owner at one depot. An empty text, a 0 number or a Nothing date
    ''' matches every row; TrlDateTo counts as a whole day.
    ''' </summary>
    Public Function GetList(TrlId As Long, TrlOwnerId As Long, TrlDepotId As Long, MaiSku As String, MaiSku2 As String, MaiDescription As String, LpnId As Long, LpnCode As String, LpiLot As String, LpiExpiryDate As Date?, OrderType As String, TrlDocument As String, TrlDocument2 As String, TrlPurchaseOrder As String, TrlInvoice As String, TrlDateFrom As Date?, TrlDateTo As Date?, TrlQty As Long, TrlQtyPacking As Long, TrlPrice As Long, OboOrder2 As String, CstCode As String, TrlUser As String) As List(Of VIN_ITEM_RECALL_VO1)
        ' The view holds the expiry date as text, day first.
        Dim expiry = LpiExpiryDate?.ToString("dd/MM/yyyy")
        ' Adding one day and comparing with < keeps every time on the last day, so a TrlDateTo of
        ' day D keeps rows before midnight at the start of D+1.
        Dim dayAfterTo = TrlDateTo?.AddDays(1)
        ' Each optional term reads (column = value Or value is empty), so an empty argument makes
        ' the term true and drops that filter. The description term matches any part of the text
        ' regardless of case, while the other texts must match in full. The query runs once, at
        ' ToList.
        Return (From o In Context.VIN_ITEM_RECALL_VO1
                Where o.TRL_OWNER_ID = TrlOwnerId AndAlso o.TRL_DEPOT_ID = TrlDepotId AndAlso
                      (o.TRL_ID = TrlId Or TrlId = 0) AndAlso
                      (o.MAI_SKU = MaiSku Or MaiSku = Nothing) AndAlso
                      (o.MAI_SKU2 = MaiSku2 Or MaiSku2 = Nothing) AndAlso
                      (o.MAI_DESCRIPTION.ToUpper.Contains(MaiDescription.ToUpper) Or MaiDescription = Nothing) AndAlso
                      (o.LPN_ID = LpnId Or LpnId = 0) AndAlso
                      (o.LPN_CODE = LpnCode Or LpnCode = Nothing) AndAlso
                      (o.LPI_LOT = LpiLot Or LpiLot = Nothing) AndAlso
                      (o.LPI_EXPIRY_DATE = expiry Or expiry = Nothing) AndAlso
                      (o.ORDER_TYPE = OrderType Or OrderType = Nothing) AndAlso
                      (o.TRL_DOCUMENT = TrlDocument Or TrlDocument = Nothing) AndAlso
                      (o.TRL_DOCUMENT2 = TrlDocument2 Or TrlDocument2 = Nothing) AndAlso
                      (o.TRL_PURCHASE_ORDER = TrlPurchaseOrder Or TrlPurchaseOrder = Nothing) AndAlso
                      (o.TRL_INVOICE = TrlInvoice Or TrlInvoice = Nothing) AndAlso
                      (o.TRL_DATE_TRACKING >= TrlDateFrom Or TrlDateFrom Is Nothing) AndAlso
                      (o.TRL_DATE_TRACKING < dayAfterTo Or dayAfterTo Is Nothing) AndAlso
                      (o.TRL_QTY = TrlQty Or TrlQty = 0) AndAlso
                      (o.TRL_QTY_PACKING = TrlQtyPacking Or TrlQtyPacking = 0) AndAlso
                      (o.TRL_PRICE = TrlPrice Or TrlPrice = 0) AndAlso
                      (o.OBO_ORDER2 = OboOrder2 Or OboOrder2 = Nothing) AndAlso
                      (o.CST_CODE = CstCode Or CstCode = Nothing) AndAlso
                      (o.TRL_USER = TrlUser Or TrlUser = Nothing)
                Select o).ToList
    End Function

    ''' <summary>
    ''' GetList's rows as a DataTable for the report and the Excel export, one column per
    ''' VIN_ITEM_RECALL_VO1 property (the names of DataSet16's columns).
    ''' </summary>
    Public Function GetListDt(TrlId As Long, TrlOwnerId As Long, TrlDepotId As Long, MaiSku As String, MaiSku2 As String, MaiDescription As String, LpnId As Long, LpnCode As String, LpiLot As String, LpiExpiryDate As Date?, OrderType As String, TrlDocument As String, TrlDocument2 As String, TrlPurchaseOrder As String, TrlInvoice As String, TrlDateFrom As Date?, TrlDateTo As Date?, TrlQty As Long, TrlQtyPacking As Long, TrlPrice As Long, OboOrder2 As String, CstCode As String, TrlUser As String) As DataTable
        ' The properties are read once and reused for the columns and for every row, so column
        ' order and value order always line up.
        Dim props = GetType(VIN_ITEM_RECALL_VO1).GetProperties()
        Dim dt As New DataTable("VIN_ITEM_RECALL_VO1")
        For Each p In props
            ' DataTable columns cannot take a Nullable type, so a Long? or Date? property becomes
            ' a Long or Date column; for other types GetUnderlyingType gives Nothing and the
            ' property type is used as it is.
            dt.Columns.Add(p.Name, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
        Next
        ' The filters pass to GetList unchanged, so the table holds exactly the rows the list
        ' would.
        For Each row In GetList(TrlId, TrlOwnerId, TrlDepotId, MaiSku, MaiSku2, MaiDescription, LpnId, LpnCode, LpiLot, LpiExpiryDate, OrderType, TrlDocument, TrlDocument2, TrlPurchaseOrder, TrlInvoice, TrlDateFrom, TrlDateTo, TrlQty, TrlQtyPacking, TrlPrice, OboOrder2, CstCode, TrlUser)
            ' A Nothing value becomes DBNull.Value, the form a DataTable uses for an empty cell.
            dt.Rows.Add(props.Select(Function(p) If(p.GetValue(row), DBNull.Value)).ToArray)
        Next
        Return dt
    End Function

End Class
