''' <summary>
''' Holds one received container line: its order, invoice, plate and container, the item's SKU and
''' description, and the quantities. TPS_DATE is the value TibInboundContainersDao compares with the
''' date range.
''' </summary>
Public Class TIB_INBOUND_CONTAINERS_VO1
    Public Property IOL_ID As Long
    Public Property TPS_ID As Long
    Public Property TPS_DATE As Date
    Public Property IBO_ORDER As String
    Public Property IBO_INVOICE As String
    Public Property TTC_PLATE As String
    Public Property TTC_CONTAINER As String
    Public Property MAI_SKU As String
    Public Property MAI_DESCRIPTION As String
    Public Property IOL_QTY As Decimal
    ''' <summary>
    ''' The CS quantities are nullable and may be Nothing, unlike IOL_QTY and IOL_QTY_RECEIVED.
    ''' </summary>
    Public Property IOL_QTY_CS As Decimal?
    Public Property IOL_QTY_RECEIVED As Decimal
    Public Property IOL_QTY_RECEIVED_CS As Decimal?
End Class
