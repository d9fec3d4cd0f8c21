' Shows, in a paged and sortable grid, the unit-of-measure rows for the current owner's items,
' filtered by the SKU text box. The constructor keeps the security context, creates the service
' and sets the localized captions. On load the grid columns are defined, then the two empty
' interface hooks run. No rows are fetched until the search button is clicked, Enter is pressed in
' the SKU box, or the grid raises its query event. Each of these calls LoadDatos, which asks the
' service for one page of rows plus the total count.
Imports CCLControls
Imports CCLControls.Controls
Imports SWSecure

Public Class VmtItemsUomsVo2Form
    Implements CCLControls.CCLIDatagridControl

    ''' <summary>
    ''' Its Owner.OWN_ID is sent with both service calls in LoadDatos, so results are limited to the
    ''' signed-in owner.
    ''' </summary>
    Private ctx As SecurityContext
    ''' <summary>
    ''' Created once in the constructor and used for both the row query and the count query.
    ''' </summary>
    Private ServiceMain As IServiceMain
    Private auxFechaI As Date?
    Private auxFechaF As Date?

    ''' <summary>
    ''' InitializeComponent must run before SetResources, because SetResources writes text onto
    ''' controls the designer creates.
    ''' </summary>
    Sub New(ByRef _ctx As SecurityContext)
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        WindowState = FormWindowState.Maximized
        ctx = _ctx
        ServiceMain = New ServiceMain
        SetResources()
    End Sub

    ''' <summary>
    ''' Columns are defined here, before any data request, because the grid can only bind rows once
    ''' its columns exist. LoadColumnas handles its own errors, so this Catch mainly sees anything
    ''' rethrown by LoadBotonesPersonalizados.
    ''' </summary>
    Private Sub VmtItemsUomsVo2Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            LoadColumnas()
            LoadDetalleColumnasTipoComboBox()
            LoadBotonesPersonalizados()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads captions from the resource set built on My.Resources.langFile. The Using block
    ''' disposes the set after the five lookups.
    ''' </summary>
    Private Sub SetResources()

        Using res As New Resources.ResXResourceSet(My.Resources.langFile)
            Me.GrpSearch.Text = res.GetString("AppSearchGrp")
            Me.LblTitle.Text = res.GetString("VmtItemsUomsVo2TitleReportLbl")
            ' The same title key serves as both the header label and the window caption, so they
            ' always match.
            Me.Text = res.GetString("VmtItemsUomsVo2TitleReportLbl")
            Me.LblSku.Text = res.GetString("AppSkuLbl")
            Me.BtnSearch.Text = res.GetString("AppSearchBtn")


        End Using

    End Sub

    ''' <summary>
    ''' Required by CCLIDatagridControl. The Try is empty, so nothing is added and nothing is
    ''' thrown.
    ''' </summary>
    Public Sub LoadBotonesPersonalizados() Implements CCLIDatagridControl.LoadBotonesPersonalizados
        Try

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The first argument of each AgregarColumnas call is the field name and the second is the
    ''' header text, mostly looked up through GetResxMessage. The other arguments repeat across
    ''' calls, with these exceptions: MAI_SKU alone uses TipoOrden.ASC, and value columns are typed
    ''' Decimal while the id columns are Long.
    ''' </summary>
    Public Sub LoadColumnas() Implements CCLIDatagridControl.LoadColumnas
        Try

            CCLDatagridControl1.AgregarColumnas("MAI_SKU", GetResxMessage("AppSkuLbl"), True, GetType(String), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.ASC, True, True, 100, _
                                TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("MAI_SKU2", GetResxMessage("AppSku2Lbl"), True, GetType(String), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                                TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("MAI_DESCRIPTION", GetResxMessage("AppDescription"), True, GetType(String), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                                TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)

            CCLDatagridControl1.AgregarColumnas("UOM_CODE", GetResxMessage("AppUoMCode"), True, GetType(String), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                                TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("UOM_DESCRIPTION", GetResxMessage("AppUoMName"), True, GetType(String), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                                TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)

            CCLDatagridControl1.AgregarColumnas("ITU_DENOMINATOR_VALUE", GetResxMessage("AppDominatorValueLbl"), True, GetType(Decimal), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("ITU_NUMERATOR_VALUE", GetResxMessage("AppNominatorValueLbl"), True, GetType(Decimal), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)

            ' Unlike its neighbours, this header is a fixed literal rather than a resource lookup,
            ' so it does not follow the language file.
            CCLDatagridControl1.AgregarColumnas("ITU_EACH_VALUE", "N Unidades", True, GetType(Decimal), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("ITU_LENGTH_VALUE", GetResxMessage("AppLenghtValueLbl"), True, GetType(Decimal), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("ITU_WIDTH_VALUE", GetResxMessage("AppWidthValueLbl"), True, GetType(Decimal), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("ITU_HEIGHT_VALUE", GetResxMessage("AppHeightValueLbl"), True, GetType(Decimal), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)

            CCLDatagridControl1.AgregarColumnas("UOM_DIMENSION_CODE", GetResxMessage("AppDimensionCodeLbl"), True, GetType(String), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            ' This column, the other two *_DESCRIPTION columns for volume and weight, and MAI_ID
            ' and MAI_OWNER_ID are the only ones passing False as the seventh argument.
            CCLDatagridControl1.AgregarColumnas("UOM_DIMENSION_DESCRIPTION", GetResxMessage("AppDimensionDescriptionLbl"), True, GetType(String), TipoCampoDataGridView.LABEL, True, False, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)

            CCLDatagridControl1.AgregarColumnas("ITU_VOLUME_VALUE", GetResxMessage("AppVolumenValueLbl"), True, GetType(Decimal), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("UOM_VOLUMEN_CODE", GetResxMessage("AppVolumenCodeLbl"), True, GetType(String), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("UOM_VOLUMEN_DESCRIPTION", GetResxMessage("AppVolumenDescriptionLbl"), True, GetType(String), TipoCampoDataGridView.LABEL, True, False, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)

            CCLDatagridControl1.AgregarColumnas("ITU_WEIGHT_VALUE", GetResxMessage("AppWeightValueLbl"), True, GetType(Decimal), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("UOM_WEIGHT_CODE", GetResxMessage("AppWeightCodeLbl"), True, GetType(String), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("UOM_WEIGHT_DESCRIPTION", GetResxMessage("AppWeightDescriptionLbl"), True, GetType(String), TipoCampoDataGridView.LABEL, True, False, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)

            CCLDatagridControl1.AgregarColumnas("ITU_UNITS_PALLET_VALUE", GetResxMessage("AppUnitsPalletValueLbl"), True, GetType(Decimal), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)

            CCLDatagridControl1.AgregarColumnas("ITU_EAN_CODE", GetResxMessage("AppEANCodeLbl"), True, GetType(String), TipoCampoDataGridView.LABEL, True, True, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)

            ' The id columns use their own field names as header text.
            CCLDatagridControl1.AgregarColumnas("MAI_ID", "MAI_ID", True, GetType(Long), TipoCampoDataGridView.LABEL, True, False, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)
            CCLDatagridControl1.AgregarColumnas("MAI_OWNER_ID", "MAI_OWNER_ID", True, GetType(Long), TipoCampoDataGridView.LABEL, True, False, True, TipoOrden.DESC, True, True, 100, _
                               TipoDeLetra.NORMAL, 0, False, False, "A", "I", "", False, CCLBoolean.NoDefinido, "", False, False, Nothing)



        Catch ex As Exception
            ' The error is shown rather than rethrown, so the form still loads even if a column
            ' definition fails.
            CCLUtilidades.ShowError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Initialize is True from the search button and the Enter key, and False from the grid's own
    ''' query event. The flag is only passed to CCLPaginacionRegistroInicial, which turns it into
    ''' the starting record.
    ''' </summary>
    Public Sub LoadDatos(Initialize As Boolean) Implements CCLIDatagridControl.LoadDatos
        Try


            ' The button stays disabled while the two service calls run. This prevents a second
            ' click from starting an overlapping query.
            Me.BtnSearch.Enabled = False
            Cursor.Current = Cursors.WaitCursor

            ' The row query takes the owner id, the SKU text as typed (empty text is passed
            ' unchanged), the starting record, the page size and the grid's current ordering. The
            ' count query takes only the owner id and SKU text, giving the total that the grid
            ' pages against.
            Me.CCLDatagridControl1.DataSource(Of VMT_ITEM_UOMS_V02)(Me.ServiceMain.VmtItemsUomsVo2(ctx.Owner.OWN_ID, Me.TxtSku.Text, Me.CCLDatagridControl1.CCLPaginacionRegistroInicial(Initialize), Me.CCLDatagridControl1.CCLPaginacionCantidadRegistros, Me.CCLDatagridControl1.CCLOrdenamiento()),
                                                             Me.ServiceMain.VmtItemsUomsVo2Count(ctx.Owner.OWN_ID, Me.TxtSku.Text))

        Catch ex As Exception
            ' Service errors end up here, so callers of LoadDatos never see them.
            MessageBox.Show(ex.Message)
        Finally
            ' Finally restores the cursor and re-enables the button whether the queries succeed or
            ' fail.
            Cursor.Current = Cursors.Default
            Me.BtnSearch.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Required by the interface. This grid defines no combo-box columns, and the empty Catch
    ''' swallows anything.
    ''' </summary>
    Public Sub LoadDetalleColumnasTipoComboBox() Implements CCLIDatagridControl.LoadDetalleColumnasTipoComboBox
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The grid raises CCLConsultarDatos when it needs a fresh page, for example after a paging or
    ''' sorting action. It reloads with False, unlike the search actions, which pass True.
    ''' </summary>
    Private Sub DatagridControlCCL1_DalvodexConsultarDatos(ByVal dtgControl As CCLControls.CCLDatagridControl) Handles CCLDatagridControl1.CCLConsultarDatos
        Try
            LoadDatos(False)
        Catch ex As Exception
            CCLUtilidades.ShowError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so this declaration alone does not attach it to the
    ''' form's closing event.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        LoadDatos(False)
    End Sub

    ''' <summary>
    ''' Only the Enter key triggers a search, with the same True flag as the button. Other keys just
    ''' edit the SKU text.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtSku.KeyUp
        If e.KeyCode.Equals(Keys.Enter) Then
            LoadDatos(True)
        End If
    End Sub

    ''' <summary>
    ''' LoadDatos disables this button for the duration of the query and re-enables it in its
    ''' Finally block.
    ''' </summary>
    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadDatos(True)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
