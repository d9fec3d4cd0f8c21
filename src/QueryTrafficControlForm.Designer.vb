<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QueryTrafficControlForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TlsDgvCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.P = New System.Windows.Forms.Panel()
        Me.LblPathMenu = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.GrpSearch = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LblDriver = New System.Windows.Forms.Label()
        Me.TxtDriver = New System.Windows.Forms.TextBox()
        Me.TxtPlate = New System.Windows.Forms.TextBox()
        Me.LblPlate = New System.Windows.Forms.Label()
        Me.TxtTransport = New System.Windows.Forms.TextBox()
        Me.LblTranport = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DtpFinal = New System.Windows.Forms.DateTimePicker()
        Me.LblFinal = New System.Windows.Forms.Label()
        Me.DtpInicio = New System.Windows.Forms.DateTimePicker()
        Me.CkbInicio = New System.Windows.Forms.CheckBox()
        Me.LblInicio = New System.Windows.Forms.Label()
        Me.BtnSearch = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStrip1.SuspendLayout()
        Me.P.SuspendLayout()
        Me.PanelHeader.SuspendLayout()
        Me.GrpSearch.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsDgvCount})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 345)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(710, 22)
        Me.StatusStrip1.TabIndex = 59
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
        Me.P.Location = New System.Drawing.Point(0, 367)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(710, 24)
        Me.P.TabIndex = 60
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
        Me.PanelHeader.Size = New System.Drawing.Size(710, 213)
        Me.PanelHeader.TabIndex = 58
        '
        'GrpSearch
        '
        Me.GrpSearch.Controls.Add(Me.TableLayoutPanel1)
        Me.GrpSearch.Controls.Add(Me.BtnSearch)
        Me.GrpSearch.Location = New System.Drawing.Point(17, 44)
        Me.GrpSearch.Name = "GrpSearch"
        Me.GrpSearch.Size = New System.Drawing.Size(683, 161)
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
        Me.TableLayoutPanel1.Controls.Add(Me.LblDriver, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtDriver, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtPlate, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LblPlate, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtTransport, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LblTranport, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(18, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(722, 101)
        Me.TableLayoutPanel1.TabIndex = 49
        '
        'LblDriver
        '
        Me.LblDriver.AutoSize = True
        Me.LblDriver.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblDriver.Location = New System.Drawing.Point(3, 24)
        Me.LblDriver.Name = "LblDriver"
        Me.LblDriver.Size = New System.Drawing.Size(134, 24)
        Me.LblDriver.TabIndex = 50
        Me.LblDriver.Text = "Conductor"
        Me.LblDriver.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDriver
        '
        Me.TxtDriver.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtDriver.Location = New System.Drawing.Point(143, 27)
        Me.TxtDriver.Name = "TxtDriver"
        Me.TxtDriver.Size = New System.Drawing.Size(174, 20)
        Me.TxtDriver.TabIndex = 52
        '
        'TxtPlate
        '
        Me.TxtPlate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtPlate.Location = New System.Drawing.Point(143, 3)
        Me.TxtPlate.Name = "TxtPlate"
        Me.TxtPlate.Size = New System.Drawing.Size(174, 20)
        Me.TxtPlate.TabIndex = 53
        '
        'LblPlate
        '
        Me.LblPlate.AutoSize = True
        Me.LblPlate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblPlate.Location = New System.Drawing.Point(3, 0)
        Me.LblPlate.Name = "LblPlate"
        Me.LblPlate.Size = New System.Drawing.Size(134, 24)
        Me.LblPlate.TabIndex = 54
        Me.LblPlate.Text = "Placa"
        Me.LblPlate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtTransport
        '
        Me.TxtTransport.Location = New System.Drawing.Point(143, 51)
        Me.TxtTransport.Name = "TxtTransport"
        Me.TxtTransport.Size = New System.Drawing.Size(174, 20)
        Me.TxtTransport.TabIndex = 51
        '
        'LblTranport
        '
        Me.LblTranport.AutoSize = True
        Me.LblTranport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblTranport.Location = New System.Drawing.Point(3, 48)
        Me.LblTranport.Name = "LblTranport"
        Me.LblTranport.Size = New System.Drawing.Size(134, 25)
        Me.LblTranport.TabIndex = 37
        Me.LblTranport.Text = "Trasnportadora"
        Me.LblTranport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GroupBox1, 2)
        Me.GroupBox1.Controls.Add(Me.DtpFinal)
        Me.GroupBox1.Controls.Add(Me.LblFinal)
        Me.GroupBox1.Controls.Add(Me.DtpInicio)
        Me.GroupBox1.Controls.Add(Me.CkbInicio)
        Me.GroupBox1.Controls.Add(Me.LblInicio)
        Me.GroupBox1.Location = New System.Drawing.Point(323, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.TableLayoutPanel1.SetRowSpan(Me.GroupBox1, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(314, 95)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtrar fecha"
        '
        'DtpFinal
        '
        Me.DtpFinal.CustomFormat = "dd/MM/yy"
        Me.DtpFinal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpFinal.Location = New System.Drawing.Point(86, 61)
        Me.DtpFinal.Name = "DtpFinal"
        Me.DtpFinal.Size = New System.Drawing.Size(159, 20)
        Me.DtpFinal.TabIndex = 49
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
        Me.DtpInicio.TabIndex = 45
        Me.DtpInicio.Value = New Date(2015, 8, 3, 0, 0, 0, 0)
        '
        'CkbInicio
        '
        Me.CkbInicio.AutoSize = True
        Me.CkbInicio.Location = New System.Drawing.Point(9, 16)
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
        'BtnSearch
        '
        Me.BtnSearch.Image = My.Resources.BtnSearch_Image
        Me.BtnSearch.Location = New System.Drawing.Point(591, 126)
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
        Me.Panel2.Size = New System.Drawing.Size(702, 32)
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
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource15.Name = "DataSet1"
        ReportDataSource15.Value = Nothing
        ReportDataSource16.Name = "DataSet2"
        ReportDataSource16.Value = Nothing
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 213)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(710, 132)
        Me.ReportViewer1.TabIndex = 57
        '
        'QueryTrafficControlForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 391)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.P)
        Me.Controls.Add(Me.PanelHeader)
        Me.Name = "QueryTrafficControlForm"
        Me.Text = "QueryTrafficControlForm"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.P.ResumeLayout(False)
        Me.P.PerformLayout()
        Me.PanelHeader.ResumeLayout(False)
        Me.GrpSearch.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TlsDgvCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents P As System.Windows.Forms.Panel
    Friend WithEvents LblPathMenu As System.Windows.Forms.Label
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents GrpSearch As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LblDriver As System.Windows.Forms.Label
    Friend WithEvents LblTranport As System.Windows.Forms.Label
    Friend WithEvents BtnSearch As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TxtTransport As System.Windows.Forms.TextBox
    Friend WithEvents TxtDriver As System.Windows.Forms.TextBox
    Friend WithEvents TxtPlate As System.Windows.Forms.TextBox
    Friend WithEvents LblPlate As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DtpFinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblFinal As System.Windows.Forms.Label
    Friend WithEvents DtpInicio As System.Windows.Forms.DateTimePicker
    Friend WithEvents CkbInicio As System.Windows.Forms.CheckBox
    Friend WithEvents LblInicio As System.Windows.Forms.Label
End Class
