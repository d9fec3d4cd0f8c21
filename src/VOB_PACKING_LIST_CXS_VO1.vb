''' <summary>
''' Plain holder for one packing-list row: read-write auto properties only, and the two quantity
''' members are Nullable, so a missing value stays Nothing instead of reading as zero.
''' </summary>
Public Class VOB_PACKING_LIST_CXS_VO1
    Property PRO_ID As Long
    Property OBO_ID As Long
    Property OBO_CST_ID As Long
    Property OBO_SOLDTO_NAME As String
    Property OBO_SOLDTO_ADDRESS As String
    Property OBO_SOLDTO_CITY As String
    Property OBO_SHIPTO_CODE As String
    Property OBO_SHIPTO_NAME As String
    Property OBO_TRACKING_NUMBER As String
    Property OBO_INVOICE As String
    Property OBO_ORDER As String
    Property OBO_PURCHASE_ORDER As String
    Property PKO_EACH_QTY As Nullable(Of Decimal)
    Property PKO_CASE_COUNT As Nullable(Of Decimal)

End Class
