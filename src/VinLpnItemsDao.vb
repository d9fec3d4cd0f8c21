Imports System.Data.Entity

Public Class VinLpnItemsDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Stored volume by item of one owner at one depot; an empty text matches every row. IttName
    ''' and ItcName are the item type's and category's descriptions.
    ''' </summary>
    Public Function GetListVo6(OwnerId As Long, DepotId As Long, Sku As String, IttName As String, ItcName As String) As List(Of VIN_LPNITEMS_VO6)
        Return (From o In Context.VIN_LPNITEMS_VO6
                Where o.LPN_OWNER_ID = OwnerId AndAlso o.LPN_DEPOT_ID = DepotId AndAlso
                      (o.MAI_SKU = Sku Or Sku = Nothing) AndAlso
                      (o.ITT_DESCRIPTION = IttName Or IttName = Nothing) AndAlso
                      (o.ITC_DESCRIPTION = ItcName Or ItcName = Nothing)
                Select o).ToList
    End Function

End Class
