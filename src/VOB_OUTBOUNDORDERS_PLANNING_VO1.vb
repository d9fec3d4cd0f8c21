''' <summary>
''' Flat holder for one row of planning data, with auto-implemented read-write properties and no
''' logic, so whatever fills it decides which values are set. Value-type members such as the ids,
''' quantities and order date default to zero or DateTime.MinValue when unset, while the Nullable
''' ones can stay Nothing.
''' </summary>
Public Class VOB_OUTBOUNDORDERS_PLANNING_VO1
    Property OBO_OWNER_ID As Long
    Property OWN_NAME As String
    Property OBO_DEPOT_ID As Long
    Property DPT_CODE As String
    Property DPT_NAME As String
    Property TPS_ID As Nullable(Of Long)
    Property OBO_ID As Long
    Property OBO_ORDER As String
    Property OBO_ORDER2 As String
    Property OBO_INVOICE As String
    Property OBO_TRACKING_NUMBER As String
    Property OBO_ORDER_DATE As DateTime
    Property TPS_CONFIRMATION_DATE As Nullable(Of DateTime)
    Property OBO_STATE As String
    Property OOS_DESCRIPTION As String
    Property OBT_CODE2 As String
    Property OBT_DESCRIPTION As String
    Property CST_CODE As String
    Property CST_NAME As String
    Property CIT_NAME As String
    Property STR_NAME As String
    Property OBO_STORE_TOWN As String
    Property OBO_STORE_NEIGHBORHOOD As String
    Property OBO_STORE_ADDRESS As String
    Property OBO_STORE_PHONE As String
    Property MAI_SKU As String
    Property MAI_DESCRIPTION As String
    Property ITT_DESCRIPTION As String
    Property ITC_DESCRIPTION As String
    Property OOL_QTY As Decimal
    Property OOL_QTY_BOOKED As Decimal
    Property OOL_QTY_DELIVERY As Decimal
    ''' <summary>
    ''' Price, weight and volume are Nullable, so code that sums or multiplies them must treat
    ''' Nothing apart from zero, or a missing value will be counted as none.
    ''' </summary>
    Property OOL_PRICETAX As Nullable(Of Decimal)
    Property ITU_WEIGHT_VALUE As Nullable(Of Decimal)
    Property ITU_VOLUME_VALUE As Nullable(Of Decimal)
    Property TTC_PLATE As String
    Property TRK_NAME As String
    Property CRR_NAME As String

End Class
