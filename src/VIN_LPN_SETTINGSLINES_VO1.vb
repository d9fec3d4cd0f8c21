''' <summary>
''' Plain data record for one line under a parent setting, identified by LSL_ID and
''' LSL_LPNSETTING_ID. Item, location and LPN references are nullable Longs kept beside their text
''' forms, so a missing reference is Nothing rather than zero. Quantities before, changed and after,
''' plus price, taxes and price-with-tax, are non-nullable decimals that default to zero, and
''' nothing here derives or checks one from the others.
''' </summary>
Public Class VIN_LPN_SETTINGSLINES_VO1

    Public Property LSL_ID As Long
    Public Property LSL_LPNSETTING_ID As Long
    Public Property LSL_LPNITEM_ID As Long?
    Public Property LSL_LOCATION_TYPE As String
    Public Property LSL_LOCATION_ID As Long?
    Public Property LSL_LOCATION As String
    Public Property LSL_LPN_ID As Long?
    Public Property LSL_LPN_CODE As String
    Public Property LSL_ITEM_ID As Long
    Public Property LSL_ITEM_SKU As String
    Public Property LSL_ITEM_DESCRIPTION As String
    Public Property LSL_ITEM_PRICE As Decimal
    Public Property LSL_ITEM_QA_STATE_ID As Long
    Public Property LSL_ITEM_QA_STATE_NAME As String
    Public Property LSL_ITEM_LOT As String
    Public Property LSL_ITEM_EXPIRY_DATE As Date?
    Public Property LSL_ITEM_CREATED_DATE As Date?
    Public Property LSL_ITEM_SERIAL As String
    Public Property LSL_QTY_BEFORE As Decimal
    Public Property LSL_QTY As Decimal
    Public Property LSL_QTY_AFTER As Decimal
    Public Property LSL_UOM_ID As Long
    Public Property LSL_UOM_DESCRIPTION As String
    Public Property LSL_PRICE As Decimal
    Public Property LSL_TAXES As Decimal
    Public Property LSL_PRICETAX As Decimal
    Public Property LSL_PACKAGING As Decimal?
    Public Property LSL_ITEM_WEIGHT As Decimal?

End Class
