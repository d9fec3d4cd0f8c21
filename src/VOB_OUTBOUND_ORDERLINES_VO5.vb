''' <summary>
''' Holds one outbound order line as plain auto-implemented properties with no logic: Long keys,
''' text for order codes and descriptions, and the Decimal quantities OOL_QTY, OOL_QTY_BOOKED and
''' OOL_QTY_PICKED. Nothing checks that these quantities agree, unset strings stay Nothing and unset
''' numbers stay zero.
''' </summary>
Public Class VOB_OUTBOUND_ORDERLINES_VO5
    Public Property OBO_ID As Long
    Public Property OBO_OWNER_ID As Long
    Public Property OBO_DEPOT_ID As Long
    Public Property OOL_UOM_ID As Long
    Public Property OOL_ITEM_ID As Long
    Public Property OBT_ID As Long
    Public Property OBO_ORDER As String
    Public Property OBO_ORDER2 As String
    Public Property OBT_DESCRIPTION As String
    Public Property MAI_SKU As String
    Public Property MAI_DESCRIPTION As String
    Public Property UOM_DESCRIPTION As String
    Public Property OOL_QTY As Decimal
    Public Property OOL_QTY_BOOKED As Decimal
    Public Property OOL_QTY_PICKED As Decimal
    Public Property OOL_REFERENCE As String
    Public Property OOL_REFERENCE2 As String
    Public Property OOL_NOTES As String
    Public Property OOL_REFERENCE3 As String
End Class
