' Three data classes that hold only auto-implemented properties and have no methods, each carrying
' one row of a report result. Nothing in them checks, computes or links one class to another, so
' whatever fills them decides every value.
#Region "Phrama Reports views"

Public Class VIN_INVT_EXPIRING_ITEMS_VO1

    Public Property LPI_ID As Long
    Public Property LPI_LOT As String
    Public Property LPI_QTY As Decimal
    Public Property LPN_CODE As String
    Public Property LPN_OWNER_ID As Long
    Public Property LPN_DEPOT_ID As Long
    Public Property LPI_ITEM_ID As Long
    Public Property MAI_SKU As String
    Public Property MAI_SKU2 As String
    Public Property MAI_DESCRIPTION As String
    ''' <summary>
    ''' Expiry is a nullable Date here but a String in VIN_ITEM_RECALL_VO1, so code that shares
    ''' expiry handling between the two must convert.
    ''' </summary>
    Public Property LPI_EXPIRY_DATE As Date?
    Public Property LPI_CREATED_DATE As Date?
    ''' <summary>
    ''' These nullable Decimal fields stay Nothing when the source gives no value, unlike LPI_QTY,
    ''' which defaults to zero.
    ''' </summary>
    Public Property EMIT_MARGIN_VALUE As Decimal?
    Public Property DAYS_LEFT As Decimal?
    Public Property DAYS_LEFT_TO_OUTBOUND As Decimal?
    Public Property QST_ID As Decimal
    Public Property QST_CODE As String
    Public Property QST_NAME As String

End Class

Public Class VIN_ITEM_RECALL_VO1
    Public Property TRL_ID As Long
    Public Property TRL_OWNER_ID As Long
    Public Property TRL_DEPOT_ID As Long
    Public Property MAI_SKU As String
    Public Property MAI_SKU2 As String
    Public Property MAI_DESCRIPTION As String
    Public Property LPN_ID As Long
    Public Property LPN_CODE As String
    Public Property LPI_LOT As String
    Public Property LPI_EXPIRY_DATE As String
    Public Property ORDER_TYPE As String
    Public Property TRL_DOCUMENT As String
    Public Property TRL_DOCUMENT2 As String
    Public Property TRL_PURCHASE_ORDER As String
    Public Property TRL_INVOICE As String
    ''' <summary>
    ''' Date and time are held apart: the date is nullable, while the time is free text with no
    ''' format enforced here.
    ''' </summary>
    Public Property TRL_DATE_TRACKING As Nullable(Of DateTime)
    Public Property TRL_TIME_TRACKING As String
    Public Property TRL_QTY As Decimal
    Public Property TRL_QTY_PACKING As Decimal?
    Public Property TRL_PRICE As Decimal?
    Public Property OBO_ORDER2 As String
    Public Property CST_CODE As String
    Public Property TRL_USER As String

End Class

Public Class VIN_LPN_SETTINGS_VO1
    Public Property LST_ID As Long
    Public Property LST_DOCUMENT As String
    Public Property LST_NOTES As String
    Public Property LST_OWNER_ID As Long
    Public Property LST_DEPOT_ID As Long
    Public Property LST_STATE As String
    ''' <summary>
    ''' Non-nullable, so an unset value reads as Date.MinValue rather than Nothing.
    ''' </summary>
    Public Property LST_DATE As Date
    Public Property LST_CREATED_BY As String
    Public Property LST_CREATED_ON As Date
End Class


#End Region
