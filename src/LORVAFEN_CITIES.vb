''' <summary>
''' Holds one city row, the kind of item the login form's city list shows. Its two collections link
''' the city to the owners and plants recorded under it.
''' </summary>
Public Class LORVAFEN_CITIES
    Public Property CIT_ID As Long
    Public Property CIT_CODE As String
    Public Property CIT_NAME As String
    Public Property CIT_STATE As String
    Public Property CIT_CREATED_BY As String
    Public Property CIT_CREATED_ON As Date
    Public Property CIT_MODIFIED_BY As String
    Public Property CIT_MODIFIED_ON As Date
    Public Property CIT_VERSION As Long
    Public Property CIT_DELETED As String

    ''' <summary>
    ''' Both collections start as empty HashSets, so a new city can be added to without a Nothing
    ''' check.
    ''' </summary>
    Public Overridable Property LORVAFEN_OWNERS As ICollection(Of LORVAFEN_OWNERS) = New HashSet(Of LORVAFEN_OWNERS)
    Public Overridable Property LORVAFEN_PLANTS As ICollection(Of LORVAFEN_PLANTS) = New HashSet(Of LORVAFEN_PLANTS)

End Class
