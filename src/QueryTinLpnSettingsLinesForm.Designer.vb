<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QueryTinLpnSettingsLinesForm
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
    Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
    Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QueryTinLpnSettingsLinesForm))
    Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
    Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
    Me.TlsDgvCount = New System.Windows.Forms.ToolStripStatusLabel()
    Me.P = New System.Windows.Forms.Panel()
    Me.LblPathMenu = New System.Windows.Forms.Label()
    Me.PanelHeader = New System.Windows.Forms.Panel()
    Me.GrpSearch = New System.Windows.Forms.GroupBox()
    Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
    Me.LblLot = New System.Windows.Forms.Label()
    Me.LblSku = New System.Windows.Forms.Label()
    Me.LblDocument = New System.Windows.Forms.Label()
    Me.LblLpn = New System.Windows.Forms.Label()
    Me.LblLocation = New System.Windows.Forms.Label()
    Me.TxtLocation = New System.Windows.Forms.TextBox()
    Me.TxtLpn = New System.Windows.Forms.TextBox()
    Me.TxtDocument = New System.Windows.Forms.TextBox()
    Me.TxtSku = New System.Windows.Forms.TextBox()
    Me.TxtLot = New System.Windows.Forms.TextBox()
    Me.BtnSearch = New System.Windows.Forms.Button()
    Me.Panel2 = New System.Windows.Forms.Panel()
    Me.LblTitle = New System.Windows.Forms.Label()
    Me.StatusStrip1.SuspendLayout()
    Me.P.SuspendLayout()
    Me.PanelHeader.SuspendLayout()
    Me.GrpSearch.SuspendLayout()
    Me.TableLayoutPanel1.SuspendLayout()
    Me.Panel2.SuspendLayout()
    Me.SuspendLayout()
    '
    'ReportViewer1
    '
    Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
    ReportDataSource1.Name = "DataSet1"
    ReportDataSource1.Value = Nothing
    ReportDataSource2.Name = "DataSet2"
    ReportDataSource2.Value = Nothing
    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
    Me.ReportViewer1.Location = New System.Drawing.Point(0, 190)
    Me.ReportViewer1.Name = "ReportViewer1"
    Me.ReportViewer1.Size = New System.Drawing.Size(790, 176)
    Me.ReportViewer1.TabIndex = 57
    '
    'StatusStrip1
    '
    Me.StatusStrip1.BackColor = System.Drawing.Color.White
    Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsDgvCount})
    Me.StatusStrip1.Location = New System.Drawing.Point(0, 366)
    Me.StatusStrip1.Name = "StatusStrip1"
    Me.StatusStrip1.Size = New System.Drawing.Size(790, 22)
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
    Me.P.Location = New System.Drawing.Point(0, 388)
    Me.P.Name = "P"
    Me.P.Size = New System.Drawing.Size(790, 24)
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
    Me.PanelHeader.Size = New System.Drawing.Size(790, 190)
    Me.PanelHeader.TabIndex = 58
    '
    'GrpSearch
    '
    Me.GrpSearch.Controls.Add(Me.TableLayoutPanel1)
    Me.GrpSearch.Controls.Add(Me.BtnSearch)
    Me.GrpSearch.Location = New System.Drawing.Point(17, 44)
    Me.GrpSearch.Name = "GrpSearch"
    Me.GrpSearch.Size = New System.Drawing.Size(753, 139)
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
    Me.TableLayoutPanel1.Controls.Add(Me.LblLot, 0, 2)
    Me.TableLayoutPanel1.Controls.Add(Me.LblSku, 2, 1)
    Me.TableLayoutPanel1.Controls.Add(Me.LblDocument, 0, 1)
    Me.TableLayoutPanel1.Controls.Add(Me.LblLpn, 2, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.LblLocation, 0, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.TxtLocation, 1, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.TxtLpn, 3, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.TxtDocument, 1, 1)
    Me.TableLayoutPanel1.Controls.Add(Me.TxtSku, 3, 1)
    Me.TableLayoutPanel1.Controls.Add(Me.TxtLot, 1, 2)
    Me.TableLayoutPanel1.Location = New System.Drawing.Point(18, 19)
    Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
    Me.TableLayoutPanel1.RowCount = 4
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(722, 84)
    Me.TableLayoutPanel1.TabIndex = 49
    '
    'LblLot
    '
    Me.LblLot.AutoSize = True
    Me.LblLot.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LblLot.Location = New System.Drawing.Point(3, 50)
    Me.LblLot.Name = "LblLot"
    Me.LblLot.Size = New System.Drawing.Size(134, 25)
    Me.LblLot.TabIndex = 62
    Me.LblLot.Text = "Lote"
    Me.LblLot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'LblSku
    '
    Me.LblSku.AutoSize = True
    Me.LblSku.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LblSku.Location = New System.Drawing.Point(323, 25)
    Me.LblSku.Name = "LblSku"
    Me.LblSku.Size = New System.Drawing.Size(134, 25)
    Me.LblSku.TabIndex = 61
    Me.LblSku.Text = "Sku"
    Me.LblSku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'LblDocument
    '
    Me.LblDocument.AutoSize = True
    Me.LblDocument.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LblDocument.Location = New System.Drawing.Point(3, 25)
    Me.LblDocument.Name = "LblDocument"
    Me.LblDocument.Size = New System.Drawing.Size(134, 25)
    Me.LblDocument.TabIndex = 50
    Me.LblDocument.Text = "Documento"
    Me.LblDocument.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'LblLpn
    '
    Me.LblLpn.AutoSize = True
    Me.LblLpn.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LblLpn.Location = New System.Drawing.Point(323, 0)
    Me.LblLpn.Name = "LblLpn"
    Me.LblLpn.Size = New System.Drawing.Size(134, 25)
    Me.LblLpn.TabIndex = 37
    Me.LblLpn.Text = "Lpn"
    Me.LblLpn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'LblLocation
    '
    Me.LblLocation.AutoSize = True
    Me.LblLocation.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LblLocation.Location = New System.Drawing.Point(3, 0)
    Me.LblLocation.Name = "LblLocation"
    Me.LblLocation.Size = New System.Drawing.Size(134, 25)
    Me.LblLocation.TabIndex = 0
    Me.LblLocation.Text = "Localización"
    Me.LblLocation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TxtLocation
    '
    Me.TxtLocation.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TxtLocation.Location = New System.Drawing.Point(143, 3)
    Me.TxtLocation.Name = "TxtLocation"
    Me.TxtLocation.Size = New System.Drawing.Size(174, 20)
    Me.TxtLocation.TabIndex = 41
    '
    'TxtLpn
    '
    Me.TxtLpn.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TxtLpn.Location = New System.Drawing.Point(463, 3)
    Me.TxtLpn.Name = "TxtLpn"
    Me.TxtLpn.Size = New System.Drawing.Size(174, 20)
    Me.TxtLpn.TabIndex = 51
    '
    'TxtDocument
    '
    Me.TxtDocument.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TxtDocument.Location = New System.Drawing.Point(143, 28)
    Me.TxtDocument.Name = "TxtDocument"
    Me.TxtDocument.Size = New System.Drawing.Size(174, 20)
    Me.TxtDocument.TabIndex = 52
    '
    'TxtSku
    '
    Me.TxtSku.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TxtSku.Location = New System.Drawing.Point(463, 28)
    Me.TxtSku.Name = "TxtSku"
    Me.TxtSku.Size = New System.Drawing.Size(174, 20)
    Me.TxtSku.TabIndex = 53
    '
    'TxtLot
    '
    Me.TxtLot.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TxtLot.Location = New System.Drawing.Point(143, 53)
    Me.TxtLot.Name = "TxtLot"
    Me.TxtLot.Size = New System.Drawing.Size(174, 20)
    Me.TxtLot.TabIndex = 63
    '
    'BtnSearch
    '
    Me.BtnSearch.Image = My.Resources.Resources.BtnSearch_Image
    Me.BtnSearch.Location = New System.Drawing.Point(658, 103)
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
    Me.Panel2.Size = New System.Drawing.Size(782, 32)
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
    'QueryTinLpnSettingsLinesForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(790, 412)
    Me.Controls.Add(Me.ReportViewer1)
    Me.Controls.Add(Me.StatusStrip1)
    Me.Controls.Add(Me.P)
    Me.Controls.Add(Me.PanelHeader)
    Me.Name = "QueryTinLpnSettingsLinesForm"
    Me.Text = "QueryTinLpnSettingsLinesForm"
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
    Friend WithEvents LblDocument As Label
    Friend WithEvents LblLpn As Label
    Friend WithEvents LblLocation As Label
    Friend WithEvents TxtLocation As TextBox
    Friend WithEvents BtnSearch As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblTitle As Label
    Friend WithEvents TxtLpn As TextBox
    Friend WithEvents LblSku As Label
    Friend WithEvents TxtDocument As TextBox
    Friend WithEvents TxtSku As TextBox
    Friend WithEvents LblLot As Label
    Friend WithEvents TxtLot As TextBox
End Class
