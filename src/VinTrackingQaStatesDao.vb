' Reads quality-state tracking rows for one owner and depot by building SQL text against the
' VIN_TRACKING_QA_STATES_VO1 view and running it on the context's own Oracle connection. Optional
' LPN code, SKU, lot and description filters become named bind parameters, date bounds become
' inline literals, and rows come back newest first. The rows are loaded into a DataTable and
' mapped to VIN_TRACKING_QA_STATES_VO1 objects by DataTableToList.
Imports System.Data.Entity
Imports Oracle.DataAccess.Client
Imports System.Collections.Generic
Imports System.Linq

Public Class VinTrackingQaStatesDao

    Private Context As ReportsContext

    Public Sub New(Context As ReportsContext)
        Me.Context = Context
    End Sub

    Public Function GetList(OwnerId As Long, DepotId As Long, TqsId As Long, TqsLpnCode As String, TqsMaiSku As String, TqsMaiDescription As String, TqsLpiLot As String,
        TqsLpiExpiryDate As Date, TqsOldQualityState As String, TqsNewQualityState As String, TqsCreatedBy As String, TqsCreatedOn As Date,
                                    TqsDateFrom As Nullable(Of Date), TqsDateTo As Nullable(Of Date)) As List(Of VIN_TRACKING_QA_STATES_VO1)
        Try
            Debug.WriteLine(TqsDateFrom)
            Dim SDateFrom As String = String.Empty
            ' The date is written in the day/month/year layout that the TO_DATE mask in the WHERE
            ' clause parses back.
            If TqsDateFrom.HasValue Then
                SDateFrom = TqsDateFrom.Value.ToString("dd/MM/yyyy")
            End If

            Debug.WriteLine(TqsDateTo)
            Dim SDateTo As String = String.Empty
            If TqsDateTo.HasValue Then
                SDateTo = TqsDateTo.Value.ToString("dd/MM/yyyy")
            End If

            Dim dt As New DataTable
            Dim Params As New List(Of OracleParameter)
            Dim SQL As String = "SELECT * FROM VIN_TRACKING_QA_STATES_VO1 "
            ' Owner and depot are Long values formatted straight into the text, so these two
            ' filters always apply.
            Dim Where As String = String.Format(" WHERE TQS_OWNER_ID = {0} AND TQS_DEPOT_ID = {1} ", OwnerId, DepotId)

            If Not String.IsNullOrEmpty(TqsLpnCode) Then
                Where &= "  AND TQS_LPN_CODE = :LpnCode "
                Params.Add(New OracleParameter("LpnCode", TqsLpnCode))
            End If
            If Not String.IsNullOrEmpty(TqsMaiSku) Then
                Where &= "  AND TQS_MAI_SKU = :MaiSku "
                Params.Add(New OracleParameter("MaiSku", TqsMaiSku))
            End If
            If Not String.IsNullOrEmpty(TqsLpiLot) Then
                Where &= "  AND TQS_LPI_LOT = :LpiLot "
                Params.Add(New OracleParameter("LpiLot", TqsLpiLot))
            End If
            ' Oracle's || concatenation wraps the bound value in wildcards, giving a contains
            ' match that, unlike the stock query, keeps case.
            If Not String.IsNullOrEmpty(TqsMaiDescription) Then
                Where &= "  AND TQS_MAI_DESCRIPTION LIKE '%' || :MaiDescription || '%' "
                Params.Add(New OracleParameter("MaiDescription", TqsMaiDescription))
            End If
            ' TRUNC on both sides compares whole days, so both bounds are inclusive, and a row
            ' created late on the To day still matches.
            If TqsDateFrom.HasValue Then
                Where &= String.Format("  AND (TRUNC(TQS_CREATED_ON) >= TRUNC(TO_DATE('{0}','DD/MM/YYYY'))) ", SDateFrom)
            End If
            If TqsDateTo.HasValue Then
                Where &= String.Format("  AND (TRUNC(TQS_CREATED_ON) <= TRUNC(TO_DATE('{0}','DD/MM/YYYY'))) ", SDateTo)
            End If

            Dim Sort As String = " ORDER BY TQS_CREATED_ON DESC "
            SQL &= vbLf & Where & vbLf & Sort

            Debug.WriteLine(SQL)

            ' The command borrows the Entity Framework connection, so it is opened here only if it
            ' is not already open.
            If Context.Database.Connection.State = ConnectionState.Closed Then
                Context.Database.Connection.Open()
            End If

            Using oCMD = New OracleCommand(SQL, Context.Database.Connection)
                oCMD.CommandType = CommandType.Text
                ' Parameters are matched by their :name placeholders rather than by position, so
                ' the order in which filters were added does not matter.
                oCMD.BindByName = True
                For Each P As OracleParameter In Params
                    oCMD.Parameters.Add(P)
                Next

                Using odr As OracleDataReader = oCMD.ExecuteReader
                    dt.Load(odr)
                    Dim List = New DataTableToList().ConvertToList(Of VIN_TRACKING_QA_STATES_VO1)(dt)

                    odr.Close()

                    Return List.ToList
                End Using
            End Using
        Catch ex As Exception
            Throw
        End Try

    End Function

End Class
