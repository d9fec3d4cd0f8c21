' Loads undeleted owner depots through the supplied ReportsContext, eagerly including each depot's
' owner for filtering.
Imports System.Data.Entity

Public Class LorvafenOwnerDepotsDao

    Dim Context As ReportsContext

    Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    Public Function GetList(Optional State As String = Nothing) As List(Of LORVAFEN_OWNER_DEPOTS)

        Try
            ' When State is Nothing, the OrElse makes the state test pass for every row, so all
            ' undeleted depots come back.
            Dim result = From g In Context.LORVAFEN_OWNER_DEPOTS.Include("LORVAFEN_OWNERS")
                                    Where g.ODP_DELETED = "N" AndAlso
                                    (g.LORVAFEN_OWNERS.OWN_STATE = State OrElse State Is Nothing)

            Return result.ToList
        Catch ex As Exception
            Throw ex
        End Try

    End Function

End Class
