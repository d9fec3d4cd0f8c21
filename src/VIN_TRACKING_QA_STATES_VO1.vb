''' <summary>
''' Row shape for one change of quality state on an LPN item of one owner at one depot, holding the
''' item's LPN, SKU, lot, dates, weight, serial and quantity, the old and new state ids with their
''' text forms, the creator and time, and a text deletion flag.
''' </summary>
Public Class VIN_TRACKING_QA_STATES_VO1
    Public Property TQS_ID As Long
    Public Property TQS_OWNER_ID As Long
    Public Property TQS_DEPOT_ID As Long
    Public Property TQS_LPNITEM_ID As Long
    Public Property TQS_LPN_CODE As String
    Public Property TQS_MAI_SKU As String
    Public Property TQS_MAI_DESCRIPTION As String
    Public Property TQS_LPI_LOT As String
    Public Property TQS_LPI_CREATED_DATE As Date?
    Public Property TQS_LPI_EXPIRY_DATE As Date?
    Public Property TQS_LPI_WEIGHT As Decimal?
    Public Property TQS_LPI_SERIAL As String
    Public Property TQS_LPI_QTY As Decimal
    Public Property TQS_LPI_UOM_CODE As String
    Public Property TQS_OLD_QS_ID As Long
    Public Property TQS_OLD_QS_CODE As String
    Public Property TQS_OLD_QS_NAME As String
    Public Property TQS_NEW_QS_ID As Long
    Public Property TQS_OLD_QUALITY_STATE As String
    Public Property TQS_NEW_QUALITY_STATE As String
    Public Property TQS_CREATED_BY As String
    Public Property TQS_CREATED_ON As Date
    Public Property TQS_DELETED As String
End Class
