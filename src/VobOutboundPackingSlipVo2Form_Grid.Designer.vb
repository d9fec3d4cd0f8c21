<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VobOutboundPackingSlipVo2Form_Grid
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
        Me.CCLDatagridControl1 = New CCLControls.CCLDatagridControl()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.GrpSearch = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LblDateTo = New System.Windows.Forms.Label()
        Me.LblDateFrom = New System.Windows.Forms.Label()
        Me.DtpDateTo = New System.Windows.Forms.DateTimePicker()
        Me.DtpDateFrom = New System.Windows.Forms.DateTimePicker()
        Me.BtnSearch = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.PanelHeader.SuspendLayout()
        Me.GrpSearch.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CCLDatagridControl1
        '
        Me.CCLDatagridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CCLDatagridControl1.Location = New System.Drawing.Point(0, 149)
        Me.CCLDatagridControl1.Name = "CCLDatagridControl1"
        Me.CCLDatagridControl1.Size = New System.Drawing.Size(737, 330)
        Me.CCLDatagridControl1.TabIndex = 69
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
        Me.PanelHeader.Size = New System.Drawing.Size(737, 149)
        Me.PanelHeader.TabIndex = 70
        '
        'GrpSearch
        '
        Me.GrpSearch.Controls.Add(Me.TableLayoutPanel1)
        Me.GrpSearch.Controls.Add(Me.BtnSearch)
        Me.GrpSearch.Location = New System.Drawing.Point(17, 44)
        Me.GrpSearch.Name = "GrpSearch"
        Me.GrpSearch.Size = New System.Drawing.Size(683, 93)
        Me.GrpSearch.TabIndex = 0
        Me.GrpSearch.TabStop = False
        Me.GrpSearch.Text = "Cliente"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LblDateTo, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LblDateFrom, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DtpDateTo, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DtpDateFrom, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(18, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(646, 30)
        Me.TableLayoutPanel1.TabIndex = 49
        '
        'LblDateTo
        '
        Me.LblDateTo.AutoSize = True
        Me.LblDateTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblDateTo.Location = New System.Drawing.Point(323, 0)
        Me.LblDateTo.Name = "LblDateTo"
        Me.LblDateTo.Size = New System.Drawing.Size(134, 24)
        Me.LblDateTo.TabIndex = 38
        Me.LblDateTo.Text = "DateTo"
        Me.LblDateTo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblDateFrom
        '
        Me.LblDateFrom.AutoSize = True
        Me.LblDateFrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblDateFrom.Location = New System.Drawing.Point(3, 0)
        Me.LblDateFrom.Name = "LblDateFrom"
        Me.LblDateFrom.Size = New System.Drawing.Size(134, 24)
        Me.LblDateFrom.TabIndex = 54
        Me.LblDateFrom.Text = "DateFrom"
        Me.LblDateFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DtpDateTo
        '
        Me.DtpDateTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpDateTo.Location = New System.Drawing.Point(463, 3)
        Me.DtpDateTo.Name = "DtpDateTo"
        Me.DtpDateTo.Size = New System.Drawing.Size(174, 20)
        Me.DtpDateTo.TabIndex = 55
        '
        'DtpDateFrom
        '
        Me.DtpDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpDateFrom.Location = New System.Drawing.Point(143, 3)
        Me.DtpDateFrom.Name = "DtpDateFrom"
        Me.DtpDateFrom.Size = New System.Drawing.Size(174, 20)
        Me.DtpDateFrom.TabIndex = 56
        '
        'BtnSearch
        '
        Me.BtnSearch.Image = My.Resources.Resources.BtnSearch_Image
        Me.BtnSearch.Location = New System.Drawing.Point(582, 57)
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
        Me.Panel2.Size = New System.Drawing.Size(729, 32)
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
        'VobOutboundPackingSlipVo2Form_Grid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(737, 479)
        Me.Controls.Add(Me.CCLDatagridControl1)
        Me.Controls.Add(Me.PanelHeader)
        Me.Name = "VobOutboundPackingSlipVo2Form_Grid"
        Me.Text = "VobOutboundPackingSlipVo2Form_Grid"
        Me.PanelHeader.ResumeLayout(False)
        Me.GrpSearch.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CCLDatagridControl1 As CCLControls.CCLDatagridControl
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents GrpSearch As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents LblDateTo As Label
    Friend WithEvents LblDateFrom As Label
    Friend WithEvents BtnSearch As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblTitle As Label
    Friend WithEvents DtpDateTo As DateTimePicker
    Friend WithEvents DtpDateFrom As DateTimePicker
End Class
