' Holds one outbound-order state row: a code and description, audit fields, a version number, a
' string deletion flag and an optional sequence.
Imports System.ComponentModel.DataAnnotations

Public Class LORVAFEN_OUTBOUNDORDER_STATES
    Public Property OOS_CODE As String
    Public Property OOS_DESCRIPTION As String
    Public Property OOS_CREATED_BY As String
    Public Property OOS_CREATED_ON As DateTime
    Public Property OOS_MODIFIED_BY As String
    Public Property OOS_MODIFIED_ON As DateTime
    Public Property OOS_VERSION As Int64
    Public Property OOS_DELETED As String
    ''' <summary>
    ''' This is nullable, so a state can have no sequence, and readers must check HasValue first.
    ''' </summary>
    Public Property OOS_SEQUENCE As Int64?
End Class
