Imports System.Data.Entity

Public Class VinInventoryProvisioningDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Stock against the item limits of one owner at one depot; an empty text or a Type of 0
    ''' matches every row.
    ''' </summary>
    Public Function GetList(OwnerId As Long, DepotId As Long, Sku As String, Sku2 As String, Type As Long) As List(Of VIN_INVENTORY_PROVISIONING_VO1)
        Return (From o In Context.VIN_INVENTORY_PROVISIONING_VO1
                Where o.LPN_OWNER_ID = OwnerId AndAlso o.LPN_DEPOT_ID = DepotId AndAlso
                      (o.MAI_SKU = Sku Or Sku = Nothing) AndAlso
                      (o.MAI_SKU2 = Sku2 Or Sku2 = Nothing) AndAlso
                      (o.MAI_ITEMTYPE_ID = Type Or Type = 0)
                Select o).ToList
    End Function

End Class
