Imports CCLControls
Imports CCLControls.Controls

''' <summary>
''' Paged grid of outbound packing slips for the current owner and depot within a date range.
''' </summary>
Public Class VobOutboundPackingSlipVo2Form_Grid
    Implements CCLControls.CCLIDatagridControl

    ''' <summary>
    ''' The owner and depot ids of every query, and so of both the page and the count, come from
    ''' this context.
    ''' </summary>
    Private ctx As SWSecure.SecurityContext
    Private ServiceMain As IServiceMain

    Public Sub New(ByRef _ctx As SWSecure.SecurityContext)
        InitializeComponent()
        Me.WindowState = FormWindowState.Maximized
        ctx = _ctx
        ServiceMain = New ServiceMain
        SetResources()
    End Sub

    ''' <summary>
    ''' The columns are built on load, but no rows are fetched until a search is made.
    ''' </summary>
    Private Sub VobOutboundPackingSlipVo2Form_Grid_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LoadColumnas()
            LoadDetalleColumnasTipoComboBox()
            LoadBotonesPersonalizados()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the title and search-area captions are set here; column headers are looked up in
    ''' LoadColumnas.
    ''' </summary>
    Private Sub SetResources()
        Using res As New Resources.ResXResourceSet(My.Resources.langFile)
            GrpSearch.Text = res.GetString("AppSearchGrp")
            LblTitle.Text = res.GetString("VobOutboundPakingSlipVo2TitleReportLbl")
            Me.Text = res.GetString("VobOutboundPakingSlipVo2TitleReportLbl")
            BtnSearch.Text = res.GetString("AppSearchBtn")
            LblDateFrom.Text = res.GetString("AppStarDate")
            LblDateTo.Text = res.GetString("AppFinalDate")
        End Using
    End Sub

    ''' <summary>
    ''' Left empty because this form adds no custom buttons to the grid.
    ''' </summary>
    Public Sub LoadBotonesPersonalizados() Implements CCLIDatagridControl.LoadBotonesPersonalizados
    End Sub

    Public Sub LoadColumnas() Implements CCLIDatagridControl.LoadColumnas
        Try
            ' Field, header key and type of each column; the field is also the sort name.
            Dim columnas(,) As Object = {{"TPS_ID", "AppAlbaranLbl", GetType(Long)}, {"OBO_ID", "AppOrderLbl", GetType(Long)},
                {"OBO_ORDER", "AppOrderClieLbl", GetType(String)}, {"OBO_ORDER2", "AppOrderClieAltLbl", GetType(String)},
                {"OBO_PURCHASE_ORDER", "AppPurchaseOrdersLbl", GetType(String)}, {"OBO_INVOICE", "AppInvoiceLbl", GetType(String)},
                {"CRR_NAME", "AppTransportLbl", GetType(String)}, {"TTC_PLATE", "AppPlateLbl", GetType(String)},
                {"OBO_TRACKING_NUMBER", "AppTransportNo1Lbl", GetType(String)}, {"OBO_ORDER_DATE", "AppDateLbl", GetType(Date)},
                {"OBT_CODE", "AppOutputTypeLbl", GetType(String)}, {"OBO_CREATED_BY", "AppCreateByLbl", GetType(String)},
                {"PSL_ITEM_SKU", "AppSkuLbl", GetType(String)}, {"PSL_ITEM_DESCRIPTION", "AppDescription", GetType(String)},
                {"PSL_SERIAL", "AppSerialLbl", GetType(String)}, {"PSL_QTY_PR", "AppLpiQtySumLbl", GetType(Decimal)},
                {"PSL_PRICE", "AppMaiPriceSumLbl", GetType(Decimal)}}
            ' GetUpperBound(0) is the last row index, 16 for the 17 entries, so each row adds
            ' exactly one column in the listed order.
            For i As Integer = 0 To columnas.GetUpperBound(0)
                ' Only the field, header text and type vary from column to column; all the other
                ' arguments are the same for every column.
                CCLDatagridControl1.AgregarColumnas(columnas(i, 0), GetResxMessage(columnas(i, 1)), True, columnas(i, 2), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100,
                                    TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            Next
        Catch ex As Exception
            CCLUtilidades.ShowError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' True starts a new search from the first row; the grid's own page or sort request passes False.
    ''' </summary>
    Public Sub LoadDatos(Initialize As Boolean) Implements CCLIDatagridControl.LoadDatos
        ' The page and the total count are two service calls with the same owner, depot and
        ' day-only dates, so the count matches the filtered rows the grid pages through.
        Try
            ' The button is disabled while the load runs and re-enabled in Finally, even after an
            ' error.
            BtnSearch.Enabled = False
            Cursor.Current = Cursors.WaitCursor
            ' Newest packing slips first until a header is clicked.
            CCLDatagridControl1.DataSource(Of VOB_OUTBOUND_PACKINGSLIP_VO2_vob)(ServiceMain.VobOutBoundPackingSlipVo2(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, DtpDateFrom.Value.Date, DtpDateTo.Value.Date,
                                                                                   CCLDatagridControl1.CCLPaginacionRegistroInicial(Initialize), CCLDatagridControl1.CCLPaginacionCantidadRegistros, CCLDatagridControl1.CCLOrdenamiento("TPS_ID Desc")),
                                                                              ServiceMain.VobOutBoundPackingSlipVo2Count(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, DtpDateFrom.Value.Date, DtpDateTo.Value.Date))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Cursor.Current = Cursors.Default
            BtnSearch.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Left empty because no column here is a combo box.
    ''' </summary>
    Public Sub LoadDetalleColumnasTipoComboBox() Implements CCLIDatagridControl.LoadDetalleColumnasTipoComboBox
    End Sub

    ''' <summary>
    ''' Reloads with the grid's current page and sort, without going back to the first row.
    ''' </summary>
    Private Sub CCLDatagridControl1_CCLConsultarDatos(dtgControl As CCLControls.CCLDatagridControl) Handles CCLDatagridControl1.CCLConsultarDatos
        LoadDatos(False)
    End Sub

    ''' <summary>
    ''' A button search passes True, so a changed date range starts again at the first page.
    ''' </summary>
    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        LoadDatos(True)
    End Sub
End Class
