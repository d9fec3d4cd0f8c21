' Runs the pk_tasks.sp_tasks_vo1 stored procedure on the connection behind the ReportsContext and
' returns its ref cursor result as a DataTable. Filter, sort and paging values go in as input
' parameters. The procedure hands back a status message, a total row count (returned through the
' ByRef argument) and the cursor. The connection is opened before the command is built and closed
' in Finally, so it is released after both success and failure inside the Try.
Imports System.Data.Entity
Imports Oracle.DataAccess.Client
Imports Oracle.DataAccess.Types

Public Class LorvafenTaskDao

    Dim Context As ReportsContext
    Private auxFechaI As Nullable(Of Date)
    Private auxFechaF As Nullable(Of Date)

    Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    Public Function GetQueryString(p_owner_id As Long,
                                         p_depot_id As Long,
                                         Optional p_tsk_id As Long = Nothing,
                                         Optional p_tasktype_id As Long = Nothing,
                                         Optional p_username As String = Nothing,
                                         Optional p_date_from As String = Nothing,
                                         Optional p_date_to As String = Nothing,
                                         Optional p_state As String = Nothing,
                                         Optional ByRef p_count_rows As Long = Nothing,
                                         Optional p_sort_expression As String = Nothing,
                                         Optional p_skip As Long = Nothing,
                                         Optional p_take As Long = Nothing) As DataTable

        Dim dt As New DataTable
        Dim reader As OracleDataReader = Nothing

        ' Open sits outside the Try, so if it throws, the Finally that closes the connection is
        ' not reached.
        Context.Database.Connection.Open()

        Try

            Dim cmd As New OracleCommand
            Dim msg As OracleParameter
            cmd.Connection = Context.Database.Connection
            cmd.CommandText = "pk_tasks.sp_tasks_vo1"
            cmd.CommandType = CommandType.StoredProcedure

            ' OracleCommand binds parameters by position by default, so these calls must follow
            ' the procedure's declared argument order; reordering them would shift values into the
            ' wrong arguments.
            Util.SetParameter(cmd, "p_owner_id", ParameterDirection.Input, OracleDbType.Int64, p_owner_id, False)
            Util.SetParameter(cmd, "p_depot_id", ParameterDirection.Input, OracleDbType.Int64, p_depot_id, False)
            Util.SetParameter(cmd, "p_tsk_id", ParameterDirection.Input, OracleDbType.Int64, p_tsk_id, False)
            Util.SetParameter(cmd, "p_tasktype_id", ParameterDirection.Input, OracleDbType.Int64, p_tasktype_id, False)
            Util.SetParameter(cmd, "p_username", ParameterDirection.Input, OracleDbType.Varchar2, p_username, False)
            Util.SetParameter(cmd, "p_date_from", ParameterDirection.Input, OracleDbType.Varchar2, p_date_from, False)
            Util.SetParameter(cmd, "p_date_to", ParameterDirection.Input, OracleDbType.Varchar2, p_date_to, False)
            Util.SetParameter(cmd, "p_state", ParameterDirection.Input, OracleDbType.Varchar2, p_state, False)
            ' The message output gets an explicit size of 1024 because a variable-length output
            ' parameter needs room reserved for the returned text.
            msg = New OracleParameter("p_msg", OracleDbType.NVarchar2, ParameterDirection.Output)
            msg.Size = 1024
            cmd.Parameters.Add(msg)
            Util.SetParameter(cmd, "p_count_rows", ParameterDirection.Output, OracleDbType.Int64, Nothing, False)
            Util.SetParameter(cmd, "p_sort_expression", ParameterDirection.Input, OracleDbType.Varchar2, p_sort_expression, False)
            Util.SetParameter(cmd, "p_skip ", ParameterDirection.Input, OracleDbType.Int64, p_skip, False)
            Util.SetParameter(cmd, "p_take ", ParameterDirection.Input, OracleDbType.Int64, p_take, False)
            Util.SetParameter(cmd, "p_refcursor", ParameterDirection.Output, OracleDbType.RefCursor, Nothing, False)

            Dim ResultSet As OracleRefCursor = Nothing
            Dim Msg_Output As String = Nothing

            'Execute the Procedure

            cmd.ExecuteNonQuery()
            ResultSet = cmd.Parameters("p_refcursor").Value

            ' The count is turned into text, then Decimal, then Int64, so a returned 250 sets
            ' p_count_rows to 250 for the caller's paging.
            p_count_rows = Convert.ToInt64(CDec(cmd.Parameters("p_count_rows").Value.ToString))
            Msg_Output = cmd.Parameters("p_msg").Value.ToString
            ' Any message other than EXIT_SUCCESS is raised as an exception carrying that text, so
            ' no rows are loaded from a failed call.
            If Msg_Output <> "EXIT_SUCCESS" Then
                Throw New Exception(Msg_Output)
            End If
            ' The cursor is read only after the status check passes, and Finally closes this
            ' reader before the connection.
            reader = ResultSet.GetDataReader()
            dt.Load(reader)

            Return dt

        Catch ex As Exception
            ' A bare Throw rethrows while keeping the original stack trace.
            Throw
        Finally
            If reader IsNot Nothing Then
                reader.Close()
            End If
            Context.Database.Connection.Close()
        End Try

    End Function


End Class
