<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class QueryLorvafenTaskForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DatagridControlCCL1 = New CCLControls.CCLDatagridControl()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.GrpSearch = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.LblTask = New System.Windows.Forms.Label()
        Me.LblTaskTypeId = New System.Windows.Forms.Label()
        Me.TxtUser = New System.Windows.Forms.TextBox()
        Me.CmbTaskTypes = New System.Windows.Forms.ComboBox()
        Me.LblUser = New System.Windows.Forms.Label()
        Me.TxtTask = New System.Windows.Forms.TextBox()
        Me.GrpDates = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.LblDateCreateEnd = New System.Windows.Forms.Label()
        Me.DtpDateEnd = New System.Windows.Forms.DateTimePicker()
        Me.LblDateCreateBegin = New System.Windows.Forms.Label()
        Me.DtpDateStart = New System.Windows.Forms.DateTimePicker()
        Me.ChkDates = New System.Windows.Forms.CheckBox()
        Me.GrpStates = New System.Windows.Forms.GroupBox()
        Me.ChkCanceled = New System.Windows.Forms.CheckBox()
        Me.ChkAllStates = New System.Windows.Forms.CheckBox()
        Me.ChkCompleted = New System.Windows.Forms.CheckBox()
        Me.ChkPending = New System.Windows.Forms.CheckBox()
        Me.ChkWorkInProcess = New System.Windows.Forms.CheckBox()
        Me.ChkActive = New System.Windows.Forms.CheckBox()
        Me.ChkPaused = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnSearch = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.PnlFooter = New System.Windows.Forms.Panel()
        Me.LblPathMenu = New System.Windows.Forms.Label()
        Me.PanelHeader.SuspendLayout()
        Me.GrpSearch.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GrpDates.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GrpStates.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PnlFooter.SuspendLayout()
        Me.SuspendLayout()
        '
        'DatagridControlCCL1
        '
        Me.DatagridControlCCL1.BackColor = System.Drawing.Color.Transparent
        Me.DatagridControlCCL1.CantidadTotalFilasEstimadas = CType(0, Long)
        Me.DatagridControlCCL1.CCLAvanzarConEnterEnGrilla = True
        Me.DatagridControlCCL1.CCLColorFondoTotales = System.Drawing.Color.DarkBlue
        Me.DatagridControlCCL1.CCLColorGrillaEdicion = System.Drawing.Color.Transparent
        Me.DatagridControlCCL1.CCLColorGrillaSoloLectura = System.Drawing.Color.White
        Me.DatagridControlCCL1.CCLColorLetraTotales = System.Drawing.Color.White
        Me.DatagridControlCCL1.CCLContexto = Nothing
        Me.DatagridControlCCL1.CCLEditarConDobleClic = True
        Me.DatagridControlCCL1.CCLHabilitarAgrupacion = True
        Me.DatagridControlCCL1.CCLLayoutType = Nothing
        Me.DatagridControlCCL1.CCLModoDeAccesoADatos = CType(1, CCLControls.CCLDatagridControl.TipoDeAccesoADatos)
        Me.DatagridControlCCL1.CCLOrdenamientoColumna = ""
        Me.DatagridControlCCL1.CCLPanelEncabezado = Me.PanelHeader
        Me.DatagridControlCCL1.CCLPanelEncabezadoVisible = True
        Me.DatagridControlCCL1.CCLPermiteAgregar = True
        Me.DatagridControlCCL1.CCLPermiteCambiarTamanoFila = False
        Me.DatagridControlCCL1.CCLPermiteEditar = True
        Me.DatagridControlCCL1.CCLPermiteEliminar = True
        Me.DatagridControlCCL1.CCLPermiteExportar = True
        Me.DatagridControlCCL1.CCLPermiteExportarExcel = True
        Me.DatagridControlCCL1.CCLPermiteGrafico = True
        Me.DatagridControlCCL1.CCLPermiteVisualizarColumnas = True
        Me.DatagridControlCCL1.CCLPermiteVisualizarOrdenamiento = True
        Me.DatagridControlCCL1.CCLPermiteVisualizarVer = True
        Me.DatagridControlCCL1.CCLReInicializarColumnasAlRefrescar = False
        Me.DatagridControlCCL1.CCLSeleccionMultiple = True
        Me.DatagridControlCCL1.CCLTipoAdicionColumnas = CType(1, CCLControls.CCLDatagridControl.TipoAdicionColumnas)
        Me.DatagridControlCCL1.CCLTipoDeAdicion = CType(2, CCLControls.CCLDatagridControl.TipoAdicion)
        Me.DatagridControlCCL1.CCLTipoDeEdicion = CType(2, CCLControls.CCLDatagridControl.TipoEdicion)
        Me.DatagridControlCCL1.CCLTipoSeleccion = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DatagridControlCCL1.CCLTituloAgregar = "Agregar"
        Me.DatagridControlCCL1.CCLTituloEdicion = "Editar"
        Me.DatagridControlCCL1.CCLTituloEliminar = "Eliminar"
        Me.DatagridControlCCL1.CCLTituloVer = "Ver"
        Me.DatagridControlCCL1.CCLVerColumnasCantidadMaxima = 10
        Me.DatagridControlCCL1.CCLverColumnasVisualizarTodas = True
        Me.DatagridControlCCL1.CCLVisualizarArchivoDeExcel = True
        Me.DatagridControlCCL1.CeldaConError = False
        Me.DatagridControlCCL1.ConfimandoCambios = False
        Me.DatagridControlCCL1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DatagridControlCCL1.Filtro = "True"
        Me.DatagridControlCCL1.Location = New System.Drawing.Point(0, 269)
        Me.DatagridControlCCL1.MensajeError = ""
        Me.DatagridControlCCL1.Name = "DatagridControlCCL1"
        Me.DatagridControlCCL1.Size = New System.Drawing.Size(781, 216)
        Me.DatagridControlCCL1.TabIndex = 31
        Me.DatagridControlCCL1.TipoModificacionActual = CType(3, CCLControls.CCLDatagridControl.TipoDeModificacionActual)
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.Transparent
        Me.PanelHeader.Controls.Add(Me.GrpSearch)
        Me.PanelHeader.Controls.Add(Me.GrpDates)
        Me.PanelHeader.Controls.Add(Me.GrpStates)
        Me.PanelHeader.Controls.Add(Me.Panel1)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 32)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Padding = New System.Windows.Forms.Padding(4, 4, 4, 0)
        Me.PanelHeader.Size = New System.Drawing.Size(781, 237)
        Me.PanelHeader.TabIndex = 30
        '
        'GrpSearch
        '
        Me.GrpSearch.Controls.Add(Me.TableLayoutPanel4)
        Me.GrpSearch.Location = New System.Drawing.Point(20, 2)
        Me.GrpSearch.Name = "GrpSearch"
        Me.GrpSearch.Size = New System.Drawing.Size(303, 113)
        Me.GrpSearch.TabIndex = 24
        Me.GrpSearch.TabStop = False
        Me.GrpSearch.Text = "GroupBox1"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.LblTask, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.LblTaskTypeId, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.TxtUser, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.CmbTaskTypes, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LblUser, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.TxtTask, 1, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(7, 17)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 5
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(267, 86)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'LblTask
        '
        Me.LblTask.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblTask.Location = New System.Drawing.Point(3, 0)
        Me.LblTask.Name = "LblTask"
        Me.LblTask.Size = New System.Drawing.Size(84, 25)
        Me.LblTask.TabIndex = 20
        Me.LblTask.Text = "Task"
        Me.LblTask.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTaskTypeId
        '
        Me.LblTaskTypeId.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblTaskTypeId.Location = New System.Drawing.Point(3, 25)
        Me.LblTaskTypeId.Name = "LblTaskTypeId"
        Me.LblTaskTypeId.Size = New System.Drawing.Size(84, 25)
        Me.LblTaskTypeId.TabIndex = 25
        Me.LblTaskTypeId.Text = "TaskTypeId"
        Me.LblTaskTypeId.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtUser
        '
        Me.TxtUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtUser.Location = New System.Drawing.Point(93, 53)
        Me.TxtUser.MaxLength = 32
        Me.TxtUser.Name = "TxtUser"
        Me.TxtUser.Size = New System.Drawing.Size(144, 20)
        Me.TxtUser.TabIndex = 2
        '
        'CmbTaskTypes
        '
        Me.CmbTaskTypes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmbTaskTypes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTaskTypes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbTaskTypes.FormattingEnabled = True
        Me.CmbTaskTypes.Location = New System.Drawing.Point(93, 28)
        Me.CmbTaskTypes.Name = "CmbTaskTypes"
        Me.CmbTaskTypes.Size = New System.Drawing.Size(144, 21)
        Me.CmbTaskTypes.TabIndex = 16
        '
        'LblUser
        '
        Me.LblUser.Location = New System.Drawing.Point(3, 50)
        Me.LblUser.Name = "LblUser"
        Me.LblUser.Size = New System.Drawing.Size(84, 25)
        Me.LblUser.TabIndex = 27
        Me.LblUser.Text = "User"
        Me.LblUser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtTask
        '
        Me.TxtTask.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtTask.Location = New System.Drawing.Point(93, 3)
        Me.TxtTask.Name = "TxtTask"
        Me.TxtTask.Size = New System.Drawing.Size(144, 20)
        Me.TxtTask.TabIndex = 28
        '
        'GrpDates
        '
        Me.GrpDates.Controls.Add(Me.TableLayoutPanel3)
        Me.GrpDates.Controls.Add(Me.ChkDates)
        Me.GrpDates.Location = New System.Drawing.Point(342, 3)
        Me.GrpDates.Name = "GrpDates"
        Me.GrpDates.Size = New System.Drawing.Size(262, 112)
        Me.GrpDates.TabIndex = 23
        Me.GrpDates.TabStop = False
        Me.GrpDates.Text = "Date Created"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.61604!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 57.38396!))
        Me.TableLayoutPanel3.Controls.Add(Me.LblDateCreateEnd, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.DtpDateEnd, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LblDateCreateBegin, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.DtpDateStart, 1, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(19, 39)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(237, 56)
        Me.TableLayoutPanel3.TabIndex = 19
        '
        'LblDateCreateEnd
        '
        Me.LblDateCreateEnd.AutoSize = True
        Me.LblDateCreateEnd.Dock = System.Windows.Forms.DockStyle.Right
        Me.LblDateCreateEnd.Location = New System.Drawing.Point(33, 28)
        Me.LblDateCreateEnd.Name = "LblDateCreateEnd"
        Me.LblDateCreateEnd.Size = New System.Drawing.Size(65, 28)
        Me.LblDateCreateEnd.TabIndex = 15
        Me.LblDateCreateEnd.Text = "DATE_END"
        Me.LblDateCreateEnd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DtpDateEnd
        '
        Me.DtpDateEnd.Enabled = False
        Me.DtpDateEnd.Location = New System.Drawing.Point(104, 31)
        Me.DtpDateEnd.Name = "DtpDateEnd"
        Me.DtpDateEnd.Size = New System.Drawing.Size(130, 20)
        Me.DtpDateEnd.TabIndex = 7
        '
        'LblDateCreateBegin
        '
        Me.LblDateCreateBegin.AutoSize = True
        Me.LblDateCreateBegin.Dock = System.Windows.Forms.DockStyle.Right
        Me.LblDateCreateBegin.Location = New System.Drawing.Point(23, 0)
        Me.LblDateCreateBegin.Name = "LblDateCreateBegin"
        Me.LblDateCreateBegin.Size = New System.Drawing.Size(75, 28)
        Me.LblDateCreateBegin.TabIndex = 14
        Me.LblDateCreateBegin.Text = "DATE_BEGIN"
        Me.LblDateCreateBegin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DtpDateStart
        '
        Me.DtpDateStart.Enabled = False
        Me.DtpDateStart.Location = New System.Drawing.Point(104, 3)
        Me.DtpDateStart.Name = "DtpDateStart"
        Me.DtpDateStart.Size = New System.Drawing.Size(130, 20)
        Me.DtpDateStart.TabIndex = 6
        '
        'ChkDates
        '
        Me.ChkDates.AutoSize = True
        Me.ChkDates.Location = New System.Drawing.Point(17, 17)
        Me.ChkDates.Name = "ChkDates"
        Me.ChkDates.Size = New System.Drawing.Size(54, 17)
        Me.ChkDates.TabIndex = 5
        Me.ChkDates.Text = "Dates"
        Me.ChkDates.UseVisualStyleBackColor = True
        '
        'GrpStates
        '
        Me.GrpStates.Controls.Add(Me.ChkCanceled)
        Me.GrpStates.Controls.Add(Me.ChkAllStates)
        Me.GrpStates.Controls.Add(Me.ChkCompleted)
        Me.GrpStates.Controls.Add(Me.ChkPending)
        Me.GrpStates.Controls.Add(Me.ChkWorkInProcess)
        Me.GrpStates.Controls.Add(Me.ChkActive)
        Me.GrpStates.Controls.Add(Me.ChkPaused)
        Me.GrpStates.Location = New System.Drawing.Point(20, 118)
        Me.GrpStates.Name = "GrpStates"
        Me.GrpStates.Size = New System.Drawing.Size(745, 69)
        Me.GrpStates.TabIndex = 22
        Me.GrpStates.TabStop = False
        Me.GrpStates.Text = "States"
        '
        'ChkCanceled
        '
        Me.ChkCanceled.AutoSize = True
        Me.ChkCanceled.Location = New System.Drawing.Point(577, 42)
        Me.ChkCanceled.Name = "ChkCanceled"
        Me.ChkCanceled.Size = New System.Drawing.Size(114, 17)
        Me.ChkCanceled.TabIndex = 10
        Me.ChkCanceled.Text = "CANCELED TASK"
        Me.ChkCanceled.UseVisualStyleBackColor = True
        '
        'ChkAllStates
        '
        Me.ChkAllStates.AutoSize = True
        Me.ChkAllStates.Location = New System.Drawing.Point(17, 19)
        Me.ChkAllStates.Name = "ChkAllStates"
        Me.ChkAllStates.Size = New System.Drawing.Size(45, 17)
        Me.ChkAllStates.TabIndex = 0
        Me.ChkAllStates.Text = "ALL"
        Me.ChkAllStates.UseVisualStyleBackColor = True
        '
        'ChkCompleted
        '
        Me.ChkCompleted.AutoSize = True
        Me.ChkCompleted.Location = New System.Drawing.Point(361, 42)
        Me.ChkCompleted.Name = "ChkCompleted"
        Me.ChkCompleted.Size = New System.Drawing.Size(123, 17)
        Me.ChkCompleted.TabIndex = 8
        Me.ChkCompleted.Text = "COMPLETED TASK"
        Me.ChkCompleted.UseVisualStyleBackColor = True
        '
        'ChkPending
        '
        Me.ChkPending.AutoSize = True
        Me.ChkPending.Checked = True
        Me.ChkPending.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkPending.Location = New System.Drawing.Point(151, 19)
        Me.ChkPending.Name = "ChkPending"
        Me.ChkPending.Size = New System.Drawing.Size(106, 17)
        Me.ChkPending.TabIndex = 1
        Me.ChkPending.Text = "PENDING TASK"
        Me.ChkPending.UseVisualStyleBackColor = True
        '
        'ChkWorkInProcess
        '
        Me.ChkWorkInProcess.AutoSize = True
        Me.ChkWorkInProcess.Location = New System.Drawing.Point(151, 42)
        Me.ChkWorkInProcess.Name = "ChkWorkInProcess"
        Me.ChkWorkInProcess.Size = New System.Drawing.Size(128, 17)
        Me.ChkWorkInProcess.TabIndex = 7
        Me.ChkWorkInProcess.Text = "WORK IN PROCESS"
        Me.ChkWorkInProcess.UseVisualStyleBackColor = True
        '
        'ChkActive
        '
        Me.ChkActive.AutoSize = True
        Me.ChkActive.Location = New System.Drawing.Point(361, 19)
        Me.ChkActive.Name = "ChkActive"
        Me.ChkActive.Size = New System.Drawing.Size(95, 17)
        Me.ChkActive.TabIndex = 2
        Me.ChkActive.Text = "ACTIVE TASK"
        Me.ChkActive.UseVisualStyleBackColor = True
        '
        'ChkPaused
        '
        Me.ChkPaused.AutoSize = True
        Me.ChkPaused.Location = New System.Drawing.Point(577, 19)
        Me.ChkPaused.Name = "ChkPaused"
        Me.ChkPaused.Size = New System.Drawing.Size(101, 17)
        Me.ChkPaused.TabIndex = 6
        Me.ChkPaused.Text = "PAUSED TASK"
        Me.ChkPaused.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BtnSearch)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(4, 201)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(4, 3, 8, 3)
        Me.Panel1.Size = New System.Drawing.Size(773, 36)
        Me.Panel1.TabIndex = 3
        '
        'BtnSearch
        '
        Me.BtnSearch.Image = My.Resources.Resources.BtnSearch_Image
        Me.BtnSearch.Location = New System.Drawing.Point(654, 3)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(82, 30)
        Me.BtnSearch.TabIndex = 6
        Me.BtnSearch.Text = "SEARCH"
        Me.BtnSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnSearch.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LblTitle)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(781, 32)
        Me.Panel2.TabIndex = 29
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Location = New System.Drawing.Point(7, 10)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(43, 20)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Title"
        '
        'PnlFooter
        '
        Me.PnlFooter.Controls.Add(Me.LblPathMenu)
        Me.PnlFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlFooter.Location = New System.Drawing.Point(0, 485)
        Me.PnlFooter.Name = "PnlFooter"
        Me.PnlFooter.Size = New System.Drawing.Size(781, 24)
        Me.PnlFooter.TabIndex = 28
        '
        'LblPathMenu
        '
        Me.LblPathMenu.AutoSize = True
        Me.LblPathMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPathMenu.Location = New System.Drawing.Point(13, 6)
        Me.LblPathMenu.Name = "LblPathMenu"
        Me.LblPathMenu.Size = New System.Drawing.Size(64, 13)
        Me.LblPathMenu.TabIndex = 0
        Me.LblPathMenu.Text = "PathMenu"
        '
        'QueryLorvafenTaskForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 509)
        Me.Controls.Add(Me.DatagridControlCCL1)
        Me.Controls.Add(Me.PanelHeader)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PnlFooter)
        Me.Name = "QueryLorvafenTaskForm"
        Me.Text = "QueryLorvafenItemForm"
        Me.PanelHeader.ResumeLayout(False)
        Me.GrpSearch.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.GrpDates.ResumeLayout(False)
        Me.GrpDates.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.GrpStates.ResumeLayout(False)
        Me.GrpStates.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.PnlFooter.ResumeLayout(False)
        Me.PnlFooter.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DatagridControlCCL1 As CCLControls.CCLDatagridControl
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BtnSearch As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblTitle As Label
    Friend WithEvents PnlFooter As Panel
    Friend WithEvents LblPathMenu As Label
    Friend WithEvents GrpStates As GroupBox
    Friend WithEvents ChkCanceled As CheckBox
    Friend WithEvents ChkAllStates As CheckBox
    Friend WithEvents ChkCompleted As CheckBox
    Friend WithEvents ChkPending As CheckBox
    Friend WithEvents ChkWorkInProcess As CheckBox
    Friend WithEvents ChkActive As CheckBox
    Friend WithEvents ChkPaused As CheckBox
    Friend WithEvents CmbTaskTypes As ComboBox
    Friend WithEvents TxtUser As System.Windows.Forms.TextBox
    Friend WithEvents GrpSearch As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LblTask As System.Windows.Forms.Label
    Friend WithEvents LblTaskTypeId As System.Windows.Forms.Label
    Friend WithEvents LblUser As System.Windows.Forms.Label
    Friend WithEvents GrpDates As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LblDateCreateEnd As System.Windows.Forms.Label
    Friend WithEvents DtpDateEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblDateCreateBegin As System.Windows.Forms.Label
    Friend WithEvents DtpDateStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents ChkDates As System.Windows.Forms.CheckBox
    Friend WithEvents TxtTask As System.Windows.Forms.TextBox
End Class
