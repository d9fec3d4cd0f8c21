''' <summary>
''' Plain holder whose fields carry several prefixes, with no behaviour.
''' </summary>
Public Class VOB_BACKORDER_VO1

    Public Property OBO_ID As Long
    Public Property OBO_ORDER As String

    Public Property CST_NAME As String

    Public Property STR_NAME As String
    Public Property MAI_SKU As String
    Public Property MAI_DESCRIPTION As String
    ''' <summary>
    ''' All three quantities are nullable; check HasValue before arithmetic.
    ''' </summary>
    Public Property OOL_QTY As Nullable(Of Decimal)

    Public Property LPI_QTY As Nullable(Of Decimal)
    Public Property LPI_QTY_AVAILABLE As Nullable(Of Decimal)

End Class
