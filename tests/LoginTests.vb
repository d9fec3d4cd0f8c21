' The login dialog as the main window opens it: the lists, the sign-in and what the main window shows after it.
Public Class LoginTests

    ''' <summary>Picks the entry whose id property holds id.</summary>
    Private Shared Sub Pick(cmb As ComboBox, idName As String, id As Long)
        cmb.SelectedItem = cmb.Items.Cast(Of Object)().First(Function(o) CallByName(o, idName, CallType.Get) = id)
    End Sub

    <Fact>
    Public Sub LoginShowsChosenOwnerAndDepotInMainWindow()
        Dim settings = Global.DALVATRO.My.MySettings.Default
        settings.securityContext = New SWSecure.SecurityContext
        AppModule._LoginForm = New LoginForm
        Dim main As New MainForm(settings.securityContext)
        AddHandler AppModule._LoginForm.Shown,
            Sub()
                Dim f = AppModule._LoginForm
                Pick(f.CmbCity, "CIT_ID", 1)
                Pick(f.CmbPlant, "PLT_ID", 1)
                Pick(f.CmbDepot, "DPT_ID", SampleDepotId)
                Pick(f.CmbOwner, "OWN_ID", SampleOwnerId)
                f.TxtUserName.Text = "tester"
                f.TxtPassword.Text = "secret"
                f.BtnLogin.PerformClick()
            End Sub
        main.Show()
        Application.DoEvents()

        Dim expected = SampleContext()
        Assert.True(main.MenuStrip.Visible)
        Assert.Equal(expected.Owner.OWN_NAME, main.LblOwnerValue.Text)
        Assert.Equal(expected.Depot.DPT_NAME, main.LblDepotValue.Text)
        Assert.Equal("tester", main.TsbUserName.Text)
        settings.securityContext.Logout()
        main.Dispose()
    End Sub

End Class
