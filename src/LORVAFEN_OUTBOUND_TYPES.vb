' Holds one outbound type row with a numeric id, a code, a second code, a description and a state
' string. It is scoped to an owner and a depot by id and carries audit, version and deletion
' fields.
Imports System.ComponentModel.DataAnnotations

Public Class LORVAFEN_OUTBOUND_TYPES
    Public Property OBT_ID As Int64
    Public Property OBT_CODE As String
    Public Property OBT_DESCRIPTION As String
    Public Property OBT_OWNER_ID As Int64
    Public Property OBT_DEPOT_ID As Int64
    Public Property OBT_STATE As String
    Public Property OBT_CREATED_BY As String
    Public Property OBT_CREATED_ON As DateTime
    Public Property OBT_MODIFIED_BY As String
    Public Property OBT_MODIFIED_ON As DateTime
    Public Property OBT_VERSION As Int64
    Public Property OBT_DELETED As String
    Public Property OBT_CODE2 As String

    ''' <summary>
    ''' These overridable object references sit beside the numeric depot and owner ids above, and
    ''' nothing in this class keeps the two in step.
    ''' </summary>
    Public Overridable Property LORVAFEN_DEPOTS As LORVAFEN_DEPOTS
    Public Overridable Property LORVAFEN_OWNERS As LORVAFEN_OWNERS
End Class
