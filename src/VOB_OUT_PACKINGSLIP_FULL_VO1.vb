' A plain data holder made only of auto-implemented public properties with no logic, so callers
' set and read each value directly, with no validation and no required order. Properties are
' grouped by name prefix (TPS_, OBO_, PSL_, OWN_ and others), which puts header-level and
' line-level values side by side in one flat object.
Imports System

Public Class VOB_OUT_PACKINGSLIP_FULL_VO1
    Public Property TPS_ID As Long
    Public Property TPS_DATE As Date
    Public Property TPS_ORDER_TYPE As String
    Public Property TPS_ORDER_ID As Long
    Public Property TPS_OWNER_ID As Long
    Public Property TPS_DEPOT_ID As Long
    Public Property TPS_PLATFORM_ID As Long
    ''' <summary>
    ''' Being Nullable(Of Long), this can be Nothing, and reading .Value without first checking
    ''' HasValue throws InvalidOperationException.
    ''' </summary>
    Public Property TPS_TRAFICCONTROL_ID As Nullable(Of Long)
    Public Property TPS_NOTES As String
    Public Property TPS_STATE As String
    Public Property OBO_ID As Long
    Public Property OBO_OUTBOUNDTYPE_ID As Long
    Public Property OBT_DESCRIPTION As String
    Public Property OBO_ORDER As String
    Public Property OBO_ORDER2 As String
    Public Property OBO_PURCHASE_ORDER As String
    Public Property TTC_PLATE As String
    Public Property TRK_NAME As String
    Public Property PTF_DESCRIPTION As String
    Public Property CST_NAME As String
    Public Property CST_UID As String
    Public Property STR_CODE As String
    Public Property STR_NAME As String
    Public Property STR_ADDRESS As String
    Public Property CIT_NAME As String
    Public Property OWN_NAME As String
    Public Property OWN_UID As String
    Public Property OWN_ADDRESS As String
    Public Property OWN_PHONE1 As String
    Public Property OWN_PHONE2 As String
    Public Property POL_OUTBOUNDORDER_ID As Long
    ''' <summary>
    ''' CASES and PCL_WEIGHT are nullable, so a missing value stays distinct from zero.
    ''' </summary>
    Public Property CASES As Nullable(Of Decimal)
    Public Property PCL_WEIGHT As Nullable(Of Long)
    Public Property PRO_IDS As String
    Public Property MAI_ID As Long
    Public Property MAI_DESCRIPTION As String
    Public Property MAI_SKU As String
    Public Property MAI_SKU2 As String
    Public Property PSL_LOT As String
    ''' <summary>
    ''' These nullable dates default to Nothing, whereas the non-nullable TPS_DATE defaults to
    ''' Date.MinValue when unset.
    ''' </summary>
    Public Property PSL_CREATED_DATE As Nullable(Of Date)
    Public Property PSL_EXPIRY_DATE As Nullable(Of Date)
    Public Property PSL_SERIAL As String
    Public Property PSL_QST_CODE As String
    ''' <summary>
    ''' Non-nullable Decimal defaults to 0, so an unassigned price or primary quantity looks the
    ''' same as an explicit zero.
    ''' </summary>
    Public Property PSL_PRICETAX As Decimal
    Public Property PSL_QTY_PR As Decimal
    Public Property PSL_QTY_SC As Nullable(Of Decimal)
    Public Property PSL_UOM_PR As String
    Public Property ITT_DESCRIPTION As String
    Public Property ITT_CODE As String
    Public Property OBO_STORE_TOWN As String
    Public Property OBO_STORE_NEIGHBORHOOD As String
    Public Property CST_PHONE1 As String
    Public Property OBO_STORE_PHONE As String
End Class
