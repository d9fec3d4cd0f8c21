Imports System.Data.Entity

Public Class VinLpnItemsHistoryDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Daily stock totals of one owner at one depot from LihDateFrom to LihDateTo, both whole days;
    ''' a count or sum of 0 matches every row.
    ''' </summary>
    Public Function GetList(LihOwnerId As Long, LihDepotId As Long, LihDateFrom As Date, LihDateTo As Date, LocationCount As Long, LpnCount As Long, SkuCount As Long, LpiQtySum As Long, MaiPriceSum As Long) As List(Of VIN_LPNITEMS_HISTORY_VO1)
        Dim dayAfterTo = LihDateTo.AddDays(1)
        Return (From o In Context.VIN_LPNITEMS_HISTORY_VO1
                Where o.LIH_OWNER_ID = LihOwnerId AndAlso o.LIH_DEPOT_ID = LihDepotId AndAlso
                      o.LIH_DATE >= LihDateFrom AndAlso o.LIH_DATE < dayAfterTo AndAlso
                      (o.LOCATION_COUNT = LocationCount Or LocationCount = 0) AndAlso
                      (o.LPN_COUNT = LpnCount Or LpnCount = 0) AndAlso
                      (o.SKU_COUNT = SkuCount Or SkuCount = 0) AndAlso
                      (o.LPI_QTY_SUM = LpiQtySum Or LpiQtySum = 0) AndAlso
                      (o.MAI_PRICE_SUM = MaiPriceSum Or MaiPriceSum = 0)
                Select o).ToList
    End Function

    ''' <summary>
    ''' The stock of one owner at one depot on the day of DateFrom.
    ''' </summary>
    Public Function GetListVO2(OwnerId As Long, DepotId As Long, DateFrom As Date) As List(Of VIN_LPNITEMS_HISTORY_VO2)
        Dim day = DateFrom.Date, dayAfter = DateFrom.Date.AddDays(1)
        Return (From o In Context.VIN_LPNITEMS_HISTORY_VO2
                Where o.LIH_OWNER_ID = OwnerId AndAlso o.LIH_DEPOT_ID = DepotId AndAlso
                      o.LIH_DATE >= day AndAlso o.LIH_DATE < dayAfter
                Select o).ToList
    End Function

End Class
