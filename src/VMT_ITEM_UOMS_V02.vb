''' <summary>
''' Property names are the grid's sort names, so they must match the columns exactly.
''' </summary>
Public Class VMT_ITEM_UOMS_V02
    ''' <summary>
    ''' VmtItemsUomsDao filters on MAI_OWNER_ID and MAI_SKU, and with no sort expression it orders
    ''' by MAI_SKU and then UOM_CODE.
    ''' </summary>
    Public Property MAI_ID As Long
    Public Property MAI_OWNER_ID As Long
    Public Property MAI_SKU As String
    Public Property MAI_SKU2 As String
    Public Property MAI_DESCRIPTION As String
    ''' <summary>
    ''' UOM_CODE is also the second key of the DAO's default order, so renaming it breaks that
    ''' fallback sort as well as grid sorting.
    ''' </summary>
    Public Property UOM_CODE As String
    Public Property UOM_DESCRIPTION As String
    Public Property ITU_DENOMINATOR_VALUE As Decimal
    Public Property ITU_NUMERATOR_VALUE As Decimal
    Public Property ITU_EACH_VALUE As Decimal
    Public Property ITU_LENGTH_VALUE As Decimal
    Public Property ITU_WIDTH_VALUE As Decimal
    Public Property ITU_HEIGHT_VALUE As Decimal
    Public Property UOM_DIMENSION_CODE As String
    Public Property UOM_DIMENSION_DESCRIPTION As String
    Public Property ITU_VOLUME_VALUE As Decimal
    ''' <summary>
    ''' The VOLUMEN spelling is part of the sort name and must stay as written to keep matching its
    ''' column.
    ''' </summary>
    Public Property UOM_VOLUMEN_CODE As String
    Public Property UOM_VOLUMEN_DESCRIPTION As String
    Public Property ITU_WEIGHT_VALUE As Decimal
    Public Property UOM_WEIGHT_CODE As String
    Public Property UOM_WEIGHT_DESCRIPTION As String
    Public Property ITU_UNITS_PALLET_VALUE As Decimal
    Public Property ITU_EAN_CODE As String
End Class
