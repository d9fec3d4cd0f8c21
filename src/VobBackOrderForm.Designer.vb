<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VobBackOrderForm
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
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.GrpSearch = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LblOboId = New System.Windows.Forms.Label()
        Me.TxtOboId = New System.Windows.Forms.TextBox()
        Me.LblOrder = New System.Windows.Forms.Label()
        Me.TxtOrder = New System.Windows.Forms.TextBox()
        Me.LblClient = New System.Windows.Forms.Label()
        Me.TxtClient = New System.Windows.Forms.TextBox()
        Me.LblStore = New System.Windows.Forms.Label()
        Me.TxtStore = New System.Windows.Forms.TextBox()
        Me.LblSku = New System.Windows.Forms.Label()
        Me.TxtSku = New System.Windows.Forms.TextBox()
        Me.LblDescription = New System.Windows.Forms.Label()
        Me.TxtDescription = New System.Windows.Forms.TextBox()
        Me.BtnSearch = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.PanelHeader.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GrpSearch.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.PanelHeader.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LblTitle)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(4, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(782, 32)
        Me.Panel2.TabIndex = 1
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Location = New System.Drawing.Point(7, 10)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(43, 20)
        Me.LblTitle.TabIndex = 0
        Me.LblTitle.Text = "Title"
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
        Me.GrpSearch.Text = "Buscar"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LblOboId, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtOboId, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LblOrder, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtOrder, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LblClient, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtClient, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LblStore, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtStore, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LblSku, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtSku, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LblDescription, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtDescription, 3, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(18, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(722, 75)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'LblOboId
        '
        Me.LblOboId.AutoSize = True
        Me.LblOboId.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblOboId.Location = New System.Drawing.Point(3, 0)
        Me.LblOboId.Name = "LblOboId"
        Me.LblOboId.Size = New System.Drawing.Size(134, 25)
        Me.LblOboId.TabIndex = 0
        Me.LblOboId.Text = "Pedido"
        Me.LblOboId.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtOboId
        '
        Me.TxtOboId.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtOboId.Location = New System.Drawing.Point(143, 3)
        Me.TxtOboId.Name = "TxtOboId"
        Me.TxtOboId.Size = New System.Drawing.Size(174, 20)
        Me.TxtOboId.TabIndex = 1
        '
        'LblOrder
        '
        Me.LblOrder.AutoSize = True
        Me.LblOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblOrder.Location = New System.Drawing.Point(323, 0)
        Me.LblOrder.Name = "LblOrder"
        Me.LblOrder.Size = New System.Drawing.Size(134, 25)
        Me.LblOrder.TabIndex = 2
        Me.LblOrder.Text = "Orden"
        Me.LblOrder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtOrder
        '
        Me.TxtOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtOrder.Location = New System.Drawing.Point(463, 3)
        Me.TxtOrder.Name = "TxtOrder"
        Me.TxtOrder.Size = New System.Drawing.Size(174, 20)
        Me.TxtOrder.TabIndex = 3
        '
        'LblClient
        '
        Me.LblClient.AutoSize = True
        Me.LblClient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblClient.Location = New System.Drawing.Point(3, 25)
        Me.LblClient.Name = "LblClient"
        Me.LblClient.Size = New System.Drawing.Size(134, 25)
        Me.LblClient.TabIndex = 4
        Me.LblClient.Text = "Cliente"
        Me.LblClient.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtClient
        '
        Me.TxtClient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtClient.Location = New System.Drawing.Point(143, 28)
        Me.TxtClient.Name = "TxtClient"
        Me.TxtClient.Size = New System.Drawing.Size(174, 20)
        Me.TxtClient.TabIndex = 5
        '
        'LblStore
        '
        Me.LblStore.AutoSize = True
        Me.LblStore.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblStore.Location = New System.Drawing.Point(323, 25)
        Me.LblStore.Name = "LblStore"
        Me.LblStore.Size = New System.Drawing.Size(134, 25)
        Me.LblStore.TabIndex = 6
        Me.LblStore.Text = "Bodega"
        Me.LblStore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtStore
        '
        Me.TxtStore.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtStore.Location = New System.Drawing.Point(463, 28)
        Me.TxtStore.Name = "TxtStore"
        Me.TxtStore.Size = New System.Drawing.Size(174, 20)
        Me.TxtStore.TabIndex = 7
        '
        'LblSku
        '
        Me.LblSku.AutoSize = True
        Me.LblSku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblSku.Location = New System.Drawing.Point(3, 50)
        Me.LblSku.Name = "LblSku"
        Me.LblSku.Size = New System.Drawing.Size(134, 25)
        Me.LblSku.TabIndex = 8
        Me.LblSku.Text = "Sku"
        Me.LblSku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSku
        '
        Me.TxtSku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtSku.Location = New System.Drawing.Point(143, 53)
        Me.TxtSku.Name = "TxtSku"
        Me.TxtSku.Size = New System.Drawing.Size(174, 20)
        Me.TxtSku.TabIndex = 9
        '
        'LblDescription
        '
        Me.LblDescription.AutoSize = True
        Me.LblDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblDescription.Location = New System.Drawing.Point(323, 50)
        Me.LblDescription.Name = "LblDescription"
        Me.LblDescription.Size = New System.Drawing.Size(134, 25)
        Me.LblDescription.TabIndex = 10
        Me.LblDescription.Text = "Descripción"
        Me.LblDescription.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDescription
        '
        Me.TxtDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtDescription.Location = New System.Drawing.Point(463, 53)
        Me.TxtDescription.Name = "TxtDescription"
        Me.TxtDescription.Size = New System.Drawing.Size(174, 20)
        Me.TxtDescription.TabIndex = 11
        '
        'BtnSearch
        '
        Me.BtnSearch.Image = My.Resources.BtnSearch_Image
        Me.BtnSearch.Location = New System.Drawing.Point(658, 100)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(82, 30)
        Me.BtnSearch.TabIndex = 12
        Me.BtnSearch.Text = "SEARCH"
        Me.BtnSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnSearch.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 190)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(790, 222)
        Me.ReportViewer1.TabIndex = 1
        '
        'VobBackOrderForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 412)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.PanelHeader)
        Me.Name = "VobBackOrderForm"
        Me.Text = "VobBackOrderForm"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GrpSearch.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.PanelHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents GrpSearch As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LblOboId As System.Windows.Forms.Label
    Friend WithEvents TxtOboId As System.Windows.Forms.TextBox
    Friend WithEvents LblOrder As System.Windows.Forms.Label
    Friend WithEvents TxtOrder As System.Windows.Forms.TextBox
    Friend WithEvents LblClient As System.Windows.Forms.Label
    Friend WithEvents TxtClient As System.Windows.Forms.TextBox
    Friend WithEvents LblStore As System.Windows.Forms.Label
    Friend WithEvents TxtStore As System.Windows.Forms.TextBox
    Friend WithEvents LblSku As System.Windows.Forms.Label
    Friend WithEvents TxtSku As System.Windows.Forms.TextBox
    Friend WithEvents LblDescription As System.Windows.Forms.Label
    Friend WithEvents TxtDescription As System.Windows.Forms.TextBox
    Friend WithEvents BtnSearch As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
