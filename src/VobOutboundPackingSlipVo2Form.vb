' Shows a local RDLC report of outbound packing slips for the owner and depot in the security
' context, filtered by a date range. The constructor stores the context and loads localized
' captions. Clicking search, or pressing Enter in either date picker, calls RefreshReport.
' RefreshReport sets the report parameters, queries ServiceMain with the owner, depot and both
' picker dates, binds two data sources and renders the report. The context's Owner and Depot must
' be set before any refresh, because every refresh reads them.
Imports System.Globalization
Imports Microsoft.Reporting.WinForms

Public Class VobOutboundPackingSlipVo2Form
    ''' <summary>
    ''' Supplies the owner and depot names used as report parameters, the IDs used in the query, and
    ''' the single row for DataSet2.
    ''' </summary>
    Private ctx As SWSecure.SecurityContext
    Dim ServiceMain As IServiceMain = New ServiceMain()

    Private auxFechaI As Nullable(Of DateTime)

    Private auxFechaF As Nullable(Of DateTime)

    Public Sub New(ByRef _ctx As SWSecure.SecurityContext)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' The form opens maximized so the report viewer gets the whole screen.
        Me.WindowState = FormWindowState.Maximized
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ctx = _ctx
        ' This runs after InitializeComponent because it writes to controls that the designer code
        ' creates.
        SetResources()

    End Sub

    Private Sub VobOutboundPackingSlipVo2Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Renders the viewer before any search, so no report data is bound yet.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub SetResources()

        ' Disposing the resource set at the end of the Using block releases the language file
        ' after the captions are read.
        Using langResources As New System.Resources.ResXResourceSet(My.Resources.langFile)

            GrpSearch.Text = langResources.GetString("AppSearchGrp")
            LblTitle.Text = langResources.GetString("VobOutboundPakingSlipVo2TitleReportLbl")
            Me.Text = langResources.GetString("VobOutboundPakingSlipVo2TitleReportLbl")
            BtnSearch.Text = langResources.GetString("AppSearchBtn")
            LblDateFrom.Text = langResources.GetString("AppStarDate")
            LblDateTo.Text = langResources.GetString("AppFinalDate")

        End Using

    End Sub

    Private Sub RefreshReport(Initialize As Boolean)
        Try

            Me.Cursor = Cursors.WaitCursor

            Me.ReportViewer1.Visible = True

            ' The report definition is assigned before SetParameters, because parameter names are
            ' checked against this report.
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.VobOutboundPackingSlipVo2.rdlc"

            Dim rdsd1 As ReportDataSource
            Dim ds1 As List(Of VOB_OUTBOUND_PACKINGSLIP_VO2_vob)
            Dim rds2 As ReportDataSource
            Dim ds2 As List(Of SWSecure.LORVAFEN_OWNERS)
            Dim Rpp As List(Of ReportParameter)


            ' Each name passed to ReportParameter must match a parameter declared in the RDLC, or
            ' SetParameters throws and the error message below is shown.
            Using langResources As New System.Resources.ResXResourceSet(My.Resources.langFile)
                Rpp = New List(Of ReportParameter)()
                Rpp.Add(New ReportParameter("TitleLbl", langResources.GetString("VobOutboundPakingSlipVo2TitleReportLbl")))
                Rpp.Add(New ReportParameter("DepotLbl", langResources.GetString("AppDepotLbl")))
                Rpp.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                Rpp.Add(New ReportParameter("OwnerLbl", langResources.GetString("AppOwnerLbl")))
                Rpp.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                Rpp.Add(New ReportParameter("DateProcessLbl", langResources.GetString("AppDateProcessLbl")))
                Rpp.Add(New ReportParameter("HourProcessLbl", langResources.GetString("AppHourProcessLbl")))
                Rpp.Add(New ReportParameter("TpsIdLbl", langResources.GetString("AppAlbaranLbl")))
                Rpp.Add(New ReportParameter("OboIdLbl", langResources.GetString("AppOrderLbl")))
                Rpp.Add(New ReportParameter("OrderLbl", langResources.GetString("AppOrderClieLbl")))
                Rpp.Add(New ReportParameter("Order2Lbl", langResources.GetString("AppOrderClieAltLbl")))
                Rpp.Add(New ReportParameter("PurchaseOrderLbl", langResources.GetString("AppPurchaseOrdersLbl")))
                Rpp.Add(New ReportParameter("InvoiceLbl", langResources.GetString("AppInvoiceLbl")))
                Rpp.Add(New ReportParameter("CrrNameLbl", langResources.GetString("AppTransportLbl")))
                Rpp.Add(New ReportParameter("PlateLbl", langResources.GetString("AppDriverLbl")))
                Rpp.Add(New ReportParameter("TrackingNumberLbl", langResources.GetString("AppTransportNo1Lbl")))

                Rpp.Add(New ReportParameter("OrderDateLbl", langResources.GetString("AppDateLbl")))
                Rpp.Add(New ReportParameter("CodeLbl", langResources.GetString("AppOutputTypeLbl")))
                Rpp.Add(New ReportParameter("CreateByLbl", langResources.GetString("AppCreateByLbl")))
                Rpp.Add(New ReportParameter("ItemSkuLbl", langResources.GetString("AppSkuLbl")))
                Rpp.Add(New ReportParameter("ItemDescriptionLbl", langResources.GetString("AppDescription")))
                Rpp.Add(New ReportParameter("SerialLbl", langResources.GetString("AppSerialLbl")))
                Rpp.Add(New ReportParameter("QtyPrLbl", langResources.GetString("AppLpiQtySumLbl")))
                Rpp.Add(New ReportParameter("PriceLbl", langResources.GetString("AppMaiPriceSumLbl")))

                Rpp.Add(New ReportParameter("PageNumberLbl", langResources.GetString("DefaultRdclPageNumberLbl")))

                ' The owner name is lowercased and then title-cased before it fills the format
                ' string. For example, "BLUE RIVER" becomes "Blue River".
                Dim copyrightText As String = String.Format(langResources.GetString("DefaultRdclCopyrightLbl"), CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant()))
                Rpp.Add(New ReportParameter("CopyrightLbl", copyrightText))

                Me.ReportViewer1.LocalReport.SetParameters(Rpp.ToArray())
            End Using

            ' CDate parses each picker's Text using the current culture. Text that cannot be
            ' parsed throws here, before any data source is replaced.
            ds1 = ServiceMain.VobOutBoundPackingSlipVo2_Vob(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, CDate(DtpDateFrom.Text), CDate(DtpDateTo.Text))

            ' The data sources are cleared so a repeated search does not add a second "DataSet1"
            ' or "DataSet2" beside the old ones.
            Me.ReportViewer1.LocalReport.DataSources.Clear()

            rdsd1 = New ReportDataSource("DataSet1", ds1)

            Me.ReportViewer1.LocalReport.DataSources.Add(rdsd1)

            ' DataSet2 holds one row, the current owner, for the report's owner fields.
            ds2 = New List(Of SWSecure.LORVAFEN_OWNERS)
            ds2.Add(ctx.Owner)
            rds2 = New ReportDataSource("DataSet2", ds2)
            Me.ReportViewer1.LocalReport.DataSources.Add(rds2)

            Me.ReportViewer1.LocalReport.Refresh()
            ' The local report is refreshed before RefreshReport so the viewer renders with the
            ' new parameters and data.
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' Failures are shown to the user and not rethrown, so the calling event handlers never
            ' receive an exception from this method.
            MessageBox.Show("Error, " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' The wait cursor is reset here, whether the refresh succeeds or fails.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles DtpDateFrom.KeyUp, DtpDateTo.KeyUp
        ' Only the Enter key starts a search; every other key is ignored.
        If (e.KeyCode.Equals(Keys.Enter)) Then
            RefreshReport(True)
        End If
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            ' RefreshReport catches its own exceptions, so a failed search shows a message box.
            RefreshReport(True)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
