''' <summary>
''' Links one owner to one depot. ODP_OWNER_ID and ODP_DEPOT_ID carry the two ids, and the
''' references below hold the matching rows.
''' </summary>
Public Class LORVAFEN_OWNER_DEPOTS
    Public Property ODP_ID As Long
    Public Property ODP_OWNER_ID As Long
    Public Property ODP_DEPOT_ID As Long
    Public Property ODP_STATE As String
    Public Property ODP_CREATED_BY As String
    Public Property ODP_CREATED_ON As Date
    Public Property ODP_MODIFIED_BY As String
    Public Property ODP_MODIFIED_ON As Date
    Public Property ODP_VERSION As Long
    Public Property ODP_DELETED As String

    ''' <summary>
    ''' These references are Overridable so Entity Framework can fill them when they are first read.
    ''' </summary>
    Public Overridable Property LORVAFEN_OWNERS As LORVAFEN_OWNERS
    Public Overridable Property LORVAFEN_DEPOTS As LORVAFEN_DEPOTS

End Class
