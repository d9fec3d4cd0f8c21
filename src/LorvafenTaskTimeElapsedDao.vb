' Reads task-time year rows and task types from the ReportsContext handed to the constructor, and
' turns each query into a list. Both methods query that one shared context.
Imports System.Data.Entity

Public Class LorvafenTaskTimeElapsedDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    Public Function GetListYear(ByVal TyeOwnerId As Long, ByVal TyeDepotId As Long, ByVal TyeDate As String,
                                ByVal TyeTypeId As Long, ByVal UsrName As String) As List(Of VMT_TASKTIME_YEAR_ELAPSED_VO1)
        Try
            ' Owner and depot always filter. The user name and date filters drop out when passed
            ' Nothing, and the type filter drops out when it is 0. For example, TyeTypeId = 0 with
            ' UsrName = Nothing returns every type and user for that owner and depot.
            Dim query = Context.VMT_TASKTIME_YEAR_ELAPSED_VO1.Where(Function(o) o.TYE_OWNER_ID = TyeOwnerId AndAlso o.TYE_DEPOT_ID = TyeDepotId AndAlso
                                                                        (o.USR_NAME = UsrName Or UsrName = Nothing) AndAlso
                                                                        (o.TYE_TYPE_ID = TyeTypeId Or TyeTypeId = 0) AndAlso
                                                                        (o.TYE_DATE = TyeDate Or TyeDate = Nothing))
            Dim query2 = query.Select(Function(o) o)
            Return query2.ToList()
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Returns all task type rows, unfiltered and in no set order.
    ''' </summary>
    Public Function GetListTaskType()
        Try
            Dim query = Context.VMT_TASK_TYPE_VO1
            Dim query2 = query.Select(Function(o) o)
            Return query2.ToList()

        Catch ex As Exception
            Throw
        End Try
    End Function

End Class
