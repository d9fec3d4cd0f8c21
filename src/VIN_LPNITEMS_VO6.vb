''' <summary>
''' Plain data record for one item under an owner and depot, holding text descriptions and nullable
''' decimal quantity and M3 figures, with no logic.
''' </summary>
Public Class VIN_LPNITEMS_VO6

    Public Property MAI_ID As Long
    Public Property LPN_OWNER_ID As Long
    Public Property LPN_DEPOT_ID As Long
    Public Property MAI_SKU As String
    Public Property MAI_DESCRIPTION As String
    Public Property ITT_DESCRIPTION As String
    Public Property ITC_DESCRIPTION As String
    Public Property ITU_M3 As Decimal?
    Public Property LPI_QTY As Decimal?
    Public Property LPI_M3 As Decimal?

End Class
