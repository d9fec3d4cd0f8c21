''' <summary>
''' Header of a price change for one owner and depot, with its date, state and notes.
''' </summary>
Public Class VMT_ITEM_PRICING_VO1
    Public Property ITPR_ID() As Int64
    Public Property ITPR_OWNER_ID() As Int64
    Public Property ITPR_DEPOT_ID() As Int64
    Public Property ITPR_DESCRIPTION() As String
    Public Property ITPR_DATE() As DateTime
    Public Property ITPR_STATE() As String
    Public Property ITPR_NOTES() As String
    ''' <summary>
    ''' This is nullable, so an unset value stays Nothing rather than 0.
    ''' </summary>
    Public Property ITPR_LINES() As Nullable(Of Decimal)
End Class
