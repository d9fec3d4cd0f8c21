' Shows a local RDLC report of quality-state tracking rows for the owner and depot held in the
' security context, filtered by LPN, SKU, description, lot and an optional date range. The search
' button and the Enter key in any filter box both call RefreshReport. RefreshReport works out the
' date bounds from the checkbox and sets localized labels plus owner and depot values as report
' parameters. It then fetches the rows from the service, binds them with the owner record as two
' data sources and redraws the viewer.
Imports Microsoft.Reporting.WinForms

Public Class QueryVinTrackingQaStatesForm


    ''' <summary>
    ''' Set once in the constructor and read on every refresh for the owner and depot names, their
    ''' IDs in the query, and the owner row bound as the second data source.
    ''' </summary>
    Dim ctx As SWSecure.SecurityContext
    Dim ServiceMain As IServiceMain = New ServiceMain
    Dim Item As VMT_ITEMS_VO1
    ''' <summary>
    ''' The date bounds shared with RefreshReport, recomputed on each refresh; Nothing means no date
    ''' filter is sent and no FechaI or FechaF parameter is set.
    ''' </summary>
    Dim auxFechaI As Date?
    Dim auxFechaF As Date?

    Public Sub New(ByRef _ctx As SWSecure.SecurityContext)
        InitializeComponent()
        Me.WindowState = FormWindowState.Maximized
        ctx = _ctx
        ' Runs after InitializeComponent because it writes to labels and buttons that exist only
        ' once the designer code has built them.
        SetResources()
        DtpInicio.Value = Now
        DtpFinal.Value = Now
        ' Pickers start disabled; only the checkbox handler enables them, and their values are
        ' read only while the checkbox is checked.
        DtpInicio.Enabled = False
        DtpFinal.Enabled = False
    End Sub

    Private Sub QueryVinTrackingQaStatesForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Renders the viewer on first load, before any search has set parameters or bound data
            ' sources.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub SetResources()
        Using langFile As New Resources.ResXResourceSet(My.Resources.langFile) 'Use the language file to set remaining localised resources
            GrpSearch.Text = langFile.GetString("AppGrpCliente") 'Cliente
            Me.Text = langFile.GetString("VinTrackingQaStatesTitleReportLbl")
            LblTitle.Text = langFile.GetString("VinTrackingQaStatesTitleReportLbl")
            BtnSearch.Text = langFile.GetString("AppSearchBtn")
            LblLPN.Text = langFile.GetString("AppLpnLbl")
            LblSku.Text = langFile.GetString("AppSkuLbl")
            LblDescription.Text = langFile.GetString("AppDescription")
            LblLote.Text = langFile.GetString("AppLoteLbl")
            LblInicio.Text = langFile.GetString("AppStarDate")
            LblFinal.Text = langFile.GetString("AppFinalDate")
            LblActivarFiltro.Text = langFile.GetString("AppFiltroLbl")
        End Using 'Clean up the resource file
    End Sub

    ''' <summary>
    ''' The Initialize argument is not read; every call rebuilds parameters and data sources from
    ''' the current filter controls.
    ''' </summary>
    Private Sub RefreshReport(ByVal Initialize As Boolean)
        Try
            If CkbInicio.Checked Then
                ' Date strips the time of day, so a pick of 15:30 on a given day becomes 00:00 of
                ' that day for both bounds.
                auxFechaI = DtpInicio.Value.Date
                auxFechaF = DtpFinal.Value.Date
            Else
                auxFechaI = Nothing
                auxFechaF = Nothing
            End If
            Me.Cursor = Cursors.WaitCursor
            Me.ReportViewer1.Visible = True
            ' This name must match the embedded RDLC resource, or rendering fails and the error
            ' reaches the catch below.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.VinTrackingQaStates.rdlc"
            Using langFile As New Resources.ResXResourceSet(My.Resources.langFile) 'Use the language file to set report parameters
                Dim reportParameters As New List(Of ReportParameter)
                reportParameters.Add(New ReportParameter("TitleLbl", langFile.GetString("VinTrackingQaStatesTitleReportLbl")))
                reportParameters.Add(New ReportParameter("DepotLbl", langFile.GetString("AppDepotLbl")))
                reportParameters.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                reportParameters.Add(New ReportParameter("OwnerLbl", langFile.GetString("AppOwnerLbl")))
                reportParameters.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                reportParameters.Add(New ReportParameter("DateProcessLbl", langFile.GetString("AppDateProcessLbl")))
                reportParameters.Add(New ReportParameter("HourProcessLbl", langFile.GetString("AppHourProcessLbl")))
                reportParameters.Add(New ReportParameter("LpnLbl", langFile.GetString("AppLpnLbl")))
                reportParameters.Add(New ReportParameter("SkuLbl", langFile.GetString("AppSkuLbl")))
                reportParameters.Add(New ReportParameter("LoteLbl", langFile.GetString("AppLoteLbl")))
                reportParameters.Add(New ReportParameter("SerialLbl", langFile.GetString("AppSerialLbl")))
                reportParameters.Add(New ReportParameter("DescriptionLbl", langFile.GetString("AppDescription")))
                reportParameters.Add(New ReportParameter("ExpiryDateLbl", langFile.GetString("AppExpiryDateLbl")))
                reportParameters.Add(New ReportParameter("LpiQtyLbl", langFile.GetString("AppQuantityLbl")))
                reportParameters.Add(New ReportParameter("UomCodeLbl", langFile.GetString("AppUomCodeLbl")))
                reportParameters.Add(New ReportParameter("OldQaStatesLbl", langFile.GetString("AppOldQaStatesLbl")))
                reportParameters.Add(New ReportParameter("NewQaStatesLbl", langFile.GetString("AppNewQaStatesLbl")))
                reportParameters.Add(New ReportParameter("CreateLbl", langFile.GetString("AppCreateLbl")))
                If auxFechaI.HasValue Then
                    ' CStr formats the date with the current culture, so the report receives it as
                    ' culture-dependent text.
                    reportParameters.Add(New ReportParameter("FechaI", CStr(auxFechaI.Value)))
                End If
                If auxFechaF.HasValue Then
                    reportParameters.Add(New ReportParameter("FechaF", CStr(auxFechaF.Value)))
                End If
                reportParameters.Add(New ReportParameter("PageNumberLbl", langFile.GetString("DefaultRdclPageNumberLbl")))
                Dim copyrightTextTemplate As String = langFile.GetString("DefaultRdclCopyrightLbl")
                ' Lowercasing first matters because ToTitleCase leaves all-caps words unchanged;
                ' "BLUE RIVER" becomes "blue river" and then "Blue River", which fills the
                ' template's format placeholder.
                Dim copyrightText As String = String.Format(copyrightTextTemplate, Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant))
                reportParameters.Add(New ReportParameter("CopyrightLbl", copyrightText))
                ReportViewer1.LocalReport.SetParameters(reportParameters.ToArray)
            End Using 'Cleanup the resource file
            Dim DataSet1 As List(Of VIN_TRACKING_QA_STATES_VO1)
            ' Filter text is passed exactly as typed, empty strings included, together with the
            ' same fixed 0 and Nothing arguments on every call.
            DataSet1 = ServiceMain.VinTrackingQaStatesGetList(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, 0, TxtLpn.Text, TxtSku.Text,
                                                              TxtDescription.Text, TxtLote.Text, Nothing, Nothing, Nothing, Nothing, Nothing, auxFechaI, auxFechaF)
            ' Clearing first keeps repeated searches from piling up data sources with the same
            ' names as the report's datasets.
            ReportViewer1.LocalReport.DataSources.Clear()
            Dim rDs1 As New ReportDataSource("DataSet1", DataSet1)
            ReportViewer1.LocalReport.DataSources.Add(rDs1)
            'Se envian los datos del cliente para que aparezcan las imagenes en el reporte
            Dim DataSet2 As List(Of SWSecure.LORVAFEN_OWNERS) = New List(Of SWSecure.LORVAFEN_OWNERS)
            ' A one-item list, because ReportDataSource needs a collection even for the single
            ' owner record.
            DataSet2.Add(ctx.Owner)
            Dim rDs2 As ReportDataSource = New ReportDataSource("DataSet2", DataSet2)
            ReportViewer1.LocalReport.DataSources.Add(rDs2)

            ReportViewer1.LocalReport.Refresh()
            ' Both refresh calls are needed to redraw with the new parameters and data.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' Any failure in parameters, the query or rendering is shown to the user instead of
            ' propagating, and Finally restores the cursor on both paths.
            MessageBox.Show("Error, " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        RefreshReport(True)
    End Sub

    ''' <summary>
    ''' Keeps both date pickers enabled only while the date filter checkbox is checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkbInicio.CheckedChanged
        If CkbInicio.Checked Then
            DtpInicio.Enabled = True
            DtpFinal.Enabled = True
        Else
            DtpInicio.Enabled = False
            DtpFinal.Enabled = False
        End If
    End Sub

    Private Sub Search_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtSku.KeyUp, TxtLpn.KeyUp, TxtLote.KeyUp, TxtDescription.KeyUp
        ' Only Enter starts a search; other keys just edit the filter text.
        If e.KeyCode.Equals(Windows.Forms.Keys.Enter) Then
            RefreshReport(True)
        End If
    End Sub

End Class
