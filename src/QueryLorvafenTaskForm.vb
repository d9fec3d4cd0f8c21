' Builds a read-only search screen for tasks in the current owner and depot, filtered by task
' type, state, task id, user and an optional creation-date range. On load, the form disables the
' grid's edit, delete and add buttons and defines the grid columns. At the same time a background
' worker fetches the task types, and its completion handler fills the type combo and enables the
' search button. Searches run through LoadDatos, which turns the filter controls into arguments
' for the service query and binds the returned DataTable to the grid, including the paging and
' sort values the grid supplies.
Imports System.ComponentModel
Imports System.Resources
Imports CCLControls
Imports System.Text

Public Class QueryLorvafenTaskForm
    Implements CCLControls.CCLIDatagridControl

#Region "Get And Set"

#End Region

#Region "Constructor"

    ''' <summary>
    ''' Security context passed in by the caller; LoadDatos reads its owner and depot ids to scope
    ''' every query.
    ''' </summary>
    Private ctx As SWSecure.SecurityContext
    ''' <summary>
    ''' Service used both by the background worker, to load task types, and by LoadDatos, to run the
    ''' task query.
    ''' </summary>
    Private service As IServiceMain = New ServiceMain()

    ''' <summary>
    ''' The context is stored before SetResources, so it is set before any Load handler or query can
    ''' read it.
    ''' </summary>
    Public Sub New(ByRef ctx As SWSecure.SecurityContext)
        InitializeComponent()
        Me.WindowState = FormWindowState.Maximized
        Me.ctx = ctx
        service = New ServiceMain()
        SetResources()
    End Sub

#End Region

#Region "Resource"

    ''' <summary>
    ''' Loads the localized captions from the language resource set. The form title and the label
    ''' reuse one key, and so do the search button and the search group.
    ''' </summary>
    Private Sub SetResources()
        Using rsxFile = New ResXResourceSet(My.Resources.langFile)
            Me.Text = rsxFile.GetString("LorvafenTaskTitleFrm")

            LblTitle.Text = rsxFile.GetString("LorvafenTaskTitleFrm")
            BtnSearch.Text = rsxFile.GetString("AppSearchBtn")

            GrpSearch.Text = rsxFile.GetString("AppSearchBtn")
            GrpStates.Text = rsxFile.GetString("AppStatesGrp")
            LblTask.Text = rsxFile.GetString("AppTaskLbl")
            LblTaskTypeId.Text = rsxFile.GetString("LorvafenTasksTypeLbl")
            LblUser.Text = rsxFile.GetString("LorvafenTasksUserLbl")
            ChkAllStates.Text = rsxFile.GetString("LorvafenTasksAllStatesLbl")
            ChkPending.Text = rsxFile.GetString("LorvafenTasksPendingStateLbl")
            ChkActive.Text = rsxFile.GetString("LorvafenTasksActiveStateLbl")
            ChkPaused.Text = rsxFile.GetString("LorvafenTasksPausedStateLbl")
            ChkWorkInProcess.Text = rsxFile.GetString("LorvafenTasksWIPStateLbl")
            ChkCompleted.Text = rsxFile.GetString("LorvafenTasksCompleteStateLbl")
            ChkCanceled.Text = rsxFile.GetString("LorvafenTasksCanceledStateLbl")
            GrpDates.Text = rsxFile.GetString("VinLpnBookingVo3GrpDatesLb")
            ChkDates.Text = rsxFile.GetString("VinLpnBookingVo3ChkDatesLb")
            LblDateCreateBegin.Text = rsxFile.GetString("VinLpnBookingVo3CreatedBeginLb")
            LblDateCreateEnd.Text = rsxFile.GetString("VinLpnBookingVo3CreatedEndLb")
        End Using
    End Sub

#End Region

#Region "Form"

    ''' <summary>
    ''' The steps run in order: buttons are disabled, then the worker starts, then the columns are
    ''' defined. The worker runs asynchronously, so the column setup does not wait for the task
    ''' types.
    ''' </summary>
    Private Sub QueryLorvafenTaskForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LoadValuesForm()
            StartWorker1()
            LoadColumnas()
            LoadDetalleColumnasTipoComboBox()
            LoadBotonesPersonalizados()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' The grid buttons are disabled here because this screen only queries data; LoadDatos disables
    ''' them again after each bind.
    ''' </summary>
    Private Sub LoadValuesForm()
        DatagridControlCCL1.CCLBotonEditar.Enabled = False
        DatagridControlCCL1.CCLBotonEliminar.Enabled = False
        DatagridControlCCL1.CCLBotonAgregar.Enabled = False
    End Sub

#End Region

#Region "BackgroundWorker1"

    ' Declarations
    WithEvents BackgroundWorker1 As New System.ComponentModel.BackgroundWorker()
    ''' <summary>
    ''' Written by DoWork on the worker thread and read by RunWorkerCompleted on the UI thread. It
    ''' stays Nothing if the service call fails.
    ''' </summary>
    Dim TaskTypes As List(Of VMT_TASK_TYPE_VO1)

    ''' <summary>
    ''' The IsBusy check skips a second start, because RunWorkerAsync throws
    ''' InvalidOperationException while a run is still in progress.
    ''' </summary>
    Public Sub StartWorker1()
        If BackgroundWorker1.IsBusy Then
        Else
            BackgroundWorker1.RunWorkerAsync()
        End If

    End Sub

#Region "Tasks"

    ''' <summary>
    ''' Runs on a thread-pool thread. Any service exception is reported and swallowed here, so
    ''' RunWorkerCompleted still fires with TaskTypes unset.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Try
            TaskTypes = service.LorvafenTaskTypesGetCList()
        Catch ex As Exception
            MessageBox.Show("Error, " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Runs back on the UI thread once DoWork ends, so binding the combo is allowed here.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        Try
            'Load CmbTaskTypes
            CmbTaskTypes.DataSource = TaskTypes.ToArray
            ' The display and value members name properties of the task-type items. LoadDatos
            ' reads the TTT_ID value through SelectedValue.
            CmbTaskTypes.DisplayMember = "TTT_NAME"
            CmbTaskTypes.ValueMember = "TTT_ID"

            ' Selects the first type. If the list is empty this throws
            ' ArgumentOutOfRangeException; if TaskTypes is Nothing, ToArray throws. Both cases
            ' only reach Debug.WriteLine.
            CmbTaskTypes.SelectedIndex = 0

        Catch ex As Exception
            Debug.WriteLine(ex.Message)
        Finally
            ' Runs in Finally, so the search button is enabled even when the combo could not be
            ' filled.
            BtnSearch.Enabled = True
            Cursor = Cursors.Default
        End Try

    End Sub

#End Region
#End Region

#Region "DataGrid"

    ''' <summary>
    ''' Fulfils the grid interface; it adds no custom buttons.
    ''' </summary>
    Public Sub LoadBotonesPersonalizados() Implements CCLControls.CCLIDatagridControl.LoadBotonesPersonalizados
        Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Defines the ten grid columns. Each first argument must match a column name in the DataTable
    ''' returned by LorvafenTaskGetQueryString. TSK_CREATED_ON and TSK_ENABLED_DATE are typed Date
    ''' and TSK_QTY is typed Long; the other seven are String.
    ''' </summary>
    Public Sub LoadColumnas() Implements CCLControls.CCLIDatagridControl.LoadColumnas
        Try
            DatagridControlCCL1.AgregarColumnas("TSK_ID", Util.GetResxMessage("AppCodeLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, 2, True, True, 100, 1, 0, False, False, "A", "I", "", False, 2, "", False, False, Nothing)
            DatagridControlCCL1.AgregarColumnas("TSK_NAME", Util.GetResxMessage("AppTaskLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, 3, True, True, 100, 1, 0, False, False, "A", "I", "", False, 2, "", False, False, Nothing)
            DatagridControlCCL1.AgregarColumnas("TSK_CREATED_ON", Util.GetResxMessage("AppCreateDateLbl"), True, GetType(Date), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, 3, True, True, 100, 1, 0, False, False, "A", "I", "", False, 2, "", False, False, Nothing)
            DatagridControlCCL1.AgregarColumnas("USR_NAME", Util.GetResxMessage("AppUserLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, 3, True, True, 100, 1, 0, False, False, "A", "I", "", False, 2, "", False, False, Nothing)
            DatagridControlCCL1.AgregarColumnas("TTT_NAME", Util.GetResxMessage("AppTaskTypeLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, 3, True, True, 100, 1, 0, False, False, "A", "I", "", False, 2, "", False, False, Nothing)
            DatagridControlCCL1.AgregarColumnas("TSK_STATE", Util.GetResxMessage("AppStateLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, 3, True, True, 100, 1, 0, False, False, "A", "I", "", False, 2, "", False, False, Nothing)
            DatagridControlCCL1.AgregarColumnas("TSK_ENABLED_DATE", Util.GetResxMessage("AppEnableDateLbl"), True, GetType(Date), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, 3, True, True, 100, 1, 0, False, False, "A", "I", "", False, 2, "", False, False, Nothing)
            DatagridControlCCL1.AgregarColumnas("TSK_ELAPSED_TIME", Util.GetResxMessage("AppTimeLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, 3, True, True, 100, 1, 0, False, False, "A", "I", "", False, 2, "", False, False, Nothing)
            DatagridControlCCL1.AgregarColumnas("TSK_LINES", Util.GetResxMessage("AppLinesLbl"), True, GetType(String), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, 3, True, True, 100, 1, 0, False, False, "A", "I", "", False, 2, "", False, False, Nothing)
            DatagridControlCCL1.AgregarColumnas("TSK_QTY", Util.GetResxMessage("AppQtyLbl"), True, GetType(Long), CCLControls.Controls.TipoCampoDataGridView.TextBox, True, True, True, 3, True, True, 100, 1, 0, False, False, "A", "I", "", False, 2, "", False, False, Nothing)

        Catch ex As Exception
            CCLUtilidades.ShowError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Initialize is passed to CCLPaginacionRegistroInicial. The search button and Enter pass True,
    ''' and the grid's own data request passes False.
    ''' </summary>
    Public Sub LoadDatos(ByVal Initialize As Boolean) Implements CCLControls.CCLIDatagridControl.LoadDatos
        Dim strFechaInicio As String
        Dim strFechaFin As String
        Dim intRegistroSeleccionado As Long

        Dim Status As String
        Dim intTaskTypeId As Long = 0
        Dim intTaskId As Long = 0

        Try

            ' A selected value of zero leaves intTaskTypeId at 0, and that value is passed to the
            ' query.
            If CmbTaskTypes.SelectedValue <> 0 Then
                intTaskTypeId = CmbTaskTypes.SelectedValue
            End If

            Status = String.Empty

            'Si se selecciono todos los estados
            If ChkAllStates.Checked Then
                ' The inner IIf always yields the full list here, because the branch is only
                ' entered when ChkAllStates is checked.
                Status = IIf(ChkAllStates.Checked, "'PE','AC','WP','PS','CP','CA'", Status)
            Else
                'Si se selecciono al menos un estado
                Status = Status & IIf(ChkPending.Checked, IIf(Status = String.Empty, "'PE'", ",'PE'"), "")
                ' Each checked state is appended, with a comma only once Status holds a value. For
                ' example, Pending plus Paused gives 'PE','PS'. With nothing checked, Status stays
                ' an empty string.
                Status = Status & IIf(ChkActive.Checked, IIf(Status = String.Empty, "'AC'", ",'AC'"), "")
                Status = Status & IIf(ChkWorkInProcess.Checked, IIf(Status = String.Empty, "'WP'", ",'WP'"), "")
                Status = Status & IIf(ChkPaused.Checked, IIf(Status = String.Empty, "'PS'", ",'PS'"), "")
                Status = Status & IIf(ChkCompleted.Checked, IIf(Status = String.Empty, "'CP'", ",'CP'"), "")
                Status = Status & IIf(ChkCanceled.Checked, IIf(Status = String.Empty, "'CA'", ",'CA'"), "")
            End If

            'Obtiene el id de la tarea
            If Not String.IsNullOrEmpty(TxtTask.Text) Then
                ' CLng throws on non-numeric text. The outer Catch shows that message and the
                ' query does not run.
                intTaskId = CLng(TxtTask.Text)
            End If

            'Si se selecciono el rango de fechas
            If ChkDates.Checked Then
                ' The Date values are converted implicitly to String, so the text format follows
                ' the current culture.
                strFechaInicio = DtpDateStart.Value.Date
                strFechaFin = DtpDateEnd.Value.Date
            Else
                'Sino, se borran las fechas
                strFechaInicio = Nothing
                strFechaFin = Nothing
            End If

            'Si se hace Order by de una columna que debe convertirse, se debe convertir aqui el campo.
            intRegistroSeleccionado = 0
            ' Service call whose arguments supply the context scope and filters together with the
            ' grid's sort expression, start row and page size; it returns one page of results.
            Dim datatable As DataTable = service.LorvafenTaskGetQueryString(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, intTaskId, intTaskTypeId, TxtUser.Text, strFechaInicio, strFechaFin, Status,
                                                                       intRegistroSeleccionado,
                                                                       DatagridControlCCL1.CCLOrdenamiento(""),
                                                                       DatagridControlCCL1.CCLPaginacionRegistroInicial(Initialize),
                                                                       DatagridControlCCL1.CCLPaginacionCantidadRegistros)

            ' The selected-row index is passed to the grid; it is always 0 here.
            DatagridControlCCL1.DataSource(datatable, intRegistroSeleccionado)

            'Se deshabilitan los botones de edit, add y delete, siempre deben estar deshabilitados para esta ventana.
            If DatagridControlCCL1.CantidadTotalFilasEstimadas > 0 Then
                ' When rows exist, all three buttons are disabled. When none exist, only edit and
                ' delete are touched, and add keeps the disabled state set by LoadValuesForm.
                DatagridControlCCL1.CCLBotonEditar.Enabled = False
                DatagridControlCCL1.CCLBotonEliminar.Enabled = False
                DatagridControlCCL1.CCLBotonAgregar.Enabled = False
            Else
                DatagridControlCCL1.CCLBotonEditar.Enabled = False
                DatagridControlCCL1.CCLBotonEliminar.Enabled = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The Finally block restores the cursor and the search button whether the query
            ' succeeded or failed.
            Cursor.Current = Cursors.Default
            BtnSearch.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Fulfils the grid interface; no combo-box column details are loaded.
    ''' </summary>
    Public Sub LoadDetalleColumnasTipoComboBox() Implements CCLControls.CCLIDatagridControl.LoadDetalleColumnasTipoComboBox
        Try
        Catch ex As Exception
            CCLUtilidades.ShowError(ex)
        End Try
    End Sub

#End Region

#Region "Events"

#Region "Data Grid"

    Private Sub DatagridControlCCL1_DalvodexConsultarDatos(ByVal dtgControl As CCLControls.CCLDatagridControl) Handles DatagridControlCCL1.CCLConsultarDatos
        Try
            ' Called when the grid itself asks for data, such as a page or sort change. False
            ' keeps the grid's current paging position.
            LoadDatos(False)
        Catch ex As Exception
            CCLUtilidades.ShowError(ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' There is no Try here, because LoadDatos catches its own exceptions.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtTask.KeyUp, TxtUser.KeyUp
        'Cuando se presiona enter en los campos de busqueda
        If e.KeyCode.Equals(Keys.Enter) Then
            LoadDatos(True)
        End If
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            LoadDatos(True)
        Catch ex As Exception
            CCLUtilidades.ShowError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enabling the pickers only mirrors LoadDatos; dates are sent to the query only while ChkDates
    ''' is checked.
    ''' </summary>
    Private Sub ChkDates_CheckedChanged(sender As Object, e As EventArgs) Handles ChkDates.CheckedChanged
        Try
            If ChkDates.Checked Then
                DtpDateStart.Enabled = True
                DtpDateEnd.Enabled = True
            Else
                DtpDateStart.Enabled = False
                DtpDateEnd.Enabled = False
            End If
        Catch ex As Exception
            CCLUtilidades.ShowError(ex)
        End Try
    End Sub

#End Region

End Class
