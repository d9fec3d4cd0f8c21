''' <summary>
''' A search form that shows inbound packing-slip lines in a paged grid. Results are filtered by the
''' owner and depot from the security context, plus an optional SKU, order id, order text, two
''' document fields and a date range. The constructor localizes the captions and disables the date
''' pickers, and Load defines the grid columns. Searches start from the button, from Enter in a
''' filter box, or from the grid's own data request, and all of them end in LoadDatos. LoadDatos
''' sends identical filters to a list query and a count query so the grid can page.
''' </summary>
Public Class VinInboundPackingslipVo4
    Implements CCLControls.CCLIDatagridControl

#Region "Variables"
    ''' <summary>
    ''' Supplies the owner and depot ids that are sent with every list and count query.
    ''' </summary>
    Private ctx As SWSecure.SecurityContext
    Private ServiceMain As IServiceMain
    ''' <summary>
    ''' Date-only lower bound for the query, and Nothing whenever the date filter checkbox is
    ''' unticked.
    ''' </summary>
    Private auxFechaI As Date?
    Private auxFechaF As Date?
#End Region

    Public Sub New(ByRef _ctx As SWSecure.SecurityContext)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        Me.WindowState = FormWindowState.Maximized
        ctx = _ctx
        ServiceMain = New ServiceMain
        SetResources()

        ' Both pickers start at the current date and stay disabled until CkbInicio is ticked,
        ' which keeps them in step with CkbInicio_CheckedChanged.
        DtpInicio.Value = Now
        DtpFinal.Value = Now

        DtpInicio.Enabled = False
        DtpFinal.Enabled = False
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub VobOutboundOrdersPlanningVo1Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Columns are defined before any search can bind rows, because LoadDatos supplies data
            ' whose fields must match these column names.
            LoadColumnas()
            LoadDetalleColumnasTipoComboBox()
            LoadBotonesPersonalizados()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub SetResources()
        ' Each caption is looked up by key in a resource set read from My.Resources.langFile. The
        ' Using block disposes the set once the labels are filled.
        Using resx As New System.Resources.ResXResourceSet(My.Resources.langFile)
            GrpSearch.Text = resx.GetString("AppSearchGrp")
            Me.Text = resx.GetString("VinInboundPackingslipVo4TitleLbl")
            LblTitle.Text = resx.GetString("VinInboundPackingslipVo4TitleLbl")
            BtnSearch.Text = resx.GetString("AppSearchBtn")
            LblSku.Text = resx.GetString("AppSkuLbl")
            LblDocument2.Text = resx.GetString("AppDocument2Lbl")
            LblDocumentLbl.Text = resx.GetString("AppDocument")
            LblOboId.Text = resx.GetString("AppOrderLbl")
            LblOrder.Text = resx.GetString("AppOrder")
            LblInicio.Text = resx.GetString("AppStarDate")
            LblFinal.Text = resx.GetString("AppFinalDate")
            LblActivarFiltro.Text = resx.GetString("AppFiltroLbl")
        End Using
    End Sub
#Region "Funciones Para CCLDatagridControl"
    Public Sub LoadBotonesPersonalizados() Implements CCLControls.CCLIDatagridControl.LoadBotonesPersonalizados
        Try

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Public Sub LoadColumnas() Implements CCLControls.CCLIDatagridControl.LoadColumnas
        Try

            With CCLDatagridControl1

                ' Each call maps a field of VIN_INBOUND_PACKINGSLIP_VO4 to a localized header, a
                ' visibility flag and a value type.
                .AgregarColumnas("IBO_ID", Util.GetResxMessage("AppOrderLbl"), True, GetType(Long))
                .AgregarColumnas("IBO_ORDER", Util.GetResxMessage("AppOrder"), True, GetType(String))
                .AgregarColumnas("PRV_NAME", Util.GetResxMessage("AppProviderLbl"), True, GetType(String))
                .AgregarColumnas("IBT_DESCRIPTION", Util.GetResxMessage("AppInboundTypeLbl"), True, GetType(String))
                ' The only column given extra positional options, including a day/month/year
                ' display format for the transfer date.
                .AgregarColumnas("TPS_DATE", Util.GetResxMessage("AppTransferDateLbl"), True, GetType(System.DateTime), , , , , , , False, 160, , , , , , , "dd/MM/yyyy")
                .AgregarColumnas("IOS_DESCRIPTION", Util.GetResxMessage("AppStateOrdeLbl"), True, GetType(String))
                .AgregarColumnas("TPS_DOCUMENT", Util.GetResxMessage("AppDocument"), True, GetType(String))
                .AgregarColumnas("TPS_DOCUMENT2", Util.GetResxMessage("AppDocument2Lbl"), True, GetType(String))
                .AgregarColumnas("MAI_SKU", Util.GetResxMessage("AppAlternateLbl"), True, GetType(String))
                .AgregarColumnas("MAI_DESCRIPTION", Util.GetResxMessage("VinInvtItemsDescriptionLbl"), True, GetType(String))
                .AgregarColumnas("ITT_DESCRIPTION", Util.GetResxMessage("AppCategoryLbl"), True, GetType(String))
                .AgregarColumnas("ITC_DESCRIPTION", Util.GetResxMessage("AppSubCategoryLbl"), True, GetType(String))
                .AgregarColumnas("TTC_PLATE", Util.GetResxMessage("AppPlateLbl"), True, GetType(String))
                .AgregarColumnas("TRK_NAME", Util.GetResxMessage("AppDriverLbl"), True, GetType(String))
                .AgregarColumnas("CRR_NAME", Util.GetResxMessage("AppTransportLbl"), True, GetType(String))
                .AgregarColumnas("IOL_QTY", Util.GetResxMessage("AppQuantityLbl"), True, GetType(Decimal))
                .AgregarColumnas("PSL_QTY_PR", Util.GetResxMessage("AppReceivedAmountLbl"), True, GetType(Decimal))
                .AgregarColumnas("IOL_QTY_REMAINING", Util.GetResxMessage("AppNoveltyLbl"), True, GetType(Decimal))
                .AgregarColumnas("IOL_PRICETAX", Util.GetResxMessage("AppMaiPriceSumLbl"), True, GetType(Decimal))

            End With
        Catch ex As Exception
            CCLControls.CCLUtilidades.ShowError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Initialize goes to CCLPaginacionRegistroInicial to choose the starting record. User searches
    ''' pass True, while the grid's own data request passes False.
    ''' </summary>
    Public Sub LoadDatos(ByVal Initialize As Boolean) Implements CCLControls.CCLIDatagridControl.LoadDatos


        Dim IboId As Long?

        Try
            ' The button is disabled and the wait cursor shown while the queries run. The Finally
            ' block restores both even when a query or conversion fails.
            BtnSearch.Enabled = False
            Cursor.Current = Cursors.WaitCursor


            If CkbInicio.Checked Then
                ' Date drops the time part, so a range picked on one day sends two midnight
                ' values.
                auxFechaI = DtpInicio.Value.Date
                auxFechaF = DtpFinal.Value.Date
            Else
                auxFechaI = Nothing
                auxFechaF = Nothing
            End If

            ' An empty box leaves IboId as Nothing. Non-numeric or too-large text makes
            ' Convert.ToInt64 throw, and the Catch below shows that as a message with no query
            ' run.
            If TxtOboId.Text <> "" Then
                IboId = Convert.ToInt64(TxtOboId.Text)
            End If

            ' The list call adds the grid's start record, page size and sort order to the shared
            ' filters. The count call uses only the filters, so the grid can know the total rows
            ' across pages.
            CCLDatagridControl1.DataSource(Of VIN_INBOUND_PACKINGSLIP_VO4)(ServiceMain.VinInboundPackingslipVo4GetList(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, TxtSku.Text,
                                                                                      IboId, TxtOrder.Text, TxtDocument.Text,
                                                                                      TxtDocument2.Text, auxFechaI, auxFechaF, CCLDatagridControl1.CCLPaginacionRegistroInicial(Initialize),
                                                                                      CCLDatagridControl1.CCLPaginacionCantidadRegistros, CCLDatagridControl1.CCLOrdenamiento("")),
                                                                                           ServiceMain.VinInboundPackingslipVo4GetListCount(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, TxtSku.Text,
                                                                                      IboId, TxtOrder.Text, TxtDocument.Text,
                                                                                      TxtDocument2.Text, auxFechaI, auxFechaF))

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Cursor.Current = Cursors.Default
            BtnSearch.Enabled = True
        End Try

    End Sub

    Public Sub LoadDetalleColumnasTipoComboBox() Implements CCLControls.CCLIDatagridControl.LoadDetalleColumnasTipoComboBox
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads with Initialize set to False, so the grid's paging position feeds
    ''' CCLPaginacionRegistroInicial instead of a restart.
    ''' </summary>
    Private Sub DatagridControlCCL1_DalvodexConsultarDatos(ByVal dtgControl As CCLControls.CCLDatagridControl) Handles CCLDatagridControl1.CCLConsultarDatos
        Try
            LoadDatos(False)
        Catch ex As Exception
            CCLControls.CCLUtilidades.ShowError(ex)
        End Try
    End Sub
#End Region

    Private Sub Form2_FormClosing(sender As Object, e As FormClosingEventArgs)
        LoadDatos(False)
    End Sub

    ''' <summary>
    ''' Pressing Enter in any of the five filter boxes runs the same fresh search as the button.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtSku.KeyUp, TxtDocument2.KeyUp, TxtDocument.KeyUp, TxtOrder.KeyUp, TxtOboId.KeyUp
        If e.KeyCode.Equals(Keys.Enter) Then
            LoadDatos(True)
        End If
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadDatos(True)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Enables or disables both pickers together. LoadDatos reads this same checkbox to decide
    ''' whether the dates are sent at all.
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
