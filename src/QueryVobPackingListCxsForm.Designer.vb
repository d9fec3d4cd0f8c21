<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QueryVobPackingListCxsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QueryVobPackingListCxsForm))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TlsDgvCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.P = New System.Windows.Forms.Panel()
        Me.LblPathMenu = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.GrpSearch = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LblTransport = New System.Windows.Forms.Label()
        Me.TxtTransport = New System.Windows.Forms.TextBox()
        Me.TxtInvoice = New System.Windows.Forms.TextBox()
        Me.LblInvoice = New System.Windows.Forms.Label()
        Me.BtnCustomer = New System.Windows.Forms.Button()
        Me.TxtClient = New System.Windows.Forms.TextBox()
        Me.LblClient = New System.Windows.Forms.Label()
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
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 176)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(783, 262)
        Me.ReportViewer1.TabIndex = 49
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsDgvCount})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 438)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(783, 22)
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
        Me.P.Location = New System.Drawing.Point(0, 460)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(783, 24)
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
        Me.PanelHeader.Size = New System.Drawing.Size(783, 176)
        Me.PanelHeader.TabIndex = 50
        '
        'GrpSearch
        '
        Me.GrpSearch.Controls.Add(Me.TableLayoutPanel1)
        Me.GrpSearch.Controls.Add(Me.BtnSearch)
        Me.GrpSearch.Location = New System.Drawing.Point(17, 44)
        Me.GrpSearch.Name = "GrpSearch"
        Me.GrpSearch.Size = New System.Drawing.Size(753, 124)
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
        Me.TableLayoutPanel1.Controls.Add(Me.LblTransport, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtTransport, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtInvoice, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LblInvoice, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnCustomer, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtClient, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LblClient, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(18, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(722, 54)
        Me.TableLayoutPanel1.TabIndex = 49
        '
        'LblTransport
        '
        Me.LblTransport.AutoSize = True
        Me.LblTransport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblTransport.Location = New System.Drawing.Point(3, 0)
        Me.LblTransport.Name = "LblTransport"
        Me.LblTransport.Size = New System.Drawing.Size(134, 25)
        Me.LblTransport.TabIndex = 39
        Me.LblTransport.Text = "No. Transporte"
        Me.LblTransport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtTransport
        '
        Me.TxtTransport.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TxtTransport.Location = New System.Drawing.Point(143, 3)
        Me.TxtTransport.Name = "TxtTransport"
        Me.TxtTransport.Size = New System.Drawing.Size(174, 20)
        Me.TxtTransport.TabIndex = 3
        '
        'TxtInvoice
        '
        Me.TxtInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtInvoice.Location = New System.Drawing.Point(463, 3)
        Me.TxtInvoice.Name = "TxtInvoice"
        Me.TxtInvoice.Size = New System.Drawing.Size(174, 20)
        Me.TxtInvoice.TabIndex = 2
        '
        'LblInvoice
        '
        Me.LblInvoice.AutoSize = True
        Me.LblInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblInvoice.Location = New System.Drawing.Point(323, 0)
        Me.LblInvoice.Name = "LblInvoice"
        Me.LblInvoice.Size = New System.Drawing.Size(134, 25)
        Me.LblInvoice.TabIndex = 37
        Me.LblInvoice.Text = "Factura No."
        Me.LblInvoice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnCustomer
        '
        Me.BtnCustomer.Location = New System.Drawing.Point(323, 28)
        Me.BtnCustomer.Name = "BtnCustomer"
        Me.BtnCustomer.Size = New System.Drawing.Size(30, 19)
        Me.BtnCustomer.TabIndex = 40
        Me.BtnCustomer.Text = "..."
        Me.BtnCustomer.UseVisualStyleBackColor = True
        '
        'TxtClient
        '
        Me.TxtClient.Location = New System.Drawing.Point(143, 28)
        Me.TxtClient.Name = "TxtClient"
        Me.TxtClient.Size = New System.Drawing.Size(174, 20)
        Me.TxtClient.TabIndex = 1
        '
        'LblClient
        '
        Me.LblClient.AutoSize = True
        Me.LblClient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblClient.Location = New System.Drawing.Point(3, 25)
        Me.LblClient.Name = "LblClient"
        Me.LblClient.Size = New System.Drawing.Size(134, 25)
        Me.LblClient.TabIndex = 0
        Me.LblClient.Text = "Cliente"
        Me.LblClient.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnSearch
        '
        Me.BtnSearch.Image = Global.DALVATRO.My.Resources.Resources.BtnSearch_Image
        Me.BtnSearch.Location = New System.Drawing.Point(658, 87)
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
        Me.Panel2.Size = New System.Drawing.Size(775, 32)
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
        'QueryVobPackingListCxsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(783, 484)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.P)
        Me.Controls.Add(Me.PanelHeader)
        Me.Name = "QueryVobPackingListCxsForm"
        Me.Text = "VobPackingListCxsForm"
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
    Friend WithEvents TxtClient As TextBox
    Friend WithEvents TxtInvoice As TextBox
    Friend WithEvents LblInvoice As Label
    Friend WithEvents LblClient As Label
    Friend WithEvents LblTransport As Label
    Friend WithEvents TxtTransport As TextBox
    Friend WithEvents BtnSearch As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblTitle As Label
    Friend WithEvents BtnCustomer As Button
End Class
