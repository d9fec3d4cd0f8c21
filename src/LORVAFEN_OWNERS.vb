''' <summary>
''' Holds one owner record as plain properties plus a city reference and two related collections,
''' with no logic of its own.
''' </summary>
Public Class LORVAFEN_OWNERS
    Public Property OWN_ID As Long
    Public Property OWN_UID As String
    Public Property OWN_NAME As String
    Public Property OWN_STATE As String
    Public Property OWN_PCL As String
    Public Property OWN_EMAIL As String
    Public Property OWN_PHONE1 As String
    Public Property OWN_PHONE2 As String
    Public Property OWN_ADDRESS As String
    Public Property OWN_CONTACT As String
    Public Property OWN_CITY_ID As Long
    Public Property OWN_CREATED_BY As String
    ''' <summary>
    ''' Date is a value type, so an unset timestamp reads as Date.MinValue, not Nothing.
    ''' </summary>
    Public Property OWN_CREATED_ON As Date
    Public Property OWN_MODIFIED_BY As String
    Public Property OWN_MODIFIED_ON As Date
    Public Property OWN_VERSION As Long
    Public Property OWN_DELETED As String
    Public Property OWN_CODE As String
    Public Property OWN_EAN13 As String
    Public Property OWN_LOGO As Byte()

    Public Overridable Property LORVAFEN_CITIES As LORVAFEN_CITIES
    ''' <summary>
    ''' Starts as an empty HashSet so items can be added without a Nothing check; OWN_LOGO, by
    ''' contrast, starts as Nothing.
    ''' </summary>
    Public Overridable Property LORVAFEN_OWNER_DEPOTS As ICollection(Of LORVAFEN_OWNER_DEPOTS) = New HashSet(Of LORVAFEN_OWNER_DEPOTS)
    Public Overridable Property LORVAFEN_OUTBOUND_TYPES As ICollection(Of LORVAFEN_OUTBOUND_TYPES) = New HashSet(Of LORVAFEN_OUTBOUND_TYPES)

End Class
