''' <summary>
''' Holds one flattened record whose TTC_* fields sit beside CRR_*, TRK_*, PLT_*, OWN_* and VHT_*
''' fields in the same object. The class only stores values; it does no lookups, checks or
''' conversions. Nothing ties the TTC_* ids to the matching PLT_ID or other keys, so callers must
''' fill them consistently.
''' </summary>
Public Class VMT_TRAFFIC_CONTROL_VO1
    Public Property TTC_ID As Long
    Public Property TTC_CARRIER_ID As Long
    Public Property TTC_TRUCKER_ID As Long
    Public Property TTC_PLANT_ID As Long
    Public Property TTC_PLATE As String
    Public Property TTC_DATE As Date
    ''' <summary>
    ''' TTC_DATE always holds a value, but both check times are nullable, so a record can exist with
    ''' neither time set.
    ''' </summary>
    Public Property TTC_CHECK_IN As Nullable(Of Date)
    Public Property TTC_CHECK_OUT As Nullable(Of Date)
    Public Property TTC_VERSION As Long
    Public Property TTC_STATE As String
    ''' <summary>
    ''' State and deleted flags are strings, not Booleans, so their meaning depends on the values
    ''' stored.
    ''' </summary>
    Public Property TTC_DELETED As String
    Public Property CRR_UID As String
    Public Property CRR_NAME As String
    Public Property CRR_STATE As String
    Public Property CRR_DELETED As String
    Public Property TRK_UID As String
    Public Property TRK_NAME As String
    Public Property TRK_STATE As String
    Public Property TRK_DELETED As String
    Public Property PLT_ID As Long
    Public Property PLT_CODE As String
    Public Property PLT_NAME As String
    Public Property PLT_STATE As String
    Public Property PLT_DELETED As String
    ''' <summary>
    ''' Only this key and VHT_ID are nullable among the ids, so this link can be absent.
    ''' </summary>
    Public Property CRR_OWNER_ID As Nullable(Of Long)
    Public Property OWN_NAME As String
    Public Property OWN_DELETED As String
    Public Property OWN_UID As String
    Public Property OWN_PCL As String
    Public Property OWN_ADDRESS As String
    Public Property TTC_TRAILER_PLATE As String
    Public Property TTC_CONTAINER As String
    Public Property VHT_ID As Nullable(Of Long)
    Public Property VHT_NAME As String
End Class
