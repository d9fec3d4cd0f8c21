<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QueryVinStockMaxMinForm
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TlsDgvCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.P = New System.Windows.Forms.Panel()
        Me.LblPathMenu = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.GrpSearch = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TxtSku = New System.Windows.Forms.TextBox()
        Me.TxtSku2 = New System.Windows.Forms.TextBox()
        Me.LblSku2 = New System.Windows.Forms.Label()
        Me.LblSku = New System.Windows.Forms.Label()
        Me.LblDescription = New System.Windows.Forms.Label()
        Me.TxtDescription = New System.Windows.Forms.TextBox()
        Me.LblTypeMaterial = New System.Windows.Forms.Label()
        Me.CmbTypeMaterial = New System.Windows.Forms.ComboBox()
        Me.RbtnMax = New System.Windows.Forms.RadioButton()
        Me.RbtnMin = New System.Windows.Forms.RadioButton()
        Me.LblMin = New System.Windows.Forms.Label()
        Me.LblMax = New System.Windows.Forms.Label()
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
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 194)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(790, 226)
        Me.ReportViewer1.TabIndex = 49
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsDgvCount})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 420)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(790, 22)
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
        Me.P.Location = New System.Drawing.Point(0, 442)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(790, 24)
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
        Me.PanelHeader.Size = New System.Drawing.Size(790, 194)
        Me.PanelHeader.TabIndex = 50
        '
        'GrpSearch
        '
        Me.GrpSearch.Controls.Add(Me.TableLayoutPanel1)
        Me.GrpSearch.Controls.Add(Me.BtnSearch)
        Me.GrpSearch.Location = New System.Drawing.Point(17, 44)
        Me.GrpSearch.Name = "GrpSearch"
        Me.GrpSearch.Size = New System.Drawing.Size(753, 140)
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
        Me.TableLayoutPanel1.Controls.Add(Me.TxtSku, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtSku2, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LblSku2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LblSku, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LblDescription, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TxtDescription, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LblTypeMaterial, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbTypeMaterial, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RbtnMax, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RbtnMin, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LblMin, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LblMax, 2, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(18, 20)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(722, 77)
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
        'TxtSku2
        '
        Me.TxtSku2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtSku2.Location = New System.Drawing.Point(463, 3)
        Me.TxtSku2.Name = "TxtSku2"
        Me.TxtSku2.Size = New System.Drawing.Size(174, 20)
        Me.TxtSku2.TabIndex = 2
        '
        'LblSku2
        '
        Me.LblSku2.AutoSize = True
        Me.LblSku2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblSku2.Location = New System.Drawing.Point(323, 0)
        Me.LblSku2.Name = "LblSku2"
        Me.LblSku2.Size = New System.Drawing.Size(134, 24)
        Me.LblSku2.TabIndex = 37
        Me.LblSku2.Text = "SKU2"
        '
        'LblSku
        '
        Me.LblSku.AutoSize = True
        Me.LblSku.Location = New System.Drawing.Point(3, 0)
        Me.LblSku.Name = "LblSku"
        Me.LblSku.Size = New System.Drawing.Size(29, 13)
        Me.LblSku.TabIndex = 0
        Me.LblSku.Text = "SKU"
        '
        'LblDescription
        '
        Me.LblDescription.AutoSize = True
        Me.LblDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblDescription.Location = New System.Drawing.Point(3, 24)
        Me.LblDescription.Name = "LblDescription"
        Me.LblDescription.Size = New System.Drawing.Size(134, 24)
        Me.LblDescription.TabIndex = 39
        Me.LblDescription.Text = "Descripcion"
        '
        'TxtDescription
        '
        Me.TxtDescription.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TxtDescription.Location = New System.Drawing.Point(143, 27)
        Me.TxtDescription.Name = "TxtDescription"
        Me.TxtDescription.Size = New System.Drawing.Size(174, 20)
        Me.TxtDescription.TabIndex = 3
        '
        'LblTypeMaterial
        '
        Me.LblTypeMaterial.AutoSize = True
        Me.LblTypeMaterial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblTypeMaterial.Location = New System.Drawing.Point(323, 24)
        Me.LblTypeMaterial.Name = "LblTypeMaterial"
        Me.LblTypeMaterial.Size = New System.Drawing.Size(134, 24)
        Me.LblTypeMaterial.TabIndex = 40
        Me.LblTypeMaterial.Text = "Tipo Material"
        '
        'CmbTypeMaterial
        '
        Me.CmbTypeMaterial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmbTypeMaterial.FormattingEnabled = True
        Me.CmbTypeMaterial.Location = New System.Drawing.Point(463, 27)
        Me.CmbTypeMaterial.Name = "CmbTypeMaterial"
        Me.CmbTypeMaterial.Size = New System.Drawing.Size(174, 21)
        Me.CmbTypeMaterial.TabIndex = 41
        '
        'RbtnMax
        '
        Me.RbtnMax.AutoSize = True
        Me.RbtnMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RbtnMax.Location = New System.Drawing.Point(463, 51)
        Me.RbtnMax.Name = "RbtnMax"
        Me.RbtnMax.Size = New System.Drawing.Size(174, 18)
        Me.RbtnMax.TabIndex = 42
        Me.RbtnMax.UseVisualStyleBackColor = True
        '
        'RbtnMin
        '
        Me.RbtnMin.AutoSize = True
        Me.RbtnMin.Checked = True
        Me.RbtnMin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RbtnMin.Location = New System.Drawing.Point(143, 51)
        Me.RbtnMin.Name = "RbtnMin"
        Me.RbtnMin.Size = New System.Drawing.Size(174, 18)
        Me.RbtnMin.TabIndex = 43
        Me.RbtnMin.TabStop = True
        Me.RbtnMin.UseVisualStyleBackColor = True
        '
        'LblMin
        '
        Me.LblMin.AutoSize = True
        Me.LblMin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblMin.Location = New System.Drawing.Point(3, 48)
        Me.LblMin.Name = "LblMin"
        Me.LblMin.Size = New System.Drawing.Size(134, 24)
        Me.LblMin.TabIndex = 44
        Me.LblMin.Text = "Min"
        '
        'LblMax
        '
        Me.LblMax.AutoSize = True
        Me.LblMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblMax.Location = New System.Drawing.Point(323, 48)
        Me.LblMax.Name = "LblMax"
        Me.LblMax.Size = New System.Drawing.Size(134, 24)
        Me.LblMax.TabIndex = 45
        Me.LblMax.Text = "Max"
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
        'QueryVinStockMaxMinForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 466)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.P)
        Me.Controls.Add(Me.PanelHeader)
        Me.Name = "QueryVinStockMaxMinForm"
        Me.Text = "VinStockMaxMinForm"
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
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TlsDgvCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents P As System.Windows.Forms.Panel
    Friend WithEvents LblPathMenu As System.Windows.Forms.Label
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents GrpSearch As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TxtSku As System.Windows.Forms.TextBox
    Friend WithEvents TxtSku2 As System.Windows.Forms.TextBox
    Friend WithEvents LblSku2 As System.Windows.Forms.Label
    Friend WithEvents LblSku As System.Windows.Forms.Label
    Friend WithEvents LblDescription As System.Windows.Forms.Label
    Friend WithEvents TxtDescription As System.Windows.Forms.TextBox
    Friend WithEvents BtnSearch As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents LblTypeMaterial As System.Windows.Forms.Label
    Friend WithEvents CmbTypeMaterial As System.Windows.Forms.ComboBox
    Friend WithEvents RbtnMax As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnMin As System.Windows.Forms.RadioButton
    Friend WithEvents LblMin As System.Windows.Forms.Label
    Friend WithEvents LblMax As System.Windows.Forms.Label
End Class
