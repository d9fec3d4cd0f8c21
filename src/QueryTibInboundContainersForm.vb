Imports System.Globalization
Imports System.Resources
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Received containers report screen. The service call takes no owner or depot, so the rows are
''' filtered by the search boxes and the optional date range alone.
''' </summary>
Public Class QueryTibInboundContainersForm
    ''' <summary>
    ''' The context handed in at construction. Here it feeds only the report header and DataSet2,
    ''' not the query.
    ''' </summary>
    Dim ctx As SWSecure.SecurityContext
    Dim ServiceMain As IServiceMain = New ServiceMain

    Public Sub New(ByRef _ctx As SWSecure.SecurityContext)
        ' This call is required by the designer.
        InitializeComponent()
        Me.WindowState = FormWindowState.Maximized
        ctx = _ctx
        ' Captions need the controls from InitializeComponent, so they are set after it.
        SetResources()
    End Sub

    Private Sub SetResources()
        Using langs As New ResXResourceSet(My.Resources.langFile)
            GrpSearch.Text = langs.GetString("AppSearchGrp")
            Me.Text = langs.GetString("TibInboundContainersTitleReportLbl")
            LblTitle.Text = langs.GetString("TibInboundContainersTitleReportLbl")
            BtnSearch.Text = langs.GetString("AppSearchBtn")
            LblOrder.Text = langs.GetString("AppOrder")
            LblInvoice.Text = langs.GetString("AppInvoiceLbl")
            LblContainer.Text = langs.GetString("AppContainerLbl")
            GroupBox1.Text = langs.GetString("AppFiltroLbl")
            LblInicio.Text = langs.GetString("AppStarDate")
            LblFinal.Text = langs.GetString("AppFinalDate")
        End Using
    End Sub

    ''' <summary>
    ''' Errors are shown in a message box and not rethrown.
    ''' </summary>
    Private Sub RefreshReport()
        Try
            ' The range is sent only when CkbInicio is checked, cut to midnight of both days.
            Dim dateFrom, dateTo As Date?
            ' Example: with the box checked, a start of day D at 14:20 becomes D at 00:00, and an
            ' end of day E at 09:00 becomes E at 00:00. Unchecked, both stay Nothing. A start
            ' later than the end is passed on unchanged.
            If CkbInicio.Checked Then
                dateFrom = DtpInicio.Value.Date
                dateTo = DtpFinal.Value.Date
            End If

            Cursor = Cursors.WaitCursor
            ' Set before SetParameters, because the parameters belong to this report definition.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.TibInboundContainers.rdlc"

            Using langs As New ResXResourceSet(My.Resources.langFile)
                Dim params As New List(Of ReportParameter)
                params.Add(New ReportParameter("TitleLbl", langs.GetString("TibInboundContainersTitleReportLbl")))
                params.Add(New ReportParameter("DepotLbl", langs.GetString("AppDepotLbl")))
                ' The header still shows the context's depot and owner, though the rows below are
                ' not filtered by either. A Nothing Depot or Owner fails here and reaches the
                ' Catch.
                params.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                params.Add(New ReportParameter("OwnerLbl", langs.GetString("AppOwnerLbl")))
                params.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                params.Add(New ReportParameter("DateProcessLbl", langs.GetString("AppDateProcessLbl")))
                params.Add(New ReportParameter("HourProcessLbl", langs.GetString("AppHourProcessLbl")))
                params.Add(New ReportParameter("PageNumberLbl", langs.GetString("DefaultRdclPageNumberLbl")))
                ' The owner name is lowercased before ToTitleCase, because all-capital words would
                ' otherwise stay in capitals.
                params.Add(New ReportParameter("CopyrightLbl", String.Format(langs.GetString("DefaultRdclCopyrightLbl"),
                                                                             CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant()))))
                ReportViewer1.LocalReport.SetParameters(params.ToArray())
            End Using

            ' Order, invoice and container go as typed. Both dates are Nothing together or set
            ' together, since one check box controls them.
            Dim lst As List(Of TIB_INBOUND_CONTAINERS_VO1) = ServiceMain.TibInboundContainersGetList(TxtOrder.Text, TxtInvoice.Text, TxtContainer.Text,
                                                                                                      dateFrom, dateTo)

            ' Cleared so that each search leaves one DataSet1 and one DataSet2, named as in
            ' TibInboundContainers.rdlc.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", lst))
            ' DataSet2 is a one-row list holding just the context's owner.
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", New List(Of SWSecure.LORVAFEN_OWNERS) From {ctx.Owner}))
            ReportViewer1.LocalReport.Refresh()
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' Errors from the query or the report are shown and the form stays open.
            MessageBox.Show("Error, " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' Runs on both paths, so the wait cursor never stays after a failure.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        RefreshReport()
    End Sub

    ''' <summary>
    ''' Enter released in the order, invoice or container box runs the search. The date pickers have
    ''' no such handler.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtOrder.KeyUp, TxtInvoice.KeyUp, TxtContainer.KeyUp
        If e.KeyCode.Equals(Keys.Enter) Then
            RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' The pickers are enabled only while the date filter is checked.
    ''' </summary>
    Private Sub CkbInicio_CheckedChanged(sender As Object, e As EventArgs) Handles CkbInicio.CheckedChanged
        ' Both pickers follow the one check box, matching RefreshReport, which reads both dates or
        ' neither.
        DtpInicio.Enabled = CkbInicio.Checked
        DtpFinal.Enabled = CkbInicio.Checked
    End Sub
End Class
