''' <summary>
''' Holds one record of connection settings (host name, port kept as a string, service name, user
''' name and password), tied to an owner and a depot by numeric id. It also carries audit fields, a
''' version number and a string deletion flag, all as plain read-write properties with no checks.
''' </summary>
Public Class LORVAFEN_INTERFACE_DS
    Public Property IDS_ID() As Int64
    Public Property IDS_CODE() As String
    Public Property IDS_NAME() As String
    Public Property IDS_OWNER_ID() As Int64
    Public Property IDS_DEPOT_ID() As Int64
    Public Property IDS_HOSTNAME() As String
    Public Property IDS_PORT() As String
    Public Property IDS_SERVICE_NAME() As String
    Public Property IDS_USERNAME() As String
    Public Property IDS_PASSWORD() As String
    Public Property IDS_CREATED_BY() As String
    Public Property IDS_CREATED_ON() As Date
    Public Property IDS_MODIFIED_BY() As String
    Public Property IDS_MODIFIED_ON() As Date
    Public Property IDS_VERSION() As Int64
    Public Property IDS_DELETED() As String
End Class
