' The two DAOs that speak to the database through ODP.NET (stubs/OracleDataAccess.vb stands in), called as the
' screens call them, through ServiceMain, on the sample rows of owner 1 in depot 1.
Public Class OracleDaoTests

    <Fact>
    Public Sub TrackingQaStatesFiltersByDescriptionAndWholeDays()
        ' :MaiDescription between || '%' and TRUNC/TO_DATE bounds: rows 1 (01/12 09:30) and 2 (07/12 11:00) match,
        ' row 3 has no "de" in its description; newest first.
        Dim rows = New ServiceMain().VinTrackingQaStatesGetList(SampleOwnerId, SampleDepotId, 0, "", "", "de", "", Nothing, "", "", "", Nothing,
                                                                New Date(2026, 12, 1), New Date(2026, 12, 7))
        Assert.Equal({2L, 1L}, rows.Select(Function(r) r.TQS_ID))
        Assert.Equal("Harina de trigo 1kg", rows(0).TQS_MAI_DESCRIPTION)
    End Sub

    <Fact>
    Public Sub TrackingRowWithACellThatDoesNotConvertRaisesAnError()
        ' The tracking DAO turns the reader's table into rows with DataTableToList; a quantity that is not a number
        ' must not give a half-filled row, nor an empty list.
        Dim dt As New DataTable
        dt.Columns.Add("TQS_ID")
        dt.Columns.Add("TQS_LPI_QTY")
        dt.Rows.Add("1", "abc")
        Assert.ThrowsAny(Of FormatException)(Sub() Call New DataTableToList().ConvertToList(Of VIN_TRACKING_QA_STATES_VO1)(dt))
    End Sub

    <Fact>
    Public Sub TaskProcedureGivesOnePageAndTheCount()
        Dim count As Long
        Dim page = New ServiceMain().LorvafenTaskGetQueryString(SampleOwnerId, SampleDepotId, 0, 0, "", "", "", "", count, "TSK_ID Asc", 2, 3)
        Assert.Equal(7L, count)
        Assert.Equal({3L, 4L, 5L}, page.Rows.Cast(Of DataRow).Select(Function(r) CLng(r("TSK_ID"))))
    End Sub

    <Fact>
    Public Sub TaskProcedureFailureMessageIsRaised()
        Dim count As Long
        Dim ex = Assert.ThrowsAny(Of Exception)(Sub() Call New ServiceMain().LorvafenTaskGetQueryString(SampleOwnerId, SampleDepotId, 0, 0, "", "", "", "", count, "NO_SUCH_COLUMN Asc", 0, 3))
        Assert.Contains("NO_SUCH_COLUMN", ex.Message)
    End Sub

End Class
