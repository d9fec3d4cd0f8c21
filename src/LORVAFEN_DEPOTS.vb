''' <summary>
''' Holds one depot row, tied to one plant through DPT_PLANT_ID and the LORVAFEN_PLANTS reference,
''' and to its owner links and outbound types. LorvafenDepotsDao lists only rows whose DPT_DELETED
''' is "N".
''' </summary>
Public Class LORVAFEN_DEPOTS
    Public Property DPT_ID As Long
    Public Property DPT_CODE As String
    Public Property DPT_NAME As String
    Public Property DPT_PLANT_ID As Long
    Public Property DPT_STATE As String
    Public Property DPT_CREATED_BY As String
    Public Property DPT_CREATED_ON As Date
    Public Property DPT_MODIFIED_BY As String
    Public Property DPT_MODIFIED_ON As Date
    Public Property DPT_VERSION As Long
    Public Property DPT_DELETED As String

    ''' <summary>
    ''' The navigation members are Overridable so Entity Framework proxies can load them on first
    ''' read. The collections start empty rather than Nothing.
    ''' </summary>
    Public Overridable Property LORVAFEN_PLANTS As LORVAFEN_PLANTS
    Public Overridable Property LORVAFEN_OWNER_DEPOTS As ICollection(Of LORVAFEN_OWNER_DEPOTS) = New HashSet(Of LORVAFEN_OWNER_DEPOTS)
    Public Overridable Property LORVAFEN_OUTBOUND_TYPES As ICollection(Of LORVAFEN_OUTBOUND_TYPES) = New HashSet(Of LORVAFEN_OUTBOUND_TYPES)

End Class
