''' <summary>
''' Carries one flat row of auto-implemented properties with no behaviour, mixing order-level values
''' such as order codes, names, tracking number and dates with PSL_ item values such as SKU, lot,
''' serial, quantities and price. Only PSL_CREATED_DATE, PSL_EXPIRY_DATE and PSL_QTY_SC are
''' Nullable, so only they can hold Nothing for a missing value. When unset, the plain Date
''' properties hold Date.MinValue, and the plain Decimal and Long properties hold zero.
''' </summary>
Public Class VOB_OUTBOUND_PACKINGSLIP_VO2
    Public Property OBO_OWNER_ID As Long
    Public Property OBO_DEPOT_ID As Long
    Public Property TPS_ID As Long
    Public Property OBO_ID As Long
    Public Property OBO_ORDER As String
    Public Property OBO_ORDER2 As String
    Public Property OBO_PURCHASE_ORDER As String
    Public Property OBO_INVOICE As String
    Public Property CST_NAME As String
    Public Property STR_NAME As String
    Public Property CRR_NAME As String
    Public Property TTC_PLATE As String
    Public Property OBO_TRACKING_NUMBER As String
    Public Property OBO_ORDER_DATE As Date
    Public Property TPS_DATE As Date
    Public Property OBT_CODE As String
    Public Property OBO_CREATED_BY As String

    Public Property PSL_ITEM_ID As Long
    Public Property PSL_ITEM_SKU As String
    Public Property PSL_ITEM_DESCRIPTION As String
    Public Property PSL_LOT As String
    Public Property PSL_CREATED_DATE As Nullable(Of Date)
    Public Property PSL_EXPIRY_DATE As Nullable(Of Date)
    Public Property PSL_SERIAL As String
    Public Property PSL_QTY_PR As Decimal
    Public Property PSL_QTY_SC As Nullable(Of Decimal)
    Public Property PSL_ITEM_PACKAGING As Long
    Public Property PSL_PRICE As Decimal

End Class
