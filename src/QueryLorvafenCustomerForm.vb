' A modal customer picker: the caller builds it with a security context, calls ShowDialog and
' receives a packing-list object back. On load the grid gets its customer columns. The search
' button, Enter in any filter box and the grid's own data request all run LoadDatos, which fetches
' one page plus a total count, filtered by the context's owner id and four text boxes. OK copies
' the selected customer's name and CST_ID into the packing list and closes the dialog with OK.
Imports DALVATRO.Util
Imports SWSecure

Public Class QueryLorvafenCustomerForm
    Implements CCLControls.CCLIDatagridControl

    Private ctx As SecurityContext
    Private service As IServiceMain
    Private o As VMT_CUSTOMERS_VO1
    ''' <summary>
    ''' Created once with the form and handed back by ShowDialog whether or not the user picked a
    ''' customer; only the OK handler fills it.
    ''' </summary>
    Private PackingList As VOB_PACKING_LIST_CXS_VO1 = New VOB_PACKING_LIST_CXS_VO1
    Public Sub New(ByRef ctx As SecurityContext)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.ctx = ctx
        service = New ServiceMain
        ' Captions are set here in the constructor, so they are in place before the Load event
        ' runs.
        SetResources()
    End Sub

    Private Sub QueryLorvafenCustomerForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Columns must be defined before any search binds data to the grid; an exception from
            ' any of these steps is shown as a message box and the form stays open.
            LoadColumnas()
            LoadDetalleColumnasTipoComboBox()
            LoadBotonesPersonalizados()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shadows hides the base method only when the caller holds a QueryLorvafenCustomerForm
    ''' reference. The base DialogResult is discarded, so a cancelled dialog returns the same,
    ''' unfilled PackingList.
    ''' </summary>
    Public Shadows Function ShowDialog() As VOB_PACKING_LIST_CXS_VO1
        MyBase.ShowDialog()
        Return PackingList
    End Function


    Private Sub SetResources()
        Me.Text = GetResxMessage("VmtCustomerTitleLbl")
        LblTitle.Text = GetResxMessage("VmtCustomerTitleLbl")
        BtnSearch.Text = GetResxMessage("AppSearchBtn")
        GrpSearch.Text = GetResxMessage("AppSearchGrp")
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            ' A search started by the user passes True to restart paging, while a page or sort
            ' request raised by the grid passes False.
            LoadDatos(True)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub LoadBotonesPersonalizados() Implements CCLControls.CCLIDatagridControl.LoadBotonesPersonalizados

    End Sub

    Public Sub LoadColumnas() Implements CCLControls.CCLIDatagridControl.LoadColumnas
        Try

            ' Each column's key must match a field name in the data returned by
            ' LorvafenCustomerGetList. CST_UID is the only column declared ascending; the rest are
            ' declared descending.
            CCLDatagridControl1.AgregarColumnas("CST_UID", GetResxMessage("AppNitLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, CCLControls.Controls.TipoOrden.OrdAscendente, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, ,,, "A", "I", "", ,CCLControls.Controls.CCLBoolean. NoDefinido)
            CCLDatagridControl1.AgregarColumnas("CST_CODE", GetResxMessage("AppCodeLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, CCLControls.Controls.TipoOrden.Descendente, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, ,,, "A", "I", "", ,CCLControls.Controls.CCLBoolean. NoDefinido)
            CCLDatagridControl1.AgregarColumnas("CST_NAME", GetResxMessage("AppNameLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, CCLControls.Controls.TipoOrden.Descendente, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, ,,, "A", "I", "", ,CCLControls.Controls.CCLBoolean. NoDefinido)
            CCLDatagridControl1.AgregarColumnas("CST_CONTACT", GetResxMessage("AppContactLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, CCLControls.Controls.TipoOrden.Descendente, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, ,,, "A", "I", "", ,CCLControls.Controls.CCLBoolean. NoDefinido)
            CCLDatagridControl1.AgregarColumnas("CST_ADDRESS", GetResxMessage("AppAddressLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, CCLControls.Controls.TipoOrden.Descendente, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, ,,, "A", "I", "", ,CCLControls.Controls.CCLBoolean. NoDefinido)
            CCLDatagridControl1.AgregarColumnas("CST_PHONE1", GetResxMessage("AppPhoneLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, CCLControls.Controls.TipoOrden.Descendente, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, ,,, "A", "I", "", ,CCLControls.Controls.CCLBoolean. NoDefinido)
            CCLDatagridControl1.AgregarColumnas("CST_EMAIL", GetResxMessage("AppEmailLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, CCLControls.Controls.TipoOrden.Descendente, True, True, 100, CCLControls.Controls.TipoDeLetra.Normal, ,,, "A", "I", "", ,CCLControls.Controls.CCLBoolean. NoDefinido)

        Catch e As Exception
            CCLControls.CCLUtilidades.ShowError(e.Message)
        End Try
    End Sub

    Public Sub LoadDatos(Initialize As Boolean) Implements CCLControls.CCLIDatagridControl.LoadDatos
        Try
            ' The button stays disabled while both synchronous service calls run. The Finally
            ' block re-enables it and resets the cursor even when a call throws.
            BtnSearch.Enabled = False
            Cursor.Current = Cursors.WaitCursor
            ' The page query and the count query take the same owner id and four filters, so a
            ' filter added to one must be added to the other or the paging total will not match.
            ' "CST_UID Desc" is handed to CCLOrdenamiento as the sort text.
            CCLDatagridControl1.DataSource(service.LorvafenCustomerGetList(ctx.Owner.OWN_ID, TxtNit.Text, TxtName.Text, TxtContact.Text, TxtCode.Text,
                                                                      CCLDatagridControl1.CCLPaginacionRegistroInicial(Initialize),
                                                                          CCLDatagridControl1.CCLPaginacionCantidadRegistros,
                                                                          CCLDatagridControl1.CCLOrdenamiento("CST_UID Desc")
                                                                          ),
                                           service.LorvafenCustomerGetListCount(ctx.Owner.OWN_ID, TxtNit.Text, TxtName.Text, TxtContact.Text, TxtCode.Text)
                                                                      )
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Cursor.Current = Cursors.Default
            BtnSearch.Enabled = True
        End Try
    End Sub
    Public Sub LoadDetalleColumnasTipoComboBox() Implements CCLControls.CCLIDatagridControl.LoadDetalleColumnasTipoComboBox

    End Sub

    Private Sub CCLDatagridControl1_CCLConsultarDatos(dtgControl As CCLControls.CCLDatagridControl) Handles CCLDatagridControl1.CCLConsultarDatos
        LoadDatos(False)
    End Sub

    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtNit.KeyUp, TxtName.KeyUp, TxtContact.KeyUp, TxtCode.KeyUp
        ' Only Enter triggers a search; other keys typed into the filter boxes do nothing.
        If e.KeyCode.Equals(Keys.Enter) Then
            LoadDatos(True)
        End If
    End Sub

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        ' Current is Nothing when the grid has no rows, so clicking OK with nothing selected
        ' leaves the form open and PackingList untouched.
        Dim rowView As DataRowView = CType(CCLDatagridControl1.BindingSource.Current, DataRowView)
        Dim dataRow As DataRow = Nothing
        If rowView IsNot Nothing Then dataRow = rowView.Row

        If Not dataRow Is Nothing Then
            PackingList.OBO_SHIPTO_NAME = dataRow.Item("CST_NAME")
            ' CST_ID is read from the bound data row, not from a displayed column, so the service
            ' result must include it.
            PackingList.OBO_CST_ID = dataRow.Item("CST_ID")
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub
End Class
