''' <summary>
''' Signs the shared context (My.Settings.securityContext) in for the chosen city, plant, depot and
''' owner. Each list is filled from QueryHashTables by the id of the choice in the list before it.
''' </summary>
Public Class LoginForm
    Private ServiceMain As IServiceMain = New ServiceMain
    Private Lists As Hashtable

    Private Sub LoginForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = My.Resources.MainLang.LoginFrmTitleLbl
        LblCity.Text = My.Resources.MainLang.LoginFrmCityLbl
        LblPlant.Text = My.Resources.MainLang.LoginFrmPlantLbl
        LblDepot.Text = My.Resources.MainLang.LoginFrmDepotLbl
        LblOwner.Text = My.Resources.MainLang.LoginFrmOwnerLbl
        LblUserName.Text = My.Resources.MainLang.LoginFrmUsernameLbl
        LblPassword.Text = My.Resources.MainLang.LoginFrmPasswordLbl
        BtnLogin.Text = My.Resources.MainLang.LoginFrmLoginBtn
        BtnExit.Text = My.Resources.MainLang.LoginFrmExitBtn

        ' Load runs again on each ShowDialog after a logout, so the city list is refilled, not added to.
        Lists = ServiceMain.QueryHashTables()
        CmbCity.Items.Clear()
        CmbCity.Items.AddRange(CType(Lists("lc"), List(Of LORVAFEN_CITIES)).ToArray())
    End Sub

    ''' <summary>
    ''' Clears the dialog for the next login after a logout; the lists after the city empty with it.
    ''' </summary>
    Public Sub ReInitialize()
        CmbCity.SelectedIndex = -1
        TxtUserName.Clear()
        TxtPassword.Clear()
    End Sub

    ''' <summary>
    ''' Fills cmb with the list that the hashtable key holds under id; none when nothing is chosen.
    ''' </summary>
    Private Sub FillList(cmb As ComboBox, key As String, id As Object)
        cmb.Items.Clear()
        If id IsNot Nothing AndAlso Lists(key).ContainsKey(id) Then
            For Each item In Lists(key)(id)
                cmb.Items.Add(item)
            Next
        End If
    End Sub

    ' Items.Clear raises no SelectedIndexChanged, so each handler also empties the lists further on.
    Private Sub CmbCity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbCity.SelectedIndexChanged
        FillList(CmbPlant, "hi", CmbCity.SelectedItem?.CIT_ID)
        CmbPlant_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub CmbPlant_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbPlant.SelectedIndexChanged
        FillList(CmbDepot, "ha", CmbPlant.SelectedItem?.PLT_ID)
        CmbDepot_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub CmbDepot_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbDepot.SelectedIndexChanged
        FillList(CmbOwner, "hp", CmbDepot.SelectedItem?.DPT_ID)
    End Sub

    Private Sub BtnLogin_Click(sender As Object, e As EventArgs) Handles BtnLogin.Click
        Dim alert As String = Nothing
        If CmbCity.SelectedItem Is Nothing Then
            alert = My.Resources.MainLang.LoginFrmCityAlert
        ElseIf CmbPlant.SelectedItem Is Nothing Then
            alert = My.Resources.MainLang.LoginFrmPlantAlert
        ElseIf CmbDepot.SelectedItem Is Nothing Then
            alert = My.Resources.MainLang.LoginFrmDepotAlert
        ElseIf CmbOwner.SelectedItem Is Nothing Then
            alert = My.Resources.MainLang.LoginFrmOwnerAlert
        ElseIf TxtUserName.Text = "" Then
            alert = My.Resources.MainLang.LoginFrmUsernameAlert
        ElseIf TxtPassword.Text = "" Then
            alert = My.Resources.MainLang.LoginFrmPasswordAlert
        ElseIf Not My.Settings.securityContext.Login(TxtUserName.Text, TxtPassword.Text) Then
            alert = My.Resources.MainLang.AppUnauthorizedActionAlert
        End If
        If alert IsNot Nothing Then
            MessageBox.Show(alert, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        Dim ctx As SWSecure.SecurityContext = My.Settings.securityContext
        ctx.Depot = ServiceMain.CopyObject(CmbDepot.SelectedItem, New SWSecure.LORVAFEN_DEPOTS)
        ctx.Owner = ServiceMain.CopyObject(CmbOwner.SelectedItem, New SWSecure.LORVAFEN_OWNERS)
        Me.DialogResult = DialogResult.OK
        Application.OpenForms.OfType(Of MainForm)().First().InitializeSecurityContext()
    End Sub

    ''' <summary>
    ''' End, not Application.Exit: under Mono, Application.Exit called from this modal dialog doesn't
    ''' end the program.
    ''' </summary>
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        End
    End Sub
End Class
