''' <summary>
''' Plain data record keyed by owner, depot and date, holding five nullable decimal counts and sums,
''' with no logic beyond auto-implemented properties.
''' </summary>
Public Class VIN_LPNITEMS_HISTORY_VO1

    Public Property LIH_OWNER_ID As Long
    Public Property LIH_DEPOT_ID As Long
    Public Property LIH_DATE As Date
    Public Property LOCATION_COUNT As Decimal?
    Public Property LPN_COUNT As Decimal?
    Public Property SKU_COUNT As Decimal?
    Public Property LPI_QTY_SUM As Decimal?
    Public Property MAI_PRICE_SUM As Decimal?

End Class
