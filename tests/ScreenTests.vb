Imports System.Reflection
Imports CCLControls
Imports Microsoft.Reporting.WinForms

' One test per screen of the menu: open it for the sample owner 1 and depot 1, fill a filter, search (with the button,
' or with Enter where the screen's Enter handler is the point), and read the rows its report viewer or grid received.
Public Class ScreenTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own signed-in
    ''' context, read afresh from the database by SampleContext.
    ''' </summary>
    Private ReadOnly ctx As SWSecure.SecurityContext = SampleContext()

    ' The field's values, in row order, of the rows the screen's report viewer ("DataSet1") or grid received.
    Private Shared Function Column(form As Form, field As String) As String()
        ' Controls lists only direct children, and the viewer or grid may sit inside panels, so a
        ' breadth-first walk over a queue gathers every nested control first.
        Dim all As New List(Of Control)
        Dim pending As New Queue(Of Control)({form})
        Do While pending.Count > 0
            For Each child As Control In pending.Dequeue().Controls
                all.Add(child)
                pending.Enqueue(child)
            Next
        Loop
        ' A report viewer wins when present, and its source must be named "DataSet1": Find gives
        ' Nothing otherwise, and reading Value then throws. Without a viewer, Single demands
        ' exactly one CCLDatagridControl on the form.
        Dim viewer = all.OfType(Of ReportViewer)().FirstOrDefault()
        Dim rows As Object = If(viewer IsNot Nothing, viewer.LocalReport.DataSources.Find(Function(d) d.Name = "DataSet1").Value,
                                all.OfType(Of CCLDatagridControl)().Single().BindingSource.DataSource)
        ' A DataTable is swapped for its Rows so that each element is a DataRow, read by column
        ' name; any other element is read as a property through late-bound CallByName.
        If TypeOf rows Is DataTable Then rows = CType(rows, DataTable).Rows
        ' Invariant culture keeps the text the same on any machine, e.g. the Long 3001 becomes
        ' "3001". Rows keep the order they were bound in, so tests that don't care about order
        ' sort the result.
        Return CType(rows, IEnumerable).Cast(Of Object)().Select(Function(r) Convert.ToString(If(TypeOf r Is DataRow, r(field), CallByName(r, field, CallType.Get)),
                                                                          Globalization.CultureInfo.InvariantCulture)).ToArray()
    End Function

    ''' <summary>
    ''' Invokes the protected OnKeyUp, which raises KeyUp, so a form's Enter handler runs without
    ''' focus or a real keystroke; handlers on KeyDown or KeyPress would not fire.
    ''' </summary>
    Private Shared Sub PressEnter(box As Control)
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Fact>
    Public Sub ExpiringItemsShowsTheSkuInTheOwnersDepot()
        Using f As New QueryVinInvtExpiringItemsForm(ctx)
            ' Showing the form first raises Load, so whatever the form sets up there is in place
            ' before the filter is typed and the search clicked.
            f.Show()
            f.TxtSku.Text = "100001"
            f.BtnSearch.PerformClick()
            Assert.Equal({"LPN-0101"}, Column(f, "LPN_CODE"))
            Assert.Equal({"1"}, Column(f, "LPN_OWNER_ID"))
        End Using
    End Sub

    <Fact>
    Public Sub RecallShowsTheSkuInTheOwnersDepot()
        Using f As New QueryRecallForm(ctx)
            f.Show()
            f.TxtSku.Text = "100001"
            f.BtnSearch.PerformClick()
            Assert.Equal({"1", "2"}, Column(f, "TRL_ID").OrderBy(Function(v) v))
            ' Distinct collapses the owner column to one value, so every recall row belongs to
            ' owner 1.
            Assert.Equal({"1"}, Column(f, "TRL_OWNER_ID").Distinct())
        End Using
    End Sub

    <Fact>
    Public Sub RecallExportWritesTheRowsToAnXlsxFileOrAlertsWhenThereAreNone()
        Using f As New QueryRecallForm(ctx)
            f.Show()
            ' The export ends with a message box (where the file is, or that there is nothing): a timer closes it.
            Dim messages As Integer
            ' A WinForms timer ticks on the UI thread, and the tick still arrives while
            ' PerformClick is blocked inside a modal loop. Each tick closes every open modal form
            ' and counts it.
            Dim closer As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler closer.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal).ToList()
                                            messages += 1
                                            box.Close()
                                        Next
                                    End Sub
            ' The bound is one second early to allow for timestamp resolution, so only files
            ' written by this test qualify. Single then requires exactly one, which means the
            ' export with no rows must write no file.
            Dim before = Date.Now.AddSeconds(-1)
            f.TxtSku.Text = "100001"
            f.btnExportar.PerformClick()
            f.TxtSku.Text = "NO-SUCH-SKU"
            f.btnExportar.PerformClick()
            ' Disposing stops the timer, so it cannot close forms after the test.
            closer.Dispose()

            ' One file, from the first export only.
            Dim file = New IO.DirectoryInfo(IO.Path.GetTempPath()).GetFiles("Exportacion_*.xlsx").Where(Function(x) x.LastWriteTime >= before).Single()
            Using book As New ClosedXML.Excel.XLWorkbook(file.FullName)
                ' The three used rows are the two recall rows of SKU 100001 (as in the search test
                ' above) and one more.
                Assert.Equal(3, book.Worksheet(1).RowsUsed().Count())
            End Using
            ' One message per export: the file's location for the first, and the nothing-to-export
            ' alert for the second.
            Assert.Equal(2, messages)
        End Using
    End Sub

    <Fact>
    Public Sub QaStateTrackingShowsTheSkuInTheOwnersDepot()
        Using f As New QueryVinTrackingQaStatesForm(ctx)
            f.Show()
            f.TxtSku.Text = "100001"
            f.BtnSearch.PerformClick()
            Assert.Equal({"LPN-0101"}, Column(f, "TQS_LPN_CODE"))
            Assert.Equal({"1"}, Column(f, "TQS_OWNER_ID"))
        End Using
    End Sub

    <Fact>
    Public Sub LpnItemsHistoryShowsTheDaysOfTheRange()
        Using f As New VinLpnItemsHistoryForm(ctx)
            f.Show()
            ' The date range 1 to 10 December holds three history rows for the context's owner and
            ' depot.
            f.DtpDate1.Value = #12/1/2026#
            f.DtpDate2.Value = #12/10/2026#
            f.BtnSearch.PerformClick()
            Assert.Equal(3, Column(f, "LIH_DATE").Length)
            ' Zip pairs each row's owner and depot; a single distinct "1 1" means every row is
            ' owner 1 in depot 1.
            Assert.Equal({"1 1"}, Column(f, "LIH_OWNER_ID").Zip(Column(f, "LIH_DEPOT_ID"), Function(o, d) o & " " & d).Distinct())
        End Using
    End Sub

    <Fact>
    Public Sub TaskTimeSearchesTheUsersYearOnEnter()
        Using f As New TaskTimeYearElapsedForm(ctx)
            f.Show()
            f.CmbPeriod.SelectedValue = "2020"
            f.TxtUser.Text = "jperez"
            ' Enter in the user box, not a button, runs this screen's search; jperez's 2020 rows
            ' are 1 and 3.
            PressEnter(f.TxtUser)
            Assert.Equal({"1", "3"}, Column(f, "TYE_ID").OrderBy(Function(v) v))
        End Using
    End Sub

    <Fact>
    Public Sub TrafficControlSearchesThePlateOnEnter()
        Using f As New QueryTrafficControlForm(ctx)
            f.Show()
            f.TxtPlate.Text = "ABC123"
            PressEnter(f.TxtPlate)
            Assert.Equal({"1"}, Column(f, "TTC_ID"))
        End Using
    End Sub

    <Fact>
    Public Sub LpnSettingsLinesSearchesTheSkuInTheOwnersDepotOnEnter()
        Using f As New QueryTinLpnSettingsLinesForm(ctx)
            f.Show()
            f.TxtSku.Text = "100001"
            PressEnter(f.TxtSku)
            Assert.Equal({"1"}, Column(f, "LSL_ID"))
        End Using
    End Sub

    <Fact>
    Public Sub PackingListShowsTheTransportsLists()
        Using f As New QueryVobPackingListCxsForm(ctx)
            f.Show()
            f.TxtTransport.Text = "GUIA-9001"
            f.BtnSearch.PerformClick()
            Assert.Equal({"3001"}, Column(f, "OBO_ID"))
        End Using
    End Sub

    <Fact>
    Public Sub PackingListsCustomerChooserFillsTheClientBox()
        Using f As New QueryVobPackingListCxsForm(ctx)
            f.Show()
            ' The chooser is modal: a timer drives it once it is open (search, pick the second row, OK).
            Dim driver As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler driver.Tick, Sub()
                                        Dim chooser = Application.OpenForms.OfType(Of QueryLorvafenCustomerForm)().FirstOrDefault()
                                        ' The chooser may be listed before it is visible, so the
                                        ' timer waits for it. Stopping first keeps later ticks
                                        ' from driving it again while OK closes it.
                                        If chooser Is Nothing OrElse Not chooser.Visible Then Return
                                        driver.Stop()
                                        chooser.BtnSearch.PerformClick()
                                        ' Position is zero-based, so 1 selects the second row of
                                        ' the chooser's search result.
                                        chooser.CCLDatagridControl1.BindingSource.Position = 1
                                        chooser.BtnOk.PerformClick()
                                    End Sub
            f.BtnCustomer.PerformClick()
            driver.Dispose()
            Assert.Equal("Tiendas El Ahorro", f.TxtClient.Text)
            ' The chosen client now filters together with the transport, and guide GUIA-9006 of
            ' that client gives order 3006.
            f.TxtTransport.Text = "GUIA-9006"
            f.BtnSearch.PerformClick()
            Assert.Equal({"3006"}, Column(f, "OBO_ID"))
        End Using
    End Sub

    <Fact>
    Public Sub CustomerGridSearchesOnEnterAndSortsOnAHeaderClick()
        Using f As New QueryLorvafenCustomerForm(ctx)
            f.Show()
            PressEnter(f.TxtName)
            ' Enter with an empty name box lists all three customers, arriving in descending UID
            ' order.
            Assert.Equal({"800500003", "800500002", "800500001"}, Column(f, "CST_UID"))
            Dim grid = f.CCLDatagridControl1.Controls.OfType(Of DataGridView)().Single()
            ' Row index -1 marks the header row, so this is a left click on the header of column
            ' 0, which re-sorts the grid ascending by UID.
            GetType(DataGridView).GetMethod("OnColumnHeaderMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid,
                {New DataGridViewCellMouseEventArgs(0, -1, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
            Assert.Equal({"800500001", "800500002", "800500003"}, Column(f, "CST_UID"))
        End Using
    End Sub

    <Fact>
    Public Sub TasksSearchesTheUsersTasksOnEnter()
        Using f As New QueryLorvafenTaskForm(ctx)
            f.Show()
            ' With all states checked, mgomez's tasks are 3 and 4.
            f.ChkAllStates.Checked = True
            f.TxtUser.Text = "mgomez"
            PressEnter(f.TxtUser)
            Assert.Equal({"3", "4"}, Column(f, "TSK_ID").OrderBy(Function(v) v))
        End Using
    End Sub

    <Fact>
    Public Sub InventoryProvisioningShowsTheSkuInTheOwnersDepot()
        Using f As New QueryVinInventoryProvisioningForm(ctx)
            f.Show()
            f.TxtSku.Text = "100001"
            f.BtnSearch.PerformClick()
            ' No Distinct here: exactly one provisioning row is expected, and it is owner 1 in
            ' depot 1.
            Assert.Equal({"1 1"}, Column(f, "LPN_OWNER_ID").Zip(Column(f, "LPN_DEPOT_ID"), Function(o, d) o & " " & d))
        End Using
    End Sub

    <Fact>
    Public Sub StockMaxMinShowsTheLpnsBelowTheMinimum()
        Using f As New QueryVinStockMaxMinForm(ctx)
            f.Show()
            f.BtnSearch.PerformClick()
            ' No filter is set; the search alone yields the two LPNs below their minimum.
            Assert.Equal({"LPN-0101", "LPN-0103"}, Column(f, "LPN_CODE").OrderBy(Function(v) v))
        End Using
    End Sub

    <Fact>
    Public Sub LpnItemsHistoryVo2ShowsTheDaysItems()
        Using f As New QueryVinLpnItemsHistoryVO2Form(ctx)
            f.Show()
            ' Only the start date is set, and the items of 10 December are SKUs 100001 and 100002.
            f.DtpDateFrom.Value = #12/10/2026#
            f.BtnSearch.PerformClick()
            Assert.Equal({"100001", "100002"}, Column(f, "MAI_SKU").OrderBy(Function(v) v))
            Assert.Equal({"1 1"}, Column(f, "LIH_OWNER_ID").Zip(Column(f, "LIH_DEPOT_ID"), Function(o, d) o & " " & d).Distinct())
        End Using
    End Sub

    <Fact>
    Public Sub PackingSlipReportShowsTheSlipsOfTheRange()
        Using f As New VobOutboundPackingSlipVo2Form(ctx)
            f.Show()
            f.DtpDateFrom.Value = #12/1/2026#
            f.DtpDateTo.Value = #12/9/2026#
            f.BtnSearch.PerformClick()
            ' Slip 5001 has more than one row, so the report's ids are made distinct before
            ' sorting.
            Assert.Equal({"5001", "5002"}, Column(f, "TPS_ID").Distinct().OrderBy(Function(v) v))
        End Using
    End Sub

    <Fact>
    Public Sub PackingSlipGridShowsTheSlipsOfTheRange()
        Using f As New VobOutboundPackingSlipVo2Form_Grid(ctx)
            f.Show()
            f.DtpDateFrom.Value = #12/1/2026#
            f.DtpDateTo.Value = #12/9/2026#
            f.BtnSearch.PerformClick()
            ' No sorting: the grid's own row order, 5002 first and then two rows of 5001, is part
            ' of the check.
            Assert.Equal({"5002", "5001", "5001"}, Column(f, "TPS_ID"))
        End Using
    End Sub

    <Fact>
    Public Sub ItemUomsGridShowsTheSkusUnits()
        Using f As New VmtItemsUomsVo2Form(ctx)
            f.Show()
            f.TxtSku.Text = "100001"
            f.BtnSearch.PerformClick()
            Assert.Equal({"CJ", "UN"}, Column(f, "UOM_CODE").OrderBy(Function(v) v))
        End Using
    End Sub

    <Fact>
    Public Sub OrdersPlanningGridShowsTheOrder()
        Using f As New VobOutboundOrdersPlanningVo1Form(ctx)
            f.Show()
            f.TxtOrder.Text = "PED-3001"
            f.BtnSearch.PerformClick()
            ' Order PED-3001 fills two grid rows, both order 3001.
            Assert.Equal({"3001", "3001"}, Column(f, "OBO_ID"))
        End Using
    End Sub

    <Fact>
    Public Sub OrdersPlanningReportShowsTheTransfer()
        Using f As New VobOutboundOrdersPlanningVo1Form_Report(ctx)
            f.Show()
            f.TxtOrder2.Text = "CLI-88"
            f.BtnSearch.PerformClick()
            ' The report screen is filtered through its second order box, and CLI-88 reaches the
            ' same two rows of order 3001.
            Assert.Equal({"3001", "3001"}, Column(f, "OBO_ID"))
        End Using
    End Sub

    <Fact>
    Public Sub InboundPackingSlipGridShowsTheOrder()
        Using f As New VinInboundPackingslipVo4(ctx)
            f.Show()
            f.TxtOrder.Text = "OC-7001"
            f.BtnSearch.PerformClick()
            ' Purchase order OC-7001 covers SKUs 100001 and 100004.
            Assert.Equal({"100001", "100004"}, Column(f, "MAI_SKU").OrderBy(Function(v) v))
        End Using
    End Sub

End Class
