Imports System.Data.Entity

Public Class LorvafenDepotsDao

    ''' <summary>
    ''' The context comes from the caller and is never disposed here.
    ''' </summary>
    Dim Context As ReportsContext

    Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Sorts by the lowercased name so letter case doesn't split the order: "beta" and "Alpha" come
    ''' out as Alpha, beta. ToList runs the query before returning.
    ''' </summary>
    Public Function GetList(Optional State As String = Nothing) As List(Of LORVAFEN_DEPOTS)
        ' Returns active depots; a Nothing state skips the state filter.
        Return (From o In Context.LORVAFEN_DEPOTS
                Where o.DPT_DELETED = "N" AndAlso
                (o.DPT_STATE = State OrElse State Is Nothing)
                Order By o.DPT_NAME.ToLower
                Select o).ToList
    End Function

End Class
