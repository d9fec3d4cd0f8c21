<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QueryRecallForm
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
        Me.TxtInvoice = New System.Windows.Forms.TextBox()
        Me.LblInvoice = New System.Windows.Forms.Label()
        Me.TxtPurchseOrder = New System.Windows.Forms.TextBox()
        Me.LblPurchaseOrder = New System.Windows.Forms.Label()
        Me.TxtDocument2 = New System.Windows.Forms.TextBox()
        Me.LblDocument2 = New System.Windows.Forms.Label()
        Me.TxtDocument = New System.Windows.Forms.TextBox()
        Me.LblDocument = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DtpFinal = New System.Windows.Forms.DateTimePicker()
        Me.LblFinal = New System.Windows.Forms.Label()
        Me.DtpInicio = New System.Windows.Forms.DateTimePicker()
        Me.CkbInicio = New System.Windows.Forms.CheckBox()
        Me.LblInicio = New System.Windows.Forms.Label()
        Me.TxtLote = New System.Windows.Forms.TextBox()
        Me.LblLote = New System.Windows.Forms.Label()
        Me.BtnSearch = New System.Windows.Forms.Button()
        Me.LblSku2 = New System.Windows.Forms.Label()
        Me.LblSku = New System.Windows.Forms.Label()
        Me.TxtSku2 = New System.Windows.Forms.TextBox()
        Me.TxtSku = New System.Windows.Forms.TextBox()
        Me.TxtLpn = New System.Windows.Forms.TextBox()
        Me.LblLPN = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.btnExportar = New System.Windows.Forms.Button()
        Me.StatusStrip1.SuspendLayout()
        Me.P.SuspendLayout()
        Me.PanelHeader.SuspendLayout()
        Me.GrpSearch.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 199)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(756, 119)
        Me.ReportViewer1.TabIndex = 37
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsDgvCount})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 318)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(756, 22)
        Me.StatusStrip1.TabIndex = 39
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
        Me.P.Location = New System.Drawing.Point(0, 340)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(756, 24)
        Me.P.TabIndex = 40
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
        Me.PanelHeader.Size = New System.Drawing.Size(756, 199)
        Me.PanelHeader.TabIndex = 38
        '
        'GrpSearch
        '
        Me.GrpSearch.Controls.Add(Me.btnExportar)
        Me.GrpSearch.Controls.Add(Me.TxtInvoice)
        Me.GrpSearch.Controls.Add(Me.LblInvoice)
        Me.GrpSearch.Controls.Add(Me.TxtPurchseOrder)
        Me.GrpSearch.Controls.Add(Me.LblPurchaseOrder)
        Me.GrpSearch.Controls.Add(Me.TxtDocument2)
        Me.GrpSearch.Controls.Add(Me.LblDocument2)
        Me.GrpSearch.Controls.Add(Me.TxtDocument)
        Me.GrpSearch.Controls.Add(Me.LblDocument)
        Me.GrpSearch.Controls.Add(Me.GroupBox1)
        Me.GrpSearch.Controls.Add(Me.TxtLote)
        Me.GrpSearch.Controls.Add(Me.LblLote)
        Me.GrpSearch.Controls.Add(Me.BtnSearch)
        Me.GrpSearch.Controls.Add(Me.LblSku2)
        Me.GrpSearch.Controls.Add(Me.LblSku)
        Me.GrpSearch.Controls.Add(Me.TxtSku2)
        Me.GrpSearch.Controls.Add(Me.TxtSku)
        Me.GrpSearch.Controls.Add(Me.TxtLpn)
        Me.GrpSearch.Controls.Add(Me.LblLPN)
        Me.GrpSearch.Location = New System.Drawing.Point(7, 44)
        Me.GrpSearch.Name = "GrpSearch"
        Me.GrpSearch.Size = New System.Drawing.Size(733, 149)
        Me.GrpSearch.TabIndex = 0
        Me.GrpSearch.TabStop = False
        Me.GrpSearch.Text = "Cliente"
        '
        'TxtInvoice
        '
        Me.TxtInvoice.Location = New System.Drawing.Point(290, 100)
        Me.TxtInvoice.Name = "TxtInvoice"
        Me.TxtInvoice.Size = New System.Drawing.Size(158, 20)
        Me.TxtInvoice.TabIndex = 55
        '
        'LblInvoice
        '
        Me.LblInvoice.AutoSize = True
        Me.LblInvoice.Location = New System.Drawing.Point(238, 103)
        Me.LblInvoice.Name = "LblInvoice"
        Me.LblInvoice.Size = New System.Drawing.Size(43, 13)
        Me.LblInvoice.TabIndex = 56
        Me.LblInvoice.Text = "Factura"
        '
        'TxtPurchseOrder
        '
        Me.TxtPurchseOrder.Location = New System.Drawing.Point(71, 100)
        Me.TxtPurchseOrder.Name = "TxtPurchseOrder"
        Me.TxtPurchseOrder.Size = New System.Drawing.Size(134, 20)
        Me.TxtPurchseOrder.TabIndex = 53
        '
        'LblPurchaseOrder
        '
        Me.LblPurchaseOrder.Location = New System.Drawing.Point(9, 99)
        Me.LblPurchaseOrder.Name = "LblPurchaseOrder"
        Me.LblPurchaseOrder.Size = New System.Drawing.Size(59, 29)
        Me.LblPurchaseOrder.TabIndex = 54
        Me.LblPurchaseOrder.Text = "Ordenes de compra"
        '
        'TxtDocument2
        '
        Me.TxtDocument2.Location = New System.Drawing.Point(290, 73)
        Me.TxtDocument2.Name = "TxtDocument2"
        Me.TxtDocument2.Size = New System.Drawing.Size(158, 20)
        Me.TxtDocument2.TabIndex = 51
        '
        'LblDocument2
        '
        Me.LblDocument2.AutoSize = True
        Me.LblDocument2.Location = New System.Drawing.Point(213, 78)
        Me.LblDocument2.Name = "LblDocument2"
        Me.LblDocument2.Size = New System.Drawing.Size(68, 13)
        Me.LblDocument2.TabIndex = 52
        Me.LblDocument2.Text = "Documento2"
        '
        'TxtDocument
        '
        Me.TxtDocument.Location = New System.Drawing.Point(71, 73)
        Me.TxtDocument.Name = "TxtDocument"
        Me.TxtDocument.Size = New System.Drawing.Size(134, 20)
        Me.TxtDocument.TabIndex = 49
        '
        'LblDocument
        '
        Me.LblDocument.AutoSize = True
        Me.LblDocument.Location = New System.Drawing.Point(5, 76)
        Me.LblDocument.Name = "LblDocument"
        Me.LblDocument.Size = New System.Drawing.Size(62, 13)
        Me.LblDocument.TabIndex = 50
        Me.LblDocument.Text = "Documento"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DtpFinal)
        Me.GroupBox1.Controls.Add(Me.LblFinal)
        Me.GroupBox1.Controls.Add(Me.DtpInicio)
        Me.GroupBox1.Controls.Add(Me.CkbInicio)
        Me.GroupBox1.Controls.Add(Me.LblInicio)
        Me.GroupBox1.Location = New System.Drawing.Point(461, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 94)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtrar fecha"
        '
        'DtpFinal
        '
        Me.DtpFinal.CustomFormat = "dd/MM/yy"
        Me.DtpFinal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpFinal.Location = New System.Drawing.Point(86, 66)
        Me.DtpFinal.Name = "DtpFinal"
        Me.DtpFinal.Size = New System.Drawing.Size(159, 20)
        Me.DtpFinal.TabIndex = 49
        '
        'LblFinal
        '
        Me.LblFinal.AutoSize = True
        Me.LblFinal.Location = New System.Drawing.Point(21, 69)
        Me.LblFinal.Name = "LblFinal"
        Me.LblFinal.Size = New System.Drawing.Size(59, 13)
        Me.LblFinal.TabIndex = 48
        Me.LblFinal.Text = "Fecha final"
        '
        'DtpInicio
        '
        Me.DtpInicio.CustomFormat = "dd/MM/yy"
        Me.DtpInicio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpInicio.Location = New System.Drawing.Point(87, 40)
        Me.DtpInicio.Name = "DtpInicio"
        Me.DtpInicio.Size = New System.Drawing.Size(159, 20)
        Me.DtpInicio.TabIndex = 45
        Me.DtpInicio.Value = New Date(2015, 3, 10, 12, 16, 3, 0)
        '
        'CkbInicio
        '
        Me.CkbInicio.AutoSize = True
        Me.CkbInicio.Location = New System.Drawing.Point(10, 16)
        Me.CkbInicio.Name = "CkbInicio"
        Me.CkbInicio.Size = New System.Drawing.Size(15, 14)
        Me.CkbInicio.TabIndex = 47
        Me.CkbInicio.UseVisualStyleBackColor = True
        '
        'LblInicio
        '
        Me.LblInicio.AutoSize = True
        Me.LblInicio.Location = New System.Drawing.Point(16, 41)
        Me.LblInicio.Name = "LblInicio"
        Me.LblInicio.Size = New System.Drawing.Size(65, 13)
        Me.LblInicio.TabIndex = 38
        Me.LblInicio.Text = "Fecha Inicio"
        '
        'TxtLote
        '
        Me.TxtLote.Location = New System.Drawing.Point(290, 46)
        Me.TxtLote.Name = "TxtLote"
        Me.TxtLote.Size = New System.Drawing.Size(158, 20)
        Me.TxtLote.TabIndex = 43
        '
        'LblLote
        '
        Me.LblLote.AutoSize = True
        Me.LblLote.Location = New System.Drawing.Point(254, 49)
        Me.LblLote.Name = "LblLote"
        Me.LblLote.Size = New System.Drawing.Size(28, 13)
        Me.LblLote.TabIndex = 44
        Me.LblLote.Text = "Lote"
        '
        'BtnSearch
        '
        Me.BtnSearch.Image = My.Resources.BtnSearch_Image
        Me.BtnSearch.Location = New System.Drawing.Point(640, 109)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(82, 30)
        Me.BtnSearch.TabIndex = 6
        Me.BtnSearch.Text = "SEARCH"
        Me.BtnSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnSearch.UseVisualStyleBackColor = True
        '
        'LblSku2
        '
        Me.LblSku2.AutoSize = True
        Me.LblSku2.Location = New System.Drawing.Point(247, 20)
        Me.LblSku2.Name = "LblSku2"
        Me.LblSku2.Size = New System.Drawing.Size(35, 13)
        Me.LblSku2.TabIndex = 39
        Me.LblSku2.Text = "SKU2"
        '
        'LblSku
        '
        Me.LblSku.AutoSize = True
        Me.LblSku.Location = New System.Drawing.Point(36, 20)
        Me.LblSku.Name = "LblSku"
        Me.LblSku.Size = New System.Drawing.Size(29, 13)
        Me.LblSku.TabIndex = 37
        Me.LblSku.Text = "SKU"
        '
        'TxtSku2
        '
        Me.TxtSku2.Location = New System.Drawing.Point(290, 17)
        Me.TxtSku2.Name = "TxtSku2"
        Me.TxtSku2.Size = New System.Drawing.Size(159, 20)
        Me.TxtSku2.TabIndex = 2
        '
        'TxtSku
        '
        Me.TxtSku.Location = New System.Drawing.Point(71, 17)
        Me.TxtSku.Name = "TxtSku"
        Me.TxtSku.Size = New System.Drawing.Size(134, 20)
        Me.TxtSku.TabIndex = 1
        '
        'TxtLpn
        '
        Me.TxtLpn.Location = New System.Drawing.Point(71, 46)
        Me.TxtLpn.Name = "TxtLpn"
        Me.TxtLpn.Size = New System.Drawing.Size(134, 20)
        Me.TxtLpn.TabIndex = 0
        '
        'LblLPN
        '
        Me.LblLPN.AutoSize = True
        Me.LblLPN.Location = New System.Drawing.Point(36, 49)
        Me.LblLPN.Name = "LblLPN"
        Me.LblLPN.Size = New System.Drawing.Size(28, 13)
        Me.LblLPN.TabIndex = 30
        Me.LblLPN.Text = "LPN"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LblTitle)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(4, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(748, 32)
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
        'btnExportar
        '
        Me.btnExportar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExportar.Location = New System.Drawing.Point(539, 109)
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(95, 30)
        Me.btnExportar.TabIndex = 57
        Me.btnExportar.Text = "EXPORTAR"
        Me.btnExportar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExportar.UseVisualStyleBackColor = True
        '
        'QueryRecallForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(756, 364)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.P)
        Me.Controls.Add(Me.PanelHeader)
        Me.Name = "QueryRecallForm"
        Me.Text = "QueryRecallForm"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.P.ResumeLayout(False)
        Me.P.PerformLayout()
        Me.PanelHeader.ResumeLayout(False)
        Me.GrpSearch.ResumeLayout(False)
        Me.GrpSearch.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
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
    Friend WithEvents BtnSearch As System.Windows.Forms.Button
    Friend WithEvents LblSku2 As System.Windows.Forms.Label
    Friend WithEvents LblInicio As System.Windows.Forms.Label
    Friend WithEvents LblSku As System.Windows.Forms.Label
    Friend WithEvents TxtSku2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSku As System.Windows.Forms.TextBox
    Friend WithEvents TxtLpn As System.Windows.Forms.TextBox
    Friend WithEvents LblLPN As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents TxtLote As System.Windows.Forms.TextBox
    Friend WithEvents LblLote As System.Windows.Forms.Label
    Friend WithEvents DtpInicio As DateTimePicker
    Friend WithEvents CkbInicio As CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DtpFinal As DateTimePicker
    Friend WithEvents LblFinal As Label
    Friend WithEvents TxtInvoice As TextBox
    Friend WithEvents LblInvoice As Label
    Friend WithEvents TxtPurchseOrder As TextBox
    Friend WithEvents LblPurchaseOrder As Label
    Friend WithEvents TxtDocument2 As TextBox
    Friend WithEvents LblDocument2 As Label
    Friend WithEvents TxtDocument As TextBox
    Friend WithEvents LblDocument As Label
    Friend WithEvents btnExportar As System.Windows.Forms.Button
End Class
