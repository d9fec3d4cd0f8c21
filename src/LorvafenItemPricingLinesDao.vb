Imports System.Data.Entity

Public Class LorvafenItemPricingLinesDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Price change lines of one owner at one depot. The lines have no owner or depot, so they are
    ''' read through their pricing document (ITPR_ID = ITPL_PRICING_ID). An ItplId of 0 or an
    ''' empty text matches every row.
    ''' </summary>
    Public Function GetList(OwnerId As Long, DepotId As Long, ItplId As Long, ItplItemSku As String, ItplItemDescription As String) As List(Of VMT_ITEM_PRICING_LINES_VO1)
        Return (From o In Context.VMT_ITEM_PRICING_LINES_VO1
                Join p In Context.VMT_ITEM_PRICING_VO1 On o.ITPL_PRICING_ID Equals p.ITPR_ID
                Where p.ITPR_OWNER_ID = OwnerId AndAlso p.ITPR_DEPOT_ID = DepotId AndAlso
                      (o.ITPL_ID = ItplId Or ItplId = 0) AndAlso
                      (o.ITPL_ITEM_SKU = ItplItemSku Or ItplItemSku = Nothing) AndAlso
                      (o.ITPL_ITEM_DESCRIPTION.ToUpper.Contains(ItplItemDescription.ToUpper) Or ItplItemDescription = Nothing)
                Select o).ToList
    End Function

End Class
