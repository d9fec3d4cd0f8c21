<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QueryVinInvtExpiringItemsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QueryVinInvtExpiringItemsForm))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TlsDgvCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.P = New System.Windows.Forms.Panel()
        Me.LblPathMenu = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.GrpSearch = New System.Windows.Forms.GroupBox()
        Me.BtnSearch = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblLimit = New System.Windows.Forms.Label()
        Me.LblSku2 = New System.Windows.Forms.Label()
        Me.LblDayLeft = New System.Windows.Forms.Label()
        Me.LblSku = New System.Windows.Forms.Label()
        Me.TxtDayLeft = New System.Windows.Forms.TextBox()
        Me.TxtLimit = New System.Windows.Forms.TextBox()
        Me.TxtDescription = New System.Windows.Forms.TextBox()
        Me.TxtSku2 = New System.Windows.Forms.TextBox()
        Me.TxtSku = New System.Windows.Forms.TextBox()
        Me.TxtLpn = New System.Windows.Forms.TextBox()
        Me.LblLPN = New System.Windows.Forms.Label()
        Me.LblDescription = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStrip1.SuspendLayout()
        Me.P.SuspendLayout()
        Me.PanelHeader.SuspendLayout()
        Me.GrpSearch.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsDgvCount})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 342)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(770, 22)
        Me.StatusStrip1.TabIndex = 35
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
        Me.P.Location = New System.Drawing.Point(0, 364)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(770, 24)
        Me.P.TabIndex = 36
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
        Me.PanelHeader.Size = New System.Drawing.Size(770, 189)
        Me.PanelHeader.TabIndex = 33
        '
        'GrpSearch
        '
        Me.GrpSearch.Controls.Add(Me.BtnSearch)
        Me.GrpSearch.Controls.Add(Me.Label7)
        Me.GrpSearch.Controls.Add(Me.Label6)
        Me.GrpSearch.Controls.Add(Me.LblLimit)
        Me.GrpSearch.Controls.Add(Me.LblSku2)
        Me.GrpSearch.Controls.Add(Me.LblDayLeft)
        Me.GrpSearch.Controls.Add(Me.LblSku)
        Me.GrpSearch.Controls.Add(Me.TxtDayLeft)
        Me.GrpSearch.Controls.Add(Me.TxtLimit)
        Me.GrpSearch.Controls.Add(Me.TxtDescription)
        Me.GrpSearch.Controls.Add(Me.TxtSku2)
        Me.GrpSearch.Controls.Add(Me.TxtSku)
        Me.GrpSearch.Controls.Add(Me.TxtLpn)
        Me.GrpSearch.Controls.Add(Me.LblLPN)
        Me.GrpSearch.Controls.Add(Me.LblDescription)
        Me.GrpSearch.Location = New System.Drawing.Point(24, 44)
        Me.GrpSearch.Name = "GrpSearch"
        Me.GrpSearch.Size = New System.Drawing.Size(723, 136)
        Me.GrpSearch.TabIndex = 0
        Me.GrpSearch.TabStop = False
        Me.GrpSearch.Text = "Cliente"
        '
        'BtnSearch
        '
        Me.BtnSearch.Image = My.Resources.BtnSearch_Image
        Me.BtnSearch.Location = New System.Drawing.Point(635, 101)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(82, 30)
        Me.BtnSearch.TabIndex = 6
        Me.BtnSearch.Text = "SEARCH"
        Me.BtnSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnSearch.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(159, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "dias"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(427, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "dias"
        '
        'LblLimit
        '
        Me.LblLimit.AutoSize = True
        Me.LblLimit.Location = New System.Drawing.Point(231, 104)
        Me.LblLimit.Name = "LblLimit"
        Me.LblLimit.Size = New System.Drawing.Size(84, 13)
        Me.LblLimit.TabIndex = 40
        Me.LblLimit.Text = "Limite despacho"
        '
        'LblSku2
        '
        Me.LblSku2.AutoSize = True
        Me.LblSku2.Location = New System.Drawing.Point(509, 22)
        Me.LblSku2.Name = "LblSku2"
        Me.LblSku2.Size = New System.Drawing.Size(35, 13)
        Me.LblSku2.TabIndex = 39
        Me.LblSku2.Text = "SKU2"
        '
        'LblDayLeft
        '
        Me.LblDayLeft.AutoSize = True
        Me.LblDayLeft.Location = New System.Drawing.Point(31, 104)
        Me.LblDayLeft.Name = "LblDayLeft"
        Me.LblDayLeft.Size = New System.Drawing.Size(48, 13)
        Me.LblDayLeft.TabIndex = 38
        Me.LblDayLeft.Text = "Vigencia"
        '
        'LblSku
        '
        Me.LblSku.AutoSize = True
        Me.LblSku.Location = New System.Drawing.Point(286, 22)
        Me.LblSku.Name = "LblSku"
        Me.LblSku.Size = New System.Drawing.Size(29, 13)
        Me.LblSku.TabIndex = 37
        Me.LblSku.Text = "SKU"
        '
        'TxtDayLeft
        '
        Me.TxtDayLeft.Location = New System.Drawing.Point(91, 101)
        Me.TxtDayLeft.Name = "TxtDayLeft"
        Me.TxtDayLeft.Size = New System.Drawing.Size(62, 20)
        Me.TxtDayLeft.TabIndex = 4
        '
        'TxtLimit
        '
        Me.TxtLimit.Location = New System.Drawing.Point(321, 101)
        Me.TxtLimit.Name = "TxtLimit"
        Me.TxtLimit.Size = New System.Drawing.Size(100, 20)
        Me.TxtLimit.TabIndex = 5
        '
        'TxtDescription
        '
        Me.TxtDescription.Location = New System.Drawing.Point(91, 60)
        Me.TxtDescription.Name = "TxtDescription"
        Me.TxtDescription.Size = New System.Drawing.Size(559, 20)
        Me.TxtDescription.TabIndex = 3
        '
        'TxtSku2
        '
        Me.TxtSku2.Location = New System.Drawing.Point(550, 19)
        Me.TxtSku2.Name = "TxtSku2"
        Me.TxtSku2.Size = New System.Drawing.Size(100, 20)
        Me.TxtSku2.TabIndex = 2
        '
        'TxtSku
        '
        Me.TxtSku.Location = New System.Drawing.Point(321, 19)
        Me.TxtSku.Name = "TxtSku"
        Me.TxtSku.Size = New System.Drawing.Size(100, 20)
        Me.TxtSku.TabIndex = 1
        '
        'TxtLpn
        '
        Me.TxtLpn.Location = New System.Drawing.Point(91, 20)
        Me.TxtLpn.Name = "TxtLpn"
        Me.TxtLpn.Size = New System.Drawing.Size(100, 20)
        Me.TxtLpn.TabIndex = 0
        '
        'LblLPN
        '
        Me.LblLPN.AutoSize = True
        Me.LblLPN.Location = New System.Drawing.Point(51, 23)
        Me.LblLPN.Name = "LblLPN"
        Me.LblLPN.Size = New System.Drawing.Size(28, 13)
        Me.LblLPN.TabIndex = 30
        Me.LblLPN.Text = "LPN"
        '
        'LblDescription
        '
        Me.LblDescription.AutoSize = True
        Me.LblDescription.Location = New System.Drawing.Point(16, 63)
        Me.LblDescription.Name = "LblDescription"
        Me.LblDescription.Size = New System.Drawing.Size(63, 13)
        Me.LblDescription.TabIndex = 15
        Me.LblDescription.Text = "Descripción"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LblTitle)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(4, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(762, 32)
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
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 189)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(770, 153)
        Me.ReportViewer1.TabIndex = 0
        '
        'QueryVinInvtExpiringItemsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 388)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.P)
        Me.Controls.Add(Me.PanelHeader)
        Me.Name = "QueryVinInvtExpiringItemsForm"
        Me.Text = "QueryVinInvtExpiringItemsForm"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.P.ResumeLayout(False)
        Me.P.PerformLayout()
        Me.PanelHeader.ResumeLayout(False)
        Me.GrpSearch.ResumeLayout(False)
        Me.GrpSearch.PerformLayout()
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
    Friend WithEvents LblLPN As System.Windows.Forms.Label
    Friend WithEvents LblDescription As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents TxtDayLeft As System.Windows.Forms.TextBox
    Friend WithEvents TxtLimit As System.Windows.Forms.TextBox
    Friend WithEvents TxtDescription As System.Windows.Forms.TextBox
    Friend WithEvents TxtSku2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSku As System.Windows.Forms.TextBox
    Friend WithEvents TxtLpn As System.Windows.Forms.TextBox
    Friend WithEvents LblSku2 As System.Windows.Forms.Label
    Friend WithEvents LblDayLeft As System.Windows.Forms.Label
    Friend WithEvents LblSku As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblLimit As System.Windows.Forms.Label
    Friend WithEvents BtnSearch As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
