''' <summary>
''' Plain data record keyed by owner, depot and date that pairs item text fields with nullable
''' decimal volume, quantity and total values; TOTAL is stored as given, never computed from the
''' other fields.
''' </summary>
Public Class VIN_LPNITEMS_HISTORY_VO2

    Public Property LIH_OWNER_ID As Long
    Public Property LIH_DEPOT_ID As Long
    Public Property LIH_DATE As Date
    Public Property MAI_SKU As String
    Public Property MAI_DESCRIPTION As String
    Public Property ITT_DESCRIPTION As String
    Public Property ITC_NAME As String
    Public Property ITU_VOLUME_VALUE As Decimal?
    Public Property ITU_VOLUME_UOM_CODE As String
    Public Property LPI_EACH_QTY As Decimal?
    Public Property UOM_DESCRIPTION As String
    Public Property TOTAL As Decimal?

End Class
