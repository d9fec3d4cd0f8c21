Imports System.Data.Entity

Public Class VinInvtExpiringItemsDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Expiring stock of one owner at one depot. An empty text, an item id of 0 or a Nothing
    ''' value matches every row; DaysLeft and DaysLeftToOutbound keep the rows with at most that
    ''' many days left.
    ''' </summary>
    Public Function GetList(LpnCode As String, LpnOwnerId As Long, LpntDepotId As Long, LpiItemId As Long, MaiSku As String, MaiSku2 As String, MaiDescription As String, LpiExpiryDate As Date?, EmitMarginValue As Decimal?, DaysLeft As Decimal?, DaysLeftToOutbound As Decimal?) As List(Of VIN_INVT_EXPIRING_ITEMS_VO1)
        Return (From o In Context.VIN_INVT_EXPIRING_ITEMS_VO1
                Where o.LPN_OWNER_ID = LpnOwnerId AndAlso o.LPN_DEPOT_ID = LpntDepotId AndAlso
                      (o.LPN_CODE = LpnCode Or LpnCode = Nothing) AndAlso
                      (o.LPI_ITEM_ID = LpiItemId Or LpiItemId = 0) AndAlso
                      (o.MAI_SKU = MaiSku Or MaiSku = Nothing) AndAlso
                      (o.MAI_SKU2 = MaiSku2 Or MaiSku2 = Nothing) AndAlso
                      (o.MAI_DESCRIPTION.ToUpper.Contains(MaiDescription.ToUpper) Or MaiDescription = Nothing) AndAlso
                      (o.LPI_EXPIRY_DATE = LpiExpiryDate Or LpiExpiryDate Is Nothing) AndAlso
                      (o.EMIT_MARGIN_VALUE = EmitMarginValue Or EmitMarginValue Is Nothing) AndAlso
                      (o.DAYS_LEFT <= DaysLeft Or DaysLeft Is Nothing) AndAlso
                      (o.DAYS_LEFT_TO_OUTBOUND <= DaysLeftToOutbound Or DaysLeftToOutbound Is Nothing)
                Select o).ToList
    End Function

End Class
