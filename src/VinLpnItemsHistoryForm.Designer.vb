<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VinLpnItemsHistoryForm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VinLpnItemsHistoryForm))
        Me.VIN_LPNITEMS_HISTORY_VO1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet6 = New DALVATRO.DataSet6()
        Me.LORVAFEN_OWNERSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TlsDgvCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.P = New System.Windows.Forms.Panel()
        Me.LblPathMenu = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.GrpSearch = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LblFecha2 = New System.Windows.Forms.Label()
        Me.LblFecha1 = New System.Windows.Forms.Label()
        Me.DtpDate2 = New System.Windows.Forms.DateTimePicker()
        Me.DtpDate1 = New System.Windows.Forms.DateTimePicker()
        Me.BtnSearch = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.VIN_LPNITEMS_HISTORY_VO1TableAdapter = New DALVATRO.DataSet6TableAdapters.VIN_LPNITEMS_HISTORY_VO1TableAdapter()
        CType(Me.VIN_LPNITEMS_HISTORY_VO1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LORVAFEN_OWNERSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.P.SuspendLayout()
        Me.PanelHeader.SuspendLayout()
        Me.GrpSearch.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'VIN_LPNITEMS_HISTORY_VO1BindingSource
        '
        Me.VIN_LPNITEMS_HISTORY_VO1BindingSource.DataMember = "VIN_LPNITEMS_HISTORY_VO1"
        Me.VIN_LPNITEMS_HISTORY_VO1BindingSource.DataSource = Me.DataSet6
        '
        'DataSet6
        '
        Me.DataSet6.DataSetName = "DataSet6"
        Me.DataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LORVAFEN_OWNERSBindingSource
        '
        Me.LORVAFEN_OWNERSBindingSource.DataSource = GetType(SWSecure.LORVAFEN_OWNERS)
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.VIN_LPNITEMS_HISTORY_VO1BindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.LORVAFEN_OWNERSBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 176)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(800, 119)
        Me.ReportViewer1.TabIndex = 49
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsDgvCount})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 295)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(800, 22)
        Me.StatusStrip1.TabIndex = 51
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TlsDgvCount
        '
        Me.TlsDgvCount.Name = "TlsDgvCount"
        Me.TlsDgvCount.Size = New System.Drawing.Size(32, 17)
        Me.TlsDgvCount.Text = "Listo"
        '
        'P
        '
        Me.P.Controls.Add(Me.LblPathMenu)
        Me.P.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.P.Location = New System.Drawing.Point(0, 317)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(800, 24)
        Me.P.TabIndex = 52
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
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.Transparent
        Me.PanelHeader.Controls.Add(Me.GrpSearch)
        Me.PanelHeader.Controls.Add(Me.Panel2)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Padding = New System.Windows.Forms.Padding(4, 4, 4, 0)
        Me.PanelHeader.Size = New System.Drawing.Size(800, 176)
        Me.PanelHeader.TabIndex = 50
        '
        'GrpSearch
        '
        Me.GrpSearch.Controls.Add(Me.TableLayoutPanel1)
        Me.GrpSearch.Controls.Add(Me.BtnSearch)
        Me.GrpSearch.Location = New System.Drawing.Point(17, 44)
        Me.GrpSearch.Name = "GrpSearch"
        Me.GrpSearch.Size = New System.Drawing.Size(753, 111)
        Me.GrpSearch.TabIndex = 0
        Me.GrpSearch.TabStop = False
        Me.GrpSearch.Text = "Cliente"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LblFecha2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LblFecha1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DtpDate2, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DtpDate1, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(18, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(722, 38)
        Me.TableLayoutPanel1.TabIndex = 49
        '
        'LblFecha2
        '
        Me.LblFecha2.AutoSize = True
        Me.LblFecha2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblFecha2.Location = New System.Drawing.Point(323, 0)
        Me.LblFecha2.Name = "LblFecha2"
        Me.LblFecha2.Size = New System.Drawing.Size(134, 24)
        Me.LblFecha2.TabIndex = 37
        Me.LblFecha2.Text = "Fecha 2"
        Me.LblFecha2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblFecha1
        '
        Me.LblFecha1.AutoSize = True
        Me.LblFecha1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblFecha1.Location = New System.Drawing.Point(3, 0)
        Me.LblFecha1.Name = "LblFecha1"
        Me.LblFecha1.Size = New System.Drawing.Size(134, 24)
        Me.LblFecha1.TabIndex = 0
        Me.LblFecha1.Text = "Fecha 1"
        Me.LblFecha1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DtpDate2
        '
        Me.DtpDate2.CustomFormat = "dd/MM/yy"
        Me.DtpDate2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDate2.Location = New System.Drawing.Point(463, 3)
        Me.DtpDate2.Name = "DtpDate2"
        Me.DtpDate2.Size = New System.Drawing.Size(174, 20)
        Me.DtpDate2.TabIndex = 38
        '
        'DtpDate1
        '
        Me.DtpDate1.CustomFormat = "dd/MM/yy"
        Me.DtpDate1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDate1.Location = New System.Drawing.Point(143, 3)
        Me.DtpDate1.Name = "DtpDate1"
        Me.DtpDate1.Size = New System.Drawing.Size(174, 20)
        Me.DtpDate1.TabIndex = 39
        '
        'BtnSearch
        '
        Me.BtnSearch.Image = My.Resources.Resources.BtnSearch_Image
        Me.BtnSearch.Location = New System.Drawing.Point(658, 68)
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
        Me.Panel2.Size = New System.Drawing.Size(792, 32)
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
        'VIN_LPNITEMS_HISTORY_VO1TableAdapter
        '
        Me.VIN_LPNITEMS_HISTORY_VO1TableAdapter.ClearBeforeFill = True
        '
        'VinLpnItemsHistoryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 341)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.P)
        Me.Controls.Add(Me.PanelHeader)
        Me.Name = "VinLpnItemsHistoryForm"
        Me.Text = "VinLpnItemsHistoryForm"
        CType(Me.VIN_LPNITEMS_HISTORY_VO1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LORVAFEN_OWNERSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.P.ResumeLayout(False)
        Me.P.PerformLayout()
        Me.PanelHeader.ResumeLayout(False)
        Me.GrpSearch.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents TlsDgvCount As ToolStripStatusLabel
    Friend WithEvents P As Panel
    Friend WithEvents LblPathMenu As Label
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents GrpSearch As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents LblFecha2 As Label
    Friend WithEvents LblFecha1 As Label
    Friend WithEvents BtnSearch As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblTitle As Label
    Friend WithEvents DtpDate2 As DateTimePicker
    Friend WithEvents DtpDate1 As DateTimePicker
    Friend WithEvents VIN_LPNITEMS_HISTORY_VO1BindingSource As BindingSource
    Friend WithEvents DataSet6 As DataSet6
    Friend WithEvents LORVAFEN_OWNERSBindingSource As BindingSource
    Friend WithEvents VIN_LPNITEMS_HISTORY_VO1TableAdapter As DataSet6TableAdapters.VIN_LPNITEMS_HISTORY_VO1TableAdapter
End Class
