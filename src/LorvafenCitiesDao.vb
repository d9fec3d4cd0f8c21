''' <summary>
''' DAO Class for the table LORVAFEN_CITIES
''' </summary>
Public Class LorvafenCitiesDao

    ''' <summary>
    ''' Both queries read from this context, which the constructor supplies.
    ''' </summary>
    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    ''' <summary>
    ''' Returns cities not flagged as deleted, sorted by name regardless of case; a Nothing State
    ''' returns every state, otherwise only exact matches.
    ''' </summary>
    Public Function GetList(Optional State As String = Nothing) As List(Of LORVAFEN_CITIES)
        Try
            Return (From o In Context.LORVAFEN_CITIES
                    Where o.CIT_DELETED = "N" AndAlso (o.CIT_STATE = State OrElse State Is Nothing)
                    Order By o.CIT_NAME.ToLower).ToList
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function GetListOnPlants(Optional State As String = Nothing) As List(Of LORVAFEN_CITIES)
        Try
            ' The join also requires matching deleted and state values, and the filter keeps only
            ' state "A", so any other State yields an empty list. Distinct collapses cities with
            ' several plants.
            Return (From o In Context.LORVAFEN_CITIES Join plants In Context.LORVAFEN_PLANTS _
                    On o.CIT_ID Equals plants.PLT_CITY_ID And o.CIT_DELETED Equals plants.PLT_DELETED And o.CIT_STATE Equals plants.PLT_STATE _
                    Where o.CIT_DELETED = "N" AndAlso plants.PLT_DELETED = "N" AndAlso o.CIT_STATE = "A" AndAlso (o.CIT_STATE = State OrElse State Is Nothing)
                    Select o Distinct
                    Order By o.CIT_NAME.ToLower).ToList
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
