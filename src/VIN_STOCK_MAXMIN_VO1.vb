''' <summary>
''' Row shape pairing one LPN's stock line (lot, expiry, quantity and its unit) with its item's two
''' SKUs, description, type and optional minimum and maximum stock limits; the nullable properties
''' hold values that may be missing.
''' </summary>
Public Class VIN_STOCK_MAXMIN_VO1
    Public Property LPN_ID As Long
    Public Property LPN_OWNER_ID As Long
    Public Property LPN_DEPOT_ID As Long
    Public Property LPN_CODE As String
    Public Property LPN_CODE_PARENT As String
    Public Property MAI_SKU As String
    Public Property MAI_SKU2 As String
    Public Property MAI_DESCRIPTION As String
    Public Property MAI_STOCK_MIN As Long?
    Public Property MAI_STOCK_MAX As Long?
    Public Property LPI_LOT As String
    Public Property LPI_EXPIRY_DATE As Date?
    Public Property LPI_QTY As Decimal
    Public Property LPI_UOM_ID As Long
    Public Property UOM_DESCRIPTION As String
    Public Property MQE_VALUE As Decimal?
    Public Property MAI_ITEMTYPE_ID As Long
    Public Property ITT_DESCRIPTION As String
End Class
