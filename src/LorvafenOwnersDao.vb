Imports System.Data.Entity

Public Class LorvafenOwnersDao

    ''' <summary>
    ''' Supplied by the caller; this class stores it but never creates or disposes it.
    ''' </summary>
    Dim Context As ReportsContext

    Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' An owner qualifies only if it is not flagged deleted and at least one of its non-deleted
    ''' depot links points at DepotId, so an owner with several matching links still appears once.
    ''' </summary>
    Public Function GetListByDepot(DepotId As Long, Optional State As String = Nothing) As List(Of LORVAFEN_OWNERS)

        Try
            ' Returns the active owners linked to the depot; a Nothing state returns all of them.
            Dim result = From o In Context.LORVAFEN_OWNERS
                                    Where o.OWN_DELETED = "N" AndAlso
                                    o.LORVAFEN_OWNER_DEPOTS.Any(Function(d) d.ODP_DEPOT_ID = DepotId AndAlso d.ODP_DELETED = "N") AndAlso
                                    (o.OWN_STATE = State OrElse State Is Nothing)
                                    Order By o.OWN_NAME.ToLower
                                    Select o

            Return result.ToList
        Catch ex As Exception
            Throw ex
        End Try

    End Function

End Class
