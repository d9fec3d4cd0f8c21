Imports System.Data.Entity

Public Class LorvafenPlantsDao

    Dim Context As ReportsContext

    Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Sorting by the lowercased name makes the order ignore letter case, so "alpha" comes before
    ''' "Beta".
    ''' </summary>
    Public Function GetList(Optional State As String = Nothing) As List(Of LORVAFEN_PLANTS)

        Try
            ' Returns active plants; a Nothing state skips the state filter.
            Dim result = From o In Context.LORVAFEN_PLANTS
                                    Where o.PLT_DELETED = "N" AndAlso
                                    (o.PLT_STATE = State OrElse State Is Nothing)
                                    Order By o.PLT_NAME.ToLower
                                    Select o

            ' The query runs against the database only here, when ToList enumerates it, so query
            ' failures arise inside the Try.
            Return result.ToList
        Catch ex As Exception
            Throw ex
        End Try

    End Function

End Class
