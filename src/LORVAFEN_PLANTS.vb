''' <summary>
''' Holds one plant record as plain properties plus a city reference and a depot collection, with no
''' logic of its own.
''' </summary>
Public Class LORVAFEN_PLANTS
    Public Property PLT_ID As Long
    Public Property PLT_CODE As String
    Public Property PLT_NAME As String
    Public Property PLT_CONTACT As String
    ''' <summary>
    ''' Kept as a separate Long; nothing in this class keeps it in step with the LORVAFEN_CITIES
    ''' reference.
    ''' </summary>
    Public Property PLT_CITY_ID As Long
    Public Property PLT_ADDRESS As String
    Public Property PLT_PHONE1 As String
    Public Property PLT_PHONE2 As String
    Public Property PLT_EMAIL As String
    Public Property PLT_STATE As String
    Public Property PLT_CREATED_BY As String
    Public Property PLT_CREATED_ON As Date
    Public Property PLT_MODIFIED_BY As String
    Public Property PLT_MODIFIED_ON As Date
    Public Property PLT_VERSION As Long
    Public Property PLT_DELETED As String

    Public Overridable Property LORVAFEN_CITIES As LORVAFEN_CITIES
    ''' <summary>
    ''' Starts empty rather than Nothing.
    ''' </summary>
    Public Overridable Property LORVAFEN_DEPOTS As ICollection(Of LORVAFEN_DEPOTS) = New HashSet(Of LORVAFEN_DEPOTS)

End Class
