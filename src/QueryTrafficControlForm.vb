' Shows a traffic control report in a ReportViewer, filtered by transport, driver, plate and an
' optional date range. The constructor localizes the labels and disables the date pickers, and the
' check box later toggles them. The search button, or Enter in any filter text box, calls
' RefreshReport. It sets the date bounds in form fields, passes localized labels as report
' parameters, and fetches rows for the context owner from ServiceMain.TrafficControlGetList. It
' then binds those rows and the owner record as two data sources and renders the report.
Imports System.Resources

Public Class QueryTrafficControlForm
    ''' <summary>
    ''' Supplies the Depot and Owner that RefreshReport reads for parameters and for the query
    ''' filter, so it must be set before any search runs.
    ''' </summary>
    Dim ctx As SWSecure.SecurityContext
    Dim ServiceMain As IServiceMain = New ServiceMain
    ''' <summary>
    ''' Nullable so that Nothing can reach the service as a null bound, meaning no date filter; each
    ''' RefreshReport call overwrites both fields.
    ''' </summary>
    Dim auxFechaI, auxFechaF As Date?
    Public Sub New(ByRef _ctx As SWSecure.SecurityContext)
        ' This call is required by the designer.
        InitializeComponent()
        WindowState = FormWindowState.Maximized
        ' Add any initialization after the InitializeComponent() call.
        ctx = _ctx
        SetResources()
        ' The pickers start disabled; CkbInicio_CheckedChanged enables them later.
        DtpInicio.Enabled = False
        DtpFinal.Enabled = False
    End Sub
    Private Sub QueryTrafficControlForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Renders with whatever report definition and data the viewer has at load; real data
            ' is bound only by RefreshReport.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Private Sub SetResources()
        ' Using disposes the resource set once the form's texts are assigned.
        Using langs As New ResXResourceSet(My.Resources.langFile)
            GrpSearch.Text = langs.GetString("AppSearchGrp")
            LblTitle.Text = langs.GetString("TrafficControlTitleReportLbl")
            Me.Text = langs.GetString("TrafficControlTitleReportLbl")
            BtnSearch.Text = langs.GetString("AppSearchBtn")
            LblInicio.Text = langs.GetString("AppStarDate")
            LblFinal.Text = langs.GetString("AppFinalDate")
            LblTranport.Text = langs.GetString("AppTransportLbl")
            LblDriver.Text = langs.GetString("AppDriverLbl")
            LblPlate.Text = langs.GetString("AppPlateLbl")
        End Using
    End Sub
    Private Sub RefreshReport(Initialize As Boolean)
        Try
            If (CkbInicio.Checked = True) Then
                ' .Date drops the time of day, so a pick of 14:30 becomes midnight of that day for
                ' both bounds.
                auxFechaI = DtpInicio.Value.Date
                auxFechaF = DtpFinal.Value.Date
            Else
                ' Because the fields are Date?, Nothing stores a null rather than Date.MinValue,
                ' which disables the date filter.
                auxFechaI = Nothing
                auxFechaF = Nothing
            End If

            Cursor = Cursors.WaitCursor
            ReportViewer1.Visible = True
            ' The name must match the embedded RDLC resource in the assembly, or the report cannot
            ' load.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.TrafficControl.rdlc"

            '#####################################################################################################################
            '#Multiple language block
            '#Use our langFile.resx file to traduce fixed text
            '#Set labels from RDLC report, use Add method for english text or Item to traduce fields label from langFile.resx file
            Dim currentRs As ResXResourceSet = New ResXResourceSet(My.Resources.langFile)
            ' The Using block disposes currentRs after all parameter labels are read.
            Using langs As ResXResourceSet = currentRs
                Dim Params As List(Of Microsoft.Reporting.WinForms.ReportParameter) = New List(Of Microsoft.Reporting.WinForms.ReportParameter)()
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("TitleLbl", langs.GetString("TrafficControlTitleReportLbl"))) 'Report Title
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("DepotLbl", langs.GetString("AppDepotLbl")))
                ' Reads ctx.Depot and ctx.Owner, which must not be Nothing; a null here lands in
                ' the Catch block and is shown as a message.
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("OwnerLbl", langs.GetString("AppOwnerLbl")))
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                '#### Configuraciones regionales basadas en zona horaria ####
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("DateProcessLbl", langs.GetString("AppDateProcessLbl")))
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("HourProcessLbl", langs.GetString("AppHourProcessLbl")))
                '############################################################
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("CrrNameLbl", langs.GetString("AppTransportLbl")))
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("TrkNameLbl", langs.GetString("AppDriverLbl")))
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("TtcPlateLbl", langs.GetString("AppPlateLbl")))
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("TtcDateLbl", langs.GetString("AppDateLbl")))
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("TtcCheckInLbl", langs.GetString("AppCheckInLbl")))  'checkin
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("TtcCheckOutLbl", langs.GetString("AppCheckOutLbl")))  'checkout
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("TtcStateLbl", langs.GetString("AppStateLbl")))
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("PageNumberLbl", langs.GetString("DefaultRdclPageNumberLbl")))
                ' The owner name is lowercased and then proper-cased before filling the format's
                ' placeholder, so "NORTH DEPOT LTD" becomes "North Depot Ltd".
                Dim sCopyright As String = String.Format(langs.GetString("DefaultRdclCopyrightLbl"), StrConv(ctx.Owner.OWN_NAME.ToLowerInvariant(), VbStrConv.ProperCase))
                Params.Add(New Microsoft.Reporting.WinForms.ReportParameter("CopyrightLbl", sCopyright))
                ' Each parameter name must match one declared in the RDLC, or SetParameters
                ' throws; that is why this runs after ReportEmbeddedResource is set.
                ReportViewer1.LocalReport.SetParameters(Params.ToArray)
            End Using

            '#Multiple language block
            '#When resources are ready :)
            '#####################################################################################################################

            Dim _Report As List(Of VMT_TRAFFIC_CONTROL_VO1) = ServiceMain.TrafficControlGetList(ctx.Owner.OWN_ID,
                                                                                                TxtTransport.Text,
                                                                                                TxtDriver.Text,
                                                                                                TxtPlate.Text,
                                                                                                auxFechaI,
                                                                                                auxFechaF,
                                                                                                Nothing,
                                                                                                Nothing,
                                                                                                Nothing)

            ' Clearing first keeps repeated searches from piling up a second "DataSet1" source
            ' from the previous run.
            ReportViewer1.LocalReport.DataSources.Clear()
            ' "DataSet1" must match the dataset name in the RDLC; the list holds the filtered
            ' traffic rows.
            Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", _Report)
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)


            ' A data source needs a collection, so the single owner record is wrapped in a
            ' one-item list for "DataSet2".
            Dim _listReport2 As List(Of SWSecure.LORVAFEN_OWNERS) = New List(Of SWSecure.LORVAFEN_OWNERS)
            _listReport2.Add(ctx.Owner)
            Dim ReportDataSource As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", _listReport2)
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource)
            '############################################################
            '# Sólo aplica para msg multiidioma
            ReportViewer1.LocalReport.Refresh()

            '############################################################
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so a failed search leaves the form
            ' open; Finally still restores the cursor.
            MessageBox.Show("Error, " & ex.Message,
                            "Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error,
                            MessageBoxDefaultButton.Button1)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        RefreshReport(True)
    End Sub
    ''' <summary>
    ''' One handler serves all three filter boxes, so Enter in any of them runs the same search as
    ''' the button.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtTransport.KeyUp, TxtDriver.KeyUp, TxtPlate.KeyUp
        If (e.KeyCode.Equals(Keys.Enter)) Then
            RefreshReport(True)
        End If
    End Sub

    ''' <summary>
    ''' Only the pickers' Enabled state follows the check box; RefreshReport decides on date
    ''' filtering by reading CkbInicio.Checked itself.
    ''' </summary>
    Private Sub CkbInicio_CheckedChanged(sender As Object, e As EventArgs) Handles CkbInicio.CheckedChanged
        If (CkbInicio.Checked = True) Then
            DtpInicio.Enabled = True
            DtpFinal.Enabled = True
        Else
            DtpInicio.Enabled = False
            DtpFinal.Enabled = False
        End If
    End Sub
End Class
