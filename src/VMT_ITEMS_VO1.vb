''' <summary>
''' Row shape of one owner's item, with two SKUs, description, type id and name, optional minimum
''' and maximum stock, and text state and deletion flags.
''' </summary>
Public Class VMT_ITEMS_VO1
    Public Property MAI_ID As Long
    Public Property MAI_OWNER_ID As Long
    Public Property MAI_SKU As String
    Public Property MAI_SKU2 As String
    Public Property MAI_DESCRIPTION As String
    Public Property MAI_ITEMTYPE_ID As Long
    Public Property ITT_DESCRIPTION As String
    Public Property MAI_STOCK_MIN As Long?
    Public Property MAI_STOCK_MAX As Long?
    Public Property MAI_STATE As String
    Public Property MAI_DELETED As String
End Class
