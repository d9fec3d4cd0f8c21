Imports System.Data.Entity

''' <summary>
''' Reads back-ordered lines through the shared ReportsContext and hands the caller a fully loaded
''' list.
''' </summary>
Public Class VobBackOrderDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Back-ordered lines; an empty text or a 0 number matches every row. The view has no owner
    ''' or depot, and the call takes none.
    ''' </summary>
    Public Function GetList(OboId As Long, OboOrder As String, CstName As String, StrName As String, MaiSku As String, MaiDescription As String, OolQty As Long, LpiQty As Long, LpiQtyAvailable As Long) As List(Of VOB_BACKORDER_VO1)
        ' Every term reads (column = value Or value is empty), so a caller that sends 0 for the
        ' three quantities switches those filters off. The description matches any part of the
        ' text regardless of case, while the other texts must match in full. With every argument
        ' empty or 0, all rows come back.
        Return (From o In Context.VOB_BACKORDER_VO1
                Where (o.OBO_ID = OboId Or OboId = 0) AndAlso
                      (o.OBO_ORDER = OboOrder Or OboOrder = Nothing) AndAlso
                      (o.CST_NAME = CstName Or CstName = Nothing) AndAlso
                      (o.STR_NAME = StrName Or StrName = Nothing) AndAlso
                      (o.MAI_SKU = MaiSku Or MaiSku = Nothing) AndAlso
                      (o.MAI_DESCRIPTION.ToUpper.Contains(MaiDescription.ToUpper) Or MaiDescription = Nothing) AndAlso
                      (o.OOL_QTY = OolQty Or OolQty = 0) AndAlso
                      (o.LPI_QTY = LpiQty Or LpiQty = 0) AndAlso
                      (o.LPI_QTY_AVAILABLE = LpiQtyAvailable Or LpiQtyAvailable = 0)
                Select o).ToList
    End Function

End Class
