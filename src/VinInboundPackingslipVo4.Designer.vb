<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VinInboundPackingslipVo4
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CCLDatagridControl1 = New CCLControls.CCLDatagridControl()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.GrpSearch = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TxtOboId = New System.Windows.Forms.TextBox()
        Me.LblOboId = New System.Windows.Forms.Label()
        Me.LblOrder = New System.Windows.Forms.Label()
        Me.TxtOrder = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblActivarFiltro = New System.Windows.Forms.Label()
        Me.DtpFinal = New System.Windows.Forms.DateTimePicker()
        Me.LblFinal = New System.Windows.Forms.Label()
        Me.DtpInicio = New System.Windows.Forms.DateTimePicker()
        Me.CkbInicio = New System.Windows.Forms.CheckBox()
        Me.LblInicio = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TxtSku = New System.Windows.Forms.TextBox()
        Me.LblSku = New System.Windows.Forms.Label()
        Me.LblDocumentLbl = New System.Windows.Forms.Label()
        Me.TxtDocument = New System.Windows.Forms.TextBox()
        Me.LblDocument2 = New System.Windows.Forms.Label()
        Me.TxtDocument2 = New System.Windows.Forms.TextBox()
        Me.BtnSearch = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.P = New System.Windows.Forms.Panel()
        Me.LblPathMenu = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TlsDgvCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PanelHeader.SuspendLayout()
        Me.GrpSearch.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.P.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CCLDatagridControl1
        '
        Me.CCLDatagridControl1.BackColor = System.Drawing.Color.Transparent
        Me.CCLDatagridControl1.CantidadTotalFilasEstimadas = CType(0, Long)
        Me.CCLDatagridControl1.CCLAvanzarConEnterEnGrilla = True
        Me.CCLDatagridControl1.CCLColorFondoTotales = System.Drawing.Color.DarkBlue
        Me.CCLDatagridControl1.CCLColorGrillaEdicion = System.Drawing.SystemColors.Control
        Me.CCLDatagridControl1.CCLColorGrillaSoloLectura = System.Drawing.Color.White
        Me.CCLDatagridControl1.CCLColorLetraTotales = System.Drawing.Color.White
        Me.CCLDatagridControl1.CCLContexto = Nothing
        Me.CCLDatagridControl1.CCLEditarConDobleClic = True
        Me.CCLDatagridControl1.CCLHabilitarAgrupacion = True
        Me.CCLDatagridControl1.CCLLayoutType = Nothing
        Me.CCLDatagridControl1.CCLModoDeAccesoADatos = CCLControls.CCLDatagridControl.TipoDeAccesoADatos.LazyLoad
        Me.CCLDatagridControl1.CCLOrdenamientoById = ""
        Me.CCLDatagridControl1.CCLOrdenamientoColumna = ""
        Me.CCLDatagridControl1.CCLPanelEncabezado = Me.PanelHeader
        Me.CCLDatagridControl1.CCLPanelEncabezadoVisible = True
        Me.CCLDatagridControl1.CCLPermiteAgregar = True
        Me.CCLDatagridControl1.CCLPermiteCambiarTamanoFila = False
        Me.CCLDatagridControl1.CCLPermiteEditar = True
        Me.CCLDatagridControl1.CCLPermiteEliminar = True
        Me.CCLDatagridControl1.CCLPermiteExportar = True
        Me.CCLDatagridControl1.CCLPermiteExportarExcel = True
        Me.CCLDatagridControl1.CCLPermiteGrafico = True
        Me.CCLDatagridControl1.CCLPermiteVisualizarColumnas = True
        Me.CCLDatagridControl1.CCLPermiteVisualizarOrdenamiento = True
        Me.CCLDatagridControl1.CCLPermiteVisualizarVer = True
        Me.CCLDatagridControl1.CCLReInicializarColumnasAlRefrescar = False
        Me.CCLDatagridControl1.CCLSeleccionMultiple = False
        Me.CCLDatagridControl1.CCLTipoAdicionColumnas = CCLControls.CCLDatagridControl.TipoAdicionColumnas.PorAgregarColumnas
        Me.CCLDatagridControl1.CCLTipoDeAdicion = CCLControls.CCLDatagridControl.TipoAdicion.AdicionDeRegistrosPorDialogo
        Me.CCLDatagridControl1.CCLTipoDeEdicion = CCLControls.CCLDatagridControl.TipoEdicion.EnDialogo
        Me.CCLDatagridControl1.CCLTipoSeleccion = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CCLDatagridControl1.CCLTituloAgregar = "Agregar"
        Me.CCLDatagridControl1.CCLTituloEdicion = "Editar"
        Me.CCLDatagridControl1.CCLTituloEliminar = "Eliminar"
        Me.CCLDatagridControl1.CCLTituloVer = "Ver"
        Me.CCLDatagridControl1.CCLVerColumnasCantidadMaxima = 10
        Me.CCLDatagridControl1.CCLverColumnasVisualizarTodas = True
        Me.CCLDatagridControl1.CCLVisualizarArchivoDeExcel = True
        Me.CCLDatagridControl1.CeldaConError = False
        Me.CCLDatagridControl1.ConfimandoCambios = False
        Me.CCLDatagridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CCLDatagridControl1.Filtro = "True"
        Me.CCLDatagridControl1.Location = New System.Drawing.Point(0, 200)
        Me.CCLDatagridControl1.MensajeError = ""
        Me.CCLDatagridControl1.Name = "CCLDatagridControl1"
        Me.CCLDatagridControl1.Size = New System.Drawing.Size(787, 307)
        Me.CCLDatagridControl1.TabIndex = 85
        Me.CCLDatagridControl1.TipoModificacionActual = CCLControls.CCLDatagridControl.TipoDeModificacionActual.LecturaYEscritura
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.Transparent
        Me.PanelHeader.Controls.Add(Me.GrpSearch)
        Me.PanelHeader.Controls.Add(Me.Panel2)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Padding = New System.Windows.Forms.Padding(4, 4, 4, 0)
        Me.PanelHeader.Size = New System.Drawing.Size(787, 200)
        Me.PanelHeader.TabIndex = 82
        '
        'GrpSearch
        '
        Me.GrpSearch.Controls.Add(Me.TableLayoutPanel2)
        Me.GrpSearch.Controls.Add(Me.GroupBox1)
        Me.GrpSearch.Controls.Add(Me.TableLayoutPanel1)
        Me.GrpSearch.Controls.Add(Me.BtnSearch)
        Me.GrpSearch.Location = New System.Drawing.Point(12, 41)
        Me.GrpSearch.Name = "GrpSearch"
        Me.GrpSearch.Size = New System.Drawing.Size(753, 175)
        Me.GrpSearch.TabIndex = 6
        Me.GrpSearch.TabStop = False
        Me.GrpSearch.Text = "Buscar"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TxtOboId, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LblOboId, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LblOrder, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TxtOrder, 1, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(18, 19)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(330, 52)
        Me.TableLayoutPanel2.TabIndex = 51
        '
        'TxtOboId
        '
        Me.TxtOboId.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtOboId.Location = New System.Drawing.Point(143, 3)
        Me.TxtOboId.Name = "TxtOboId"
        Me.TxtOboId.Size = New System.Drawing.Size(174, 20)
        Me.TxtOboId.TabIndex = 1
        '
        'LblOboId
        '
        Me.LblOboId.AutoSize = True
        Me.LblOboId.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblOboId.Location = New System.Drawing.Point(3, 0)
        Me.LblOboId.Name = "LblOboId"
        Me.LblOboId.Size = New System.Drawing.Size(134, 24)
        Me.LblOboId.TabIndex = 0
        Me.LblOboId.Text = "OboId"
        Me.LblOboId.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblOrder
        '
        Me.LblOrder.AutoSize = True
        Me.LblOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblOrder.Location = New System.Drawing.Point(3, 24)
        Me.LblOrder.Name = "LblOrder"
        Me.LblOrder.Size = New System.Drawing.Size(134, 24)
        Me.LblOrder.TabIndex = 39
        Me.LblOrder.Text = "Order"
        Me.LblOrder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtOrder
        '
        Me.TxtOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtOrder.Location = New System.Drawing.Point(143, 27)
        Me.TxtOrder.Name = "TxtOrder"
        Me.TxtOrder.Size = New System.Drawing.Size(174, 20)
        Me.TxtOrder.TabIndex = 42
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblActivarFiltro)
        Me.GroupBox1.Controls.Add(Me.DtpFinal)
        Me.GroupBox1.Controls.Add(Me.LblFinal)
        Me.GroupBox1.Controls.Add(Me.DtpInicio)
        Me.GroupBox1.Controls.Add(Me.CkbInicio)
        Me.GroupBox1.Controls.Add(Me.LblInicio)
        Me.GroupBox1.Location = New System.Drawing.Point(402, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 87)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtrar fecha"
        '
        'LblActivarFiltro
        '
        Me.LblActivarFiltro.AutoSize = True
        Me.LblActivarFiltro.Location = New System.Drawing.Point(107, 12)
        Me.LblActivarFiltro.Name = "LblActivarFiltro"
        Me.LblActivarFiltro.Size = New System.Drawing.Size(65, 13)
        Me.LblActivarFiltro.TabIndex = 50
        Me.LblActivarFiltro.Text = "Fecha Inicio"
        '
        'DtpFinal
        '
        Me.DtpFinal.CustomFormat = "dd/MM/yy"
        Me.DtpFinal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpFinal.Location = New System.Drawing.Point(86, 61)
        Me.DtpFinal.Name = "DtpFinal"
        Me.DtpFinal.Size = New System.Drawing.Size(159, 20)
        Me.DtpFinal.TabIndex = 1
        '
        'LblFinal
        '
        Me.LblFinal.AutoSize = True
        Me.LblFinal.Location = New System.Drawing.Point(21, 64)
        Me.LblFinal.Name = "LblFinal"
        Me.LblFinal.Size = New System.Drawing.Size(59, 13)
        Me.LblFinal.TabIndex = 48
        Me.LblFinal.Text = "Fecha final"
        '
        'DtpInicio
        '
        Me.DtpInicio.CustomFormat = "dd/MM/yy"
        Me.DtpInicio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpInicio.Location = New System.Drawing.Point(87, 35)
        Me.DtpInicio.Name = "DtpInicio"
        Me.DtpInicio.Size = New System.Drawing.Size(159, 20)
        Me.DtpInicio.TabIndex = 0
        Me.DtpInicio.Value = New Date(2015, 3, 10, 12, 16, 3, 0)
        '
        'CkbInicio
        '
        Me.CkbInicio.AutoSize = True
        Me.CkbInicio.Location = New System.Drawing.Point(86, 12)
        Me.CkbInicio.Name = "CkbInicio"
        Me.CkbInicio.Size = New System.Drawing.Size(15, 14)
        Me.CkbInicio.TabIndex = 47
        Me.CkbInicio.UseVisualStyleBackColor = True
        '
        'LblInicio
        '
        Me.LblInicio.AutoSize = True
        Me.LblInicio.Location = New System.Drawing.Point(16, 36)
        Me.LblInicio.Name = "LblInicio"
        Me.LblInicio.Size = New System.Drawing.Size(65, 13)
        Me.LblInicio.TabIndex = 38
        Me.LblInicio.Text = "Fecha Inicio"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TxtSku, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LblSku, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LblDocumentLbl, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtDocument, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LblDocument2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtDocument2, 1, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(18, 68)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(330, 77)
        Me.TableLayoutPanel1.TabIndex = 49
        '
        'TxtSku
        '
        Me.TxtSku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtSku.Location = New System.Drawing.Point(143, 3)
        Me.TxtSku.Name = "TxtSku"
        Me.TxtSku.Size = New System.Drawing.Size(174, 20)
        Me.TxtSku.TabIndex = 1
        '
        'LblSku
        '
        Me.LblSku.AutoSize = True
        Me.LblSku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblSku.Location = New System.Drawing.Point(3, 0)
        Me.LblSku.Name = "LblSku"
        Me.LblSku.Size = New System.Drawing.Size(134, 24)
        Me.LblSku.TabIndex = 0
        Me.LblSku.Text = "Sku"
        Me.LblSku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblDocumentLbl
        '
        Me.LblDocumentLbl.AutoSize = True
        Me.LblDocumentLbl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblDocumentLbl.Location = New System.Drawing.Point(3, 24)
        Me.LblDocumentLbl.Name = "LblDocumentLbl"
        Me.LblDocumentLbl.Size = New System.Drawing.Size(134, 24)
        Me.LblDocumentLbl.TabIndex = 39
        Me.LblDocumentLbl.Text = "Document"
        Me.LblDocumentLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDocument
        '
        Me.TxtDocument.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtDocument.Location = New System.Drawing.Point(143, 27)
        Me.TxtDocument.Name = "TxtDocument"
        Me.TxtDocument.Size = New System.Drawing.Size(174, 20)
        Me.TxtDocument.TabIndex = 42
        '
        'LblDocument2
        '
        Me.LblDocument2.AutoSize = True
        Me.LblDocument2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblDocument2.Location = New System.Drawing.Point(3, 48)
        Me.LblDocument2.Name = "LblDocument2"
        Me.LblDocument2.Size = New System.Drawing.Size(134, 24)
        Me.LblDocument2.TabIndex = 37
        Me.LblDocument2.Text = "Document2"
        Me.LblDocument2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDocument2
        '
        Me.TxtDocument2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtDocument2.Location = New System.Drawing.Point(143, 51)
        Me.TxtDocument2.Name = "TxtDocument2"
        Me.TxtDocument2.Size = New System.Drawing.Size(174, 20)
        Me.TxtDocument2.TabIndex = 2
        '
        'BtnSearch
        '
        Me.BtnSearch.Image = My.Resources.BtnSearch_Image
        Me.BtnSearch.Location = New System.Drawing.Point(658, 129)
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
        Me.Panel2.Location = New System.Drawing.Point(4, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(779, 32)
        Me.Panel2.TabIndex = 5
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
        'P
        '
        Me.P.Controls.Add(Me.LblPathMenu)
        Me.P.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.P.Location = New System.Drawing.Point(0, 507)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(787, 24)
        Me.P.TabIndex = 84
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
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsDgvCount})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 531)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(787, 22)
        Me.StatusStrip1.TabIndex = 83
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TlsDgvCount
        '
        Me.TlsDgvCount.Name = "TlsDgvCount"
        Me.TlsDgvCount.Size = New System.Drawing.Size(32, 17)
        Me.TlsDgvCount.Text = "Listo"
        '
        'VinInboundPackingslipVo4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 553)
        Me.Controls.Add(Me.CCLDatagridControl1)
        Me.Controls.Add(Me.PanelHeader)
        Me.Controls.Add(Me.P)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "VinInboundPackingslipVo4"
        Me.Text = "VobOutboundOrdersPlanningVo1Form"
        Me.PanelHeader.ResumeLayout(False)
        Me.GrpSearch.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.P.ResumeLayout(False)
        Me.P.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CCLDatagridControl1 As CCLControls.CCLDatagridControl
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblTitle As Label
    Friend WithEvents P As Panel
    Friend WithEvents LblPathMenu As Label
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents TlsDgvCount As ToolStripStatusLabel
    Friend WithEvents GrpSearch As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TxtSku As TextBox
    Friend WithEvents TxtDocument2 As TextBox
    Friend WithEvents LblDocument2 As Label
    Friend WithEvents LblSku As Label
    Friend WithEvents LblDocumentLbl As Label
    Friend WithEvents TxtDocument As TextBox
    Friend WithEvents BtnSearch As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LblActivarFiltro As Label
    Friend WithEvents DtpFinal As DateTimePicker
    Friend WithEvents LblFinal As Label
    Friend WithEvents DtpInicio As DateTimePicker
    Friend WithEvents CkbInicio As CheckBox
    Friend WithEvents LblInicio As Label
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents TxtOboId As TextBox
    Friend WithEvents LblOboId As Label
    Friend WithEvents LblOrder As Label
    Friend WithEvents TxtOrder As TextBox
End Class
