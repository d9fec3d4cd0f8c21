<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm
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
        Me.LblCity = New System.Windows.Forms.Label()
        Me.CmbCity = New System.Windows.Forms.ComboBox()
        Me.LblPlant = New System.Windows.Forms.Label()
        Me.CmbPlant = New System.Windows.Forms.ComboBox()
        Me.LblDepot = New System.Windows.Forms.Label()
        Me.CmbDepot = New System.Windows.Forms.ComboBox()
        Me.LblOwner = New System.Windows.Forms.Label()
        Me.CmbOwner = New System.Windows.Forms.ComboBox()
        Me.LblUserName = New System.Windows.Forms.Label()
        Me.TxtUserName = New System.Windows.Forms.TextBox()
        Me.LblPassword = New System.Windows.Forms.Label()
        Me.TxtPassword = New System.Windows.Forms.TextBox()
        Me.BtnLogin = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblCity
        '
        Me.LblCity.AutoSize = True
        Me.LblCity.Location = New System.Drawing.Point(12, 18)
        Me.LblCity.Name = "LblCity"
        Me.LblCity.TabIndex = 0
        Me.LblCity.Text = "Ciudad"
        '
        'CmbCity
        '
        Me.CmbCity.DisplayMember = "CIT_NAME"
        Me.CmbCity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCity.Location = New System.Drawing.Point(110, 15)
        Me.CmbCity.Name = "CmbCity"
        Me.CmbCity.Size = New System.Drawing.Size(200, 21)
        Me.CmbCity.TabIndex = 1
        '
        'LblPlant
        '
        Me.LblPlant.AutoSize = True
        Me.LblPlant.Location = New System.Drawing.Point(12, 48)
        Me.LblPlant.Name = "LblPlant"
        Me.LblPlant.TabIndex = 2
        Me.LblPlant.Text = "Planta"
        '
        'CmbPlant
        '
        Me.CmbPlant.DisplayMember = "PLT_NAME"
        Me.CmbPlant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPlant.Location = New System.Drawing.Point(110, 45)
        Me.CmbPlant.Name = "CmbPlant"
        Me.CmbPlant.Size = New System.Drawing.Size(200, 21)
        Me.CmbPlant.TabIndex = 3
        '
        'LblDepot
        '
        Me.LblDepot.AutoSize = True
        Me.LblDepot.Location = New System.Drawing.Point(12, 78)
        Me.LblDepot.Name = "LblDepot"
        Me.LblDepot.TabIndex = 4
        Me.LblDepot.Text = "Bodega"
        '
        'CmbDepot
        '
        Me.CmbDepot.DisplayMember = "DPT_NAME"
        Me.CmbDepot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDepot.Location = New System.Drawing.Point(110, 75)
        Me.CmbDepot.Name = "CmbDepot"
        Me.CmbDepot.Size = New System.Drawing.Size(200, 21)
        Me.CmbDepot.TabIndex = 5
        '
        'LblOwner
        '
        Me.LblOwner.AutoSize = True
        Me.LblOwner.Location = New System.Drawing.Point(12, 108)
        Me.LblOwner.Name = "LblOwner"
        Me.LblOwner.TabIndex = 6
        Me.LblOwner.Text = "Propietario"
        '
        'CmbOwner
        '
        Me.CmbOwner.DisplayMember = "OWN_NAME"
        Me.CmbOwner.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbOwner.Location = New System.Drawing.Point(110, 105)
        Me.CmbOwner.Name = "CmbOwner"
        Me.CmbOwner.Size = New System.Drawing.Size(200, 21)
        Me.CmbOwner.TabIndex = 7
        '
        'LblUserName
        '
        Me.LblUserName.AutoSize = True
        Me.LblUserName.Location = New System.Drawing.Point(12, 138)
        Me.LblUserName.Name = "LblUserName"
        Me.LblUserName.TabIndex = 8
        Me.LblUserName.Text = "Usuario"
        '
        'TxtUserName
        '
        Me.TxtUserName.Location = New System.Drawing.Point(110, 135)
        Me.TxtUserName.Name = "TxtUserName"
        Me.TxtUserName.Size = New System.Drawing.Size(200, 21)
        Me.TxtUserName.TabIndex = 9
        '
        'LblPassword
        '
        Me.LblPassword.AutoSize = True
        Me.LblPassword.Location = New System.Drawing.Point(12, 168)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.TabIndex = 10
        Me.LblPassword.Text = "Contraseña"
        '
        'TxtPassword
        '
        Me.TxtPassword.UseSystemPasswordChar = True
        Me.TxtPassword.Location = New System.Drawing.Point(110, 165)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.Size = New System.Drawing.Size(200, 21)
        Me.TxtPassword.TabIndex = 11
        '
        'BtnLogin
        '
        Me.BtnLogin.Location = New System.Drawing.Point(154, 200)
        Me.BtnLogin.Name = "BtnLogin"
        Me.BtnLogin.Size = New System.Drawing.Size(75, 23)
        Me.BtnLogin.TabIndex = 12
        Me.BtnLogin.Text = "Ingresar"
        Me.BtnLogin.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(235, 200)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(75, 23)
        Me.BtnExit.TabIndex = 13
        Me.BtnExit.Text = "Salir"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'LoginForm
        '
        Me.AcceptButton = Me.BtnLogin
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 250)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnLogin)
        Me.Controls.Add(Me.TxtPassword)
        Me.Controls.Add(Me.LblPassword)
        Me.Controls.Add(Me.TxtUserName)
        Me.Controls.Add(Me.LblUserName)
        Me.Controls.Add(Me.CmbOwner)
        Me.Controls.Add(Me.LblOwner)
        Me.Controls.Add(Me.CmbDepot)
        Me.Controls.Add(Me.LblDepot)
        Me.Controls.Add(Me.CmbPlant)
        Me.Controls.Add(Me.LblPlant)
        Me.Controls.Add(Me.CmbCity)
        Me.Controls.Add(Me.LblCity)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "LoginForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inicio de sesión"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblCity As System.Windows.Forms.Label
    Friend WithEvents CmbCity As System.Windows.Forms.ComboBox
    Friend WithEvents LblPlant As System.Windows.Forms.Label
    Friend WithEvents CmbPlant As System.Windows.Forms.ComboBox
    Friend WithEvents LblDepot As System.Windows.Forms.Label
    Friend WithEvents CmbDepot As System.Windows.Forms.ComboBox
    Friend WithEvents LblOwner As System.Windows.Forms.Label
    Friend WithEvents CmbOwner As System.Windows.Forms.ComboBox
    Friend WithEvents LblUserName As System.Windows.Forms.Label
    Friend WithEvents TxtUserName As System.Windows.Forms.TextBox
    Friend WithEvents LblPassword As System.Windows.Forms.Label
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Friend WithEvents BtnLogin As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
End Class
