' The login dialog as the main window opens it, and what the main window does around a session: the lists, the
' sign-in, the logout and the Window and View menus.
Public Class LoginTests

    ''' <summary>Picks the entry whose id property holds id.</summary>
    Private Shared Sub Pick(cmb As ComboBox, idName As String, id As Long)
        cmb.SelectedItem = cmb.Items.Cast(Of Object)().First(Function(o) CallByName(o, idName, CallType.Get) = id)
    End Sub

    ''' <summary>Shows a new main window, whose login dialog is filled for the sample owner and depot and accepted.</summary>
    Private Shared Function LoggedInMainForm() As MainForm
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
        Return main
    End Function

    <Fact>
    Public Sub LoginShowsChosenOwnerAndDepotInMainWindow()
        Using main = LoggedInMainForm()
            Dim expected = SampleContext()
            Assert.True(main.MenuStrip.Visible)
            Assert.Equal(expected.Owner.OWN_NAME, main.LblOwnerValue.Text)
            Assert.Equal(expected.Depot.DPT_NAME, main.LblDepotValue.Text)
            Assert.Equal("tester", main.TsbUserName.Text)
            Global.DALVATRO.My.MySettings.Default.securityContext.Logout()
        End Using
    End Sub

    <Fact>
    Public Sub LogoutClosesTheReportsAndAsksForANewLogin()
        Using main = LoggedInMainForm()
            main.TrafficControlToolStripMenuItem1.PerformClick()
            Dim report = main.MdiChildren.Single()
            Dim seen As String = Nothing
            ' The dialog comes back cleared, over a window whose reports are closed and whose menu is hidden.
            Dim driver As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler driver.Tick,
                Sub()
                    If Not AppModule._LoginForm.Visible Then Return
                    driver.Stop()
                    seen = $"{AppModule._LoginForm.CmbCity.SelectedIndex} {report.IsDisposed} {main.MenuStrip.Visible} {Global.DALVATRO.My.MySettings.Default.securityContext.IsAuthenticated}"
                    AppModule._LoginForm.Close()
                End Sub
            main.TsbLogout.PerformClick()
            driver.Dispose()
            Assert.Equal("-1 True False False", seen)
        End Using
    End Sub

    <Fact>
    Public Sub WindowMenuClosesAllReportsAndViewMenuHidesTheStatusBar()
        Using main = LoggedInMainForm()
            main.TrafficControlToolStripMenuItem1.PerformClick()
            main.TrafficControlToolStripMenuItem1.PerformClick()
            main.CascadeToolStripMenuItem.PerformClick()
            Assert.Equal(2, main.MdiChildren.Length)
            main.CloseAllToolStripMenuItem.PerformClick()
            Assert.Empty(main.MdiChildren)

            main.StatusBarToolStripMenuItem.PerformClick()
            Assert.False(main.StatusStrip.Visible)
            main.StatusBarToolStripMenuItem.PerformClick()
            Assert.True(main.StatusStrip.Visible)
            Global.DALVATRO.My.MySettings.Default.securityContext.Logout()
        End Using
    End Sub

End Class
