' Shows an item recall report for the owner and depot in the security context. The user enters
' filters and can also choose a date range. The search button, or Enter in some filter boxes, runs
' RefreshReport. RefreshReport saves the date range in auxFechaI/auxFechaF and fills the embedded
' RDLC with localized label parameters. It then queries ServiceMain.VinItemRecallGetListDt and
' binds the rows as DataSet1 and the owner as DataSet2. The export button runs the same query and
' sends the rows to Excel, reusing the date range saved by the last search.
Imports System.Data.SqlClient
Imports SWSecure
Imports System.Globalization
Imports Microsoft.Reporting.WinForms
Imports SWMaintenance


Public Class QueryRecallForm

#Region "Attributes"
    ''' <summary>
    ''' Gives owner and depot names and IDs to the report parameters and both queries. It is set
    ''' once in the constructor and read on every search and export.
    ''' </summary>
    Private ctx As SecurityContext
    Private ServiceMain As IServiceMain = New ServiceMain
#End Region

    Private Item As VMT_ITEMS_VO1
    ''' <summary>
    ''' Holds the date range from the last RefreshReport, or Nothing when the date checkbox was
    ''' clear. btnExportar_Click reads these fields, not the pickers, so an export before any search
    ''' has no date filter.
    ''' </summary>
    Private auxFechaI As Date?
    Private auxFechaF As Date?

    ''' <summary>
    ''' The pickers start disabled. The checkbox handler enables and disables them as a pair. ctx
    ''' must be set here, because both query paths dereference its Owner and Depot.
    ''' </summary>
    Public Sub New(ByRef _ctx As SecurityContext)
        InitializeComponent()
        Me.WindowState = FormWindowState.Maximized

        ctx = _ctx
        SetResources()
        DtpInicio.Enabled = False
        DtpFinal.Enabled = False

    End Sub

    ''' <summary>
    ''' Renders the viewer once on load, before any search has set parameters or data sources.
    ''' </summary>
    Private Sub QueryQueryRecallFormForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#Region "Resources Loader"

    ''' <summary>
    ''' Reads each caption from the language resource set. The report title key serves both the
    ''' window title and LblTitle, and it is sent again as the report's TitleLbl parameter.
    ''' </summary>
    Private Sub SetResources()
        Using langFile As New System.Resources.ResXResourceSet(My.Resources.langFile)
            GrpSearch.Text = langFile.GetString("AppGrpCliente")
            Me.Text = langFile.GetString("ReCallTitleReportLbl")
            Me.LblTitle.Text = langFile.GetString("ReCallTitleReportLbl")
            Me.BtnSearch.Text = langFile.GetString("AppSearchBtn")
            Me.LblLPN.Text = langFile.GetString("AppLpnLbl")
            Me.LblSku.Text = langFile.GetString("AppSkuLbl")
            Me.LblSku2.Text = langFile.GetString("AppSku2Lbl")
            Me.LblLote.Text = langFile.GetString("AppLoteLbl")
            Me.LblInicio.Text = langFile.GetString("AppStarDate")
            Me.LblFinal.Text = langFile.GetString("AppFinalDate")
            Me.LblDocument.Text = langFile.GetString("AppDocument")
            Me.LblDocument2.Text = langFile.GetString("AppDocument2Lbl")
            Me.LblPurchaseOrder.Text = langFile.GetString("AppPurchaseOrdersLbl")
            Me.LblInvoice.Text = langFile.GetString("AppInvoiceLbl")
        End Using
    End Sub

#End Region

#Region "Methods"

    ''' <summary>
    ''' The embedded report must be chosen before SetParameters, because parameters are matched
    ''' against that report definition. Old data sources are replaced before Refresh. Any failure
    ''' shows a message box rather than propagating, and Finally restores the cursor in every case.
    ''' </summary>
    Private Sub RefreshReport(ByVal Initialize As Boolean)
        Try
            If Me.CkbInicio.Checked Then
                ' .Date drops the time of day, so a picker showing 14:30 on a given day gives
                ' midnight of that day for each bound.
                auxFechaI = DtpInicio.Value.Date
                auxFechaF = DtpFinal.Value.Date
            Else
                auxFechaI = Nothing
                auxFechaF = Nothing
            End If

            Me.Cursor = Cursors.WaitCursor
            Me.ReportViewer1.Visible = True
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.VinItemRecall.rdlc"

            Using langFile As New System.Resources.ResXResourceSet(My.Resources.langFile)
                Dim rdclParams As New List(Of ReportParameter)

                rdclParams.Add(New ReportParameter("TitleLbl", langFile.GetString("ReCallTitleReportLbl")))
                rdclParams.Add(New ReportParameter("DepotLbl", langFile.GetString("AppDepotLbl")))
                rdclParams.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                rdclParams.Add(New ReportParameter("OwnerLbl", langFile.GetString("AppOwnerLbl")))
                rdclParams.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                rdclParams.Add(New ReportParameter("DateProcessLbl", langFile.GetString("AppDateProcessLbl")))
                rdclParams.Add(New ReportParameter("HourProcessLbl", langFile.GetString("AppHourProcessLbl")))
                rdclParams.Add(New ReportParameter("LpnLbl", langFile.GetString("AppLpnLbl")))
                rdclParams.Add(New ReportParameter("SkuLbl", langFile.GetString("AppSkuLbl")))
                rdclParams.Add(New ReportParameter("LoteLbl", langFile.GetString("AppLoteLbl")))
                rdclParams.Add(New ReportParameter("ExpiryDateLbl", langFile.GetString("AppExpiryDateLbl")))
                rdclParams.Add(New ReportParameter("OrderTypeLbl", langFile.GetString("AppOrderTypeLbl")))
                rdclParams.Add(New ReportParameter("DocumentLbl", langFile.GetString("AppDocumentLbl")))
                rdclParams.Add(New ReportParameter("Document2Lbl", langFile.GetString("AppDocument2Lbl")))
                rdclParams.Add(New ReportParameter("PurchaseOrderLbl", langFile.GetString("AppPurchaseOrdersLbl")))
                rdclParams.Add(New ReportParameter("InvoiceLbl", langFile.GetString("AppInvoiceLbl")))
                rdclParams.Add(New ReportParameter("DateTrackingLbl", langFile.GetString("AppDateTrackingLbl")))
                rdclParams.Add(New ReportParameter("TimeTrackingLbl", langFile.GetString("AppTimeTrackingLbl")))
                rdclParams.Add(New ReportParameter("QtyLbl", langFile.GetString("AppQtyLbl")))
                rdclParams.Add(New ReportParameter("QtyPackingLbl", langFile.GetString("AppQtyPackingLbl")))
                rdclParams.Add(New ReportParameter("PriceLbl", langFile.GetString("AppPriceLbl")))
                rdclParams.Add(New ReportParameter("OrderLbl", langFile.GetString("AppOrderLbl")))
                rdclParams.Add(New ReportParameter("ClientLbl", langFile.GetString("AppClientLbl")))
                rdclParams.Add(New ReportParameter("UserLbl", langFile.GetString("AppUserLbl")))

                ' The date parameters are added only when a range was chosen, and CStr formats
                ' them in the current culture. Both bounds are set or cleared together above, so
                ' they appear or are absent as a pair.
                If auxFechaI.HasValue Then
                    rdclParams.Add(New ReportParameter("FechaI", CStr(auxFechaI.Value)))
                End If
                If auxFechaI.HasValue Then
                    rdclParams.Add(New ReportParameter("FechaF", CStr(auxFechaF.Value)))
                End If

                rdclParams.Add(New ReportParameter("PageNumberLbl", langFile.GetString("DefaultRdclPageNumberLbl")))
                rdclParams.Add(New ReportParameter("CopyrightLbl",
                        String.Format(langFile.GetString("DefaultRdclCopyrightLbl"), Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant()))))

                Me.ReportViewer1.LocalReport.SetParameters(rdclParams.ToArray)
            End Using

            ' Text box values are passed as typed, including empty strings. The numeric and
            ' Nothing arguments are fixed for this screen, and the saved date range completes the
            ' filter.
            Dim dtStockQuery = Me.ServiceMain.VinItemRecallGetListDt(0, ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, Me.TxtSku.Text, Me.TxtSku2.Text, Nothing, 0, Me.TxtLpn.Text, Me.TxtLote.Text,
                                                                     Nothing, Nothing, TxtDocument.Text, TxtDocument2.Text, TxtPurchseOrder.Text, TxtInvoice.Text, auxFechaI, auxFechaF,
                                                                     0, 0, 0, Nothing, Nothing, Nothing)

            ' Clearing first ensures only the current results are bound, not those of an earlier
            ' search.
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Dim rds = New ReportDataSource("DataSet1", dtStockQuery)
            Me.ReportViewer1.LocalReport.DataSources.Add(rds)

            ' The owner is wrapped in a one-item list because a ReportDataSource takes a
            ' collection. The report reads owner fields from DataSet2.
            Dim dsOwner = New List(Of SWSecure.LORVAFEN_OWNERS)
            dsOwner.Add(ctx.Owner)
            Dim rdsOwners = New ReportDataSource("DataSet2", dsOwner)
            Me.ReportViewer1.LocalReport.DataSources.Add(rdsOwners)

            Me.ReportViewer1.LocalReport.Refresh()
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show("Error, " + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Events"

    ''' <summary>
    ''' Both search triggers call RefreshReport with True.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        RefreshReport(True)
    End Sub

    ''' <summary>
    ''' Toggles both pickers together. A changed range only takes effect at the next search.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CkbInicio.CheckedChanged
        If Me.CkbInicio.Checked = True Then
            Me.DtpInicio.Enabled = True
            Me.DtpFinal.Enabled = True
        Else
            Me.DtpInicio.Enabled = False
            Me.DtpFinal.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only the SKU, second SKU, LPN and lot boxes search on Enter. The document, purchase order
    ''' and invoice boxes need the button.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtSku.KeyUp, TxtSku2.KeyUp, TxtLpn.KeyUp, TxtLote.KeyUp
        If e.KeyCode.Equals(Keys.Enter) Then
            RefreshReport(True)
        End If
    End Sub

    ''' <summary>
    ''' Repeats RefreshReport's query without touching the viewer. An empty result shows an alert
    ''' instead of exporting, and any exception goes to ShowError.
    ''' </summary>
    Private Sub btnExportar_Click(sender As Object, e As EventArgs) Handles btnExportar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim dtStockQuery = Me.ServiceMain.VinItemRecallGetListDt(0, ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, Me.TxtSku.Text, Me.TxtSku2.Text, Nothing, 0, Me.TxtLpn.Text, Me.TxtLote.Text,
                                                                     Nothing, Nothing, TxtDocument.Text, TxtDocument2.Text, TxtPurchseOrder.Text, TxtInvoice.Text, auxFechaI, auxFechaF,
                                                                     0, 0, 0, Nothing, Nothing, Nothing)
            If (dtStockQuery.Rows.Count > 0) Then
                CCLControls.CCLUtilidades.ExportarExcel(dtStockQuery, True, New ListView(), False)
            Else
                CCLControls.CCLUtilidades.ShowAlert("No existe información para la consuta deseada")
            End If

        Catch ex As Exception
            CCLControls.CCLUtilidades.ShowError(ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region
End Class
