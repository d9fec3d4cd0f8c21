''' <summary>
''' Searches outbound order planning rows and shows them in a paged grid. The constructor creates
''' the data service, fills the labels and the two filter combos, and sets up the date pickers; Load
''' then defines the grid columns, and no data appears until a search runs. The search button, the
''' Enter key in the filter boxes and the grid's own query event all call LoadDatos. LoadDatos reads
''' every filter and sends the same values to two service calls, one for the current page of rows
''' and one for the total count. The security context supplies the owner and depot that scope every
''' query.
''' </summary>
Public Class VobOutboundOrdersPlanningVo1Form
    Implements CCLControls.CCLIDatagridControl


    ''' <summary>
    ''' Received in the constructor; its Owner.OWN_ID and Depot.DPT_ID are the first two arguments
    ''' of both queries in LoadDatos.
    ''' </summary>
    Private ctx As SWSecure.SecurityContext
    ''' <summary>
    ''' Created in the constructor and shared by SetResources, which loads the combo lists, and
    ''' LoadDatos, which runs the queries.
    ''' </summary>
    Private ServiceMain As IServiceMain
    ''' <summary>
    ''' Start and end of the date filter, rewritten on every LoadDatos call; both are Nothing while
    ''' CkbInicio is unchecked, so they always hold the range of the latest search.
    ''' </summary>
    Private auxFechaI As Date?
    Private auxFechaF As Date?

    Public Sub New(ByRef _ctx As SWSecure.SecurityContext)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' ServiceMain must be assigned before SetResources runs, because SetResources fills both
        ' combos through it; in the other order the combo loading would throw a
        ' NullReferenceException.
        Me.WindowState = FormWindowState.Maximized
        ctx = _ctx

        ServiceMain = New DALVATRO.ServiceMain
        SetResources()

        ' Both pickers start at today's date and stay disabled until CkbInicio raises
        ' CheckedChanged with Checked set to True.
        DtpInicio.Value = Now
        DtpFinal.Value = Now

        DtpInicio.Enabled = False
        DtpFinal.Enabled = False


    End Sub


    ''' <summary>
    ''' Runs the three interface setup steps in order; an exception in one shows its message and
    ''' skips the steps after it, and no data is loaded here, so the grid starts empty.
    ''' </summary>
    Private Sub VobOutboundOrdersPlanningVo1Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LoadColumnas()
            LoadDetalleColumnasTipoComboBox()
            LoadBotonesPersonalizados()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Label texts come from a ResX resource set opened on My.Resources.langFile and disposed by
    ''' the Using block, while the grid headers in LoadColumnas use Util.GetResxMessage instead.
    ''' </summary>
    Private Sub SetResources()

        Using r As New System.Resources.ResXResourceSet(My.Resources.langFile)


            GrpSearch.Text = r.GetString("AppSearchGrp")
            Me.Text = r.GetString("VobOutboundOrdersPlanningVo1")
            LblTitle.Text = r.GetString("VobOutboundOrdersPlanningVo1")

            BtnSearch.Text = r.GetString("AppSearchBtn")

            LblSku.Text = r.GetString("AppSkuLbl")
            LblInvoice.Text = r.GetString("AppInvoiceLbl")
            LblOrder2.Text = r.GetString("AppTransferLbl")
            LblOboId.Text = r.GetString("AppOrderLbl")
            LblOrder.Text = r.GetString("AppOrder")


            LblInicio.Text = r.GetString("AppStarDate")
            LblFinal.Text = r.GetString("AppFinalDate")
            LblActivarFiltro.Text = r.GetString("AppFiltroLbl")


            LblState.Text = r.GetString("AppStateLbl")

            LblOutboundType.Text = r.GetString("AppDeliveryTypeLbl")

            ' Each combo shows the description and carries the code as its value; LoadDatos sends
            ' SelectedValue through CStr as the state and type filters. Setting SelectedIndex to 0
            ' selects the first row of the list, and on an empty list it throws
            ' ArgumentOutOfRangeException, which escapes the constructor.
            CmbState.DataSource = ServiceMain.LorvafenOutboundorderStatesGetCmbList()
            CmbState.DisplayMember = "OOS_DESCRIPTION"
            CmbState.ValueMember = "OOS_CODE"
            CmbState.SelectedIndex = 0


            CmbOutboundType.DataSource = ServiceMain.LorvafenOutboundTypeGetCmbList()
            CmbOutboundType.DisplayMember = "OBT_DESCRIPTION"
            CmbOutboundType.ValueMember = "OBT_CODE2"
            CmbOutboundType.SelectedIndex = 0

        End Using

    End Sub

    Public Sub LoadBotonesPersonalizados() Implements CCLControls.CCLIDatagridControl.LoadBotonesPersonalizados
        Try
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Adds one grid column per call, each bound to the field named in the first argument with a
    ''' header text from Util.GetResxMessage; apart from the field, header and type, almost every
    ''' column takes the same settings.
    ''' </summary>
    Public Sub LoadColumnas() Implements CCLControls.CCLIDatagridControl.LoadColumnas
        Try
            CCLDatagridControl1.AgregarColumnas("OBO_ID", Util.GetResxMessage("AppOrderLbl"), True, GetType(Long), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("OBO_ORDER", Util.GetResxMessage("AppOrder"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("OBO_ORDER2", Util.GetResxMessage("AppTransferLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("OBO_INVOICE", Util.GetResxMessage("AppInvoiceLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)

            ' Date columns, this one and TPS_CONFIRMATION_DATE, differ from the text columns in
            ' three places: the argument before the width is False, the width is 160 instead of
            ' 100, and the format string is "dd/MM/yyyy".
            CCLDatagridControl1.AgregarColumnas("OBO_ORDER_DATE", Util.GetResxMessage("AppDateTransferLbl"), True, GetType(Date), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, False, 160, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "dd/MM/yyyy", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("OBO_TRACKING_NUMBER", Util.GetResxMessage("AppDocument"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("DPT_NAME", Util.GetResxMessage("AppWarehouseOriginLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("STR_NAME", Util.GetResxMessage("AppWarehouseDestinyLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)

            CCLDatagridControl1.AgregarColumnas("OBT_DESCRIPTION", Util.GetResxMessage("AppDeliveryTypeLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("TPS_ID", Util.GetResxMessage("AppAlbaranLbl"), True, GetType(Long), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("TPS_CONFIRMATION_DATE", Util.GetResxMessage("AppConfirmationDateLbl"), True, GetType(Date), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, False, 160, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "dd/MM/yyyy", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("OOS_DESCRIPTION", Util.GetResxMessage("AppStateOrdeLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)

            CCLDatagridControl1.AgregarColumnas("CST_NAME", Util.GetResxMessage("AppGrpCliente"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("CIT_NAME", Util.GetResxMessage("LoginFrmCityLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("OBO_STORE_NEIGHBORHOOD", Util.GetResxMessage("AppDistrictLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)

            CCLDatagridControl1.AgregarColumnas("OBO_STORE_ADDRESS", Util.GetResxMessage("AppAddressLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("OBO_STORE_PHONE", Util.GetResxMessage("AppPhoneLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("MAI_SKU", Util.GetResxMessage("AppAlternateLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("MAI_DESCRIPTION", Util.GetResxMessage("VinInvtItemsDescriptionLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("ITT_DESCRIPTION", Util.GetResxMessage("AppCategoryLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("ITC_DESCRIPTION", Util.GetResxMessage("AppSubCategoryLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("TTC_PLATE", Util.GetResxMessage("AppPlateLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("TRK_NAME", Util.GetResxMessage("AppDriverLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("CRR_NAME", Util.GetResxMessage("AppTransportLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            ' Quantity, booked, delivered, price, weight and volume columns are typed Decimal but
            ' keep the same width and empty format string as the text columns.
            CCLDatagridControl1.AgregarColumnas("OOL_QTY", Util.GetResxMessage("AppQuantityLbl"), True, GetType(Decimal), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("OOL_QTY_BOOKED", Util.GetResxMessage("AppQtyBookedLbl"), True, GetType(Decimal), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("OOL_QTY_DELIVERY", Util.GetResxMessage("AppQrtDeliveryLbl"), True, GetType(Decimal), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("OOL_PRICETAX", Util.GetResxMessage("AppMaiPriceSumLbl"), True, GetType(Decimal), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("ITU_WEIGHT_VALUE", Util.GetResxMessage("AppWeightLblLbl"), True, GetType(Decimal), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("ITU_VOLUME_VALUE", Util.GetResxMessage("AppVolumenValueLbl"), True, GetType(Decimal), CCLControls.Controls.TipoCampoDataGridView.Texto, True, True, True, CCLControls.Controls.TipoOrden.Ninguno, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, 0, False, False, "A", "I", "", False, CCLControls.Controls.CCLBoolean.Nulo, "", False, False, Nothing)

        Catch ex As Exception
            ' The error is shown here instead of rethrown, so a failing column stops only the
            ' columns after it, and the Load handler still goes on to its remaining steps.
            CCLControls.CCLUtilidades.ShowError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Initialize is handed to CCLPaginacionRegistroInicial to pick the first record of the page;
    ''' the search button and Enter key pass True, the grid's CCLConsultarDatos event passes False.
    ''' </summary>
    Public Sub LoadDatos(Initialize As Boolean) Implements CCLControls.CCLIDatagridControl.LoadDatos
        ' Stays Nothing when TxtOboId is empty, so the order id is left out of the filter.
        Dim OboId As Long?
        Try
            ' The button is disabled and the wait cursor shown for the whole query; the Finally
            ' block restores both even when a query or conversion fails.
            btnSearch.Enabled = False
            Cursor.Current = Cursors.WaitCursor

            ' Date filtering applies only while the checkbox is checked; .Date drops the time
            ' part, so a picker value of 14:35 on a given day is sent as midnight of that day for
            ' both bounds.
            If CkbInicio.Checked Then
                auxFechaI = DtpInicio.Value.Date
                auxFechaF = DtpFinal.Value.Date
            Else
                auxFechaI = Nothing
                auxFechaF = Nothing
            End If

            ' Convert.ToInt64 throws on text that is not an integer, such as "12a", or on a value
            ' beyond the Int64 range; the Catch below shows the message and no query runs.
            If TxtOboId.Text <> "" Then
                OboId = System.Convert.ToInt64(TxtOboId.Text)
            End If

            ' The first call returns the page of rows, using the grid's start record, page size
            ' and ordering; the second returns the total count for the pager. Both receive the
            ' same filter arguments in the same order, and a new filter must be added to both, or
            ' the count will not match the rows shown.
            CCLDatagridControl1.DataSource(ServiceMain.VobOutboundOrdersPlanningV01(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, TxtSku.Text,
                OboId,
                TxtOrder.Text, TxtOrder2.Text, TxtInvoice.Text,
                CStr(CmbState.SelectedValue), CStr(CmbOutboundType.SelectedValue), auxFechaI, auxFechaF,
                CCLDatagridControl1.CCLPaginacionRegistroInicial(Initialize),
                CCLDatagridControl1.CCLPaginacionCantidadRegistros,
                CCLDatagridControl1.CCLOrdenamiento("")),
                ServiceMain.VobOutboundOrdersPlanningV01Count(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, TxtSku.Text,
                OboId,
                TxtOrder.Text, TxtOrder2.Text, TxtInvoice.Text,
                CStr(CmbState.SelectedValue), CStr(CmbOutboundType.SelectedValue), auxFechaI, auxFechaF))

        Catch ex As Exception
            ' If either service call throws, DataSource is never reached, so the grid keeps the
            ' rows of the previous search.
            MessageBox.Show(ex.Message)
        Finally
            Cursor.Current = Cursors.Default
            btnSearch.Enabled = True
        End Try
    End Sub

    Public Sub LoadDetalleColumnasTipoComboBox() Implements CCLControls.CCLIDatagridControl.LoadDetalleColumnasTipoComboBox
        Try


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Raised by the grid when it needs data again; it passes False, unlike the search triggers,
    ''' and since LoadDatos catches its own errors this Catch rarely fires.
    ''' </summary>
    Private Sub DatagridControlCCL1_DalvodexConsultarDatos(dtgControl As CCLControls.CCLDatagridControl) Handles CCLDatagridControl1.CCLConsultarDatos
        Try
            LoadDatos(False)
        Catch ex As Exception
            CCLControls.CCLUtilidades.ShowError(ex)
        End Try
    End Sub

    Private Sub Form2_FormClosing(sender As Object, e As FormClosingEventArgs)
        LoadDatos(False)
    End Sub

    ''' <summary>
    ''' Enter in any of the five text boxes or the state combo starts a new search with Initialize
    ''' True; CmbOutboundType and the date pickers are not in this list, so Enter there does
    ''' nothing.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtSku.KeyUp, TxtInvoice.KeyUp, TxtOrder2.KeyUp, CmbState.KeyUp, TxtOboId.KeyUp, TxtOrder.KeyUp
        If e.KeyCode.Equals(Keys.Enter) Then
            LoadDatos(True)


        End If
    End Sub


    ''' <summary>
    ''' Starts a new search. LoadDatos disables this same control through btnSearch, since VB names
    ''' ignore case, and it handles its own errors, so this Catch is reached only for errors outside
    ''' its Try block.
    ''' </summary>
    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadDatos(True)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enables or disables both pickers together; LoadDatos reads CkbInicio.Checked directly, so
    ''' the picker state only controls whether the dates can be edited.
    ''' </summary>
    Private Sub CkbInicio_CheckedChanged(sender As Object, e As EventArgs) Handles CkbInicio.CheckedChanged
        If CkbInicio.Checked Then
            DtpInicio.Enabled = True
            DtpFinal.Enabled = True
        Else
            DtpInicio.Enabled = False
            DtpFinal.Enabled = False
        End If
    End Sub
End Class
