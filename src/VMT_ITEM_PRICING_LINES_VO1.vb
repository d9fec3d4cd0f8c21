''' <summary>
''' Holds one item line of a price change, keeping the previous and new Decimal values side by side.
''' </summary>
Public Class VMT_ITEM_PRICING_LINES_VO1
    Public Property ITPL_ID() As Int64
    Public Property ITPL_PRICING_ID() As Int64
    Public Property ITPL_ITEM_ID() As Int64
    Public Property ITPL_ITEM_SKU() As String
    Public Property ITPL_ITEM_DESCRIPTION() As String
    Public Property ITPL_PREVIOUS_VALUE() As Decimal
    Public Property ITPL_NEW_VALUE() As Decimal
End Class
