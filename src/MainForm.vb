' Hosts the application's MDI main window and keeps its menus, toolbar and info panel in step with
' the login state held by a SecurityContext. The constructor stores the context and fills
' localized captions from a resource file, then the Shown event runs InitializeSecurityContext,
' which either reveals the controls with the user, depot and owner names or hides them and opens
' the login dialog modally. Logout and FormClosing both call ctx.Logout. Logout closes the MDI
' children and shows the login dialog again, while FormClosing ends the application. Every
' remaining menu handler opens a query form as an MDI child and passes it the stored ctx.
Imports SWSecure
Imports System.Resources

Public Class MainForm
    ''' <summary>
    ''' Set once in the constructor and then read by the login checks, Logout, FormClosing and every
    ''' form-opening handler.
    ''' </summary>
    Private ctx As SecurityContext
    Public Id As String = String.Empty
    Sub New(ByRef ctx As SecurityContext)
        ' La llamada a InitializeComponent() es requerida por el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.ctx = ctx
        ' Must follow InitializeComponent, because SetResources writes to labels that the designer
        ' code creates.
        SetResources()
    End Sub
    Private Sub SetResources()
        ' Captions are looked up by key in the langFile resource. A key that is missing makes
        ' GetString return Nothing, which leaves that caption empty.
        Dim Rs As New System.Resources.ResXResourceSet(My.Resources.langFile)
        Try
            ' Falls back to the assembly name when the Title attribute is empty.
            ' Path.GetFileNameWithoutExtension drops everything after the last dot, so an assembly
            ' named "Warehouse.Reports" gives the caption "Warehouse".
            If My.Application.Info.Title <> "" Then
                Me.Text = My.Application.Info.Title
            Else
                Me.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
            End If
            'Menus
            TsbUserName.Text = Rs.GetString("MenuFrmUserNameLbl")
            TsbLogout.Text = Rs.GetString("MenuFrmLogoutBtn")
            'Panel info
            LblOwner.Text = Rs.GetString("MenuFrmOwnerLbl")
            LblDepot.Text = Rs.GetString("MenuFrmDepotLbl")
        Finally
            ' Disposing in Finally releases the resource set even when a lookup throws partway
            ' through the captions.
            If Rs IsNot Nothing Then Rs.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs when the form is first displayed, so the login dialog can only appear after the main
    ''' window is already on screen.
    ''' </summary>
    Private Sub MDIParent_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        InitializeSecurityContext()
    End Sub
    ''' <summary>
    ''' Public and re-entrant, because Logout calls it again when its own teardown fails. The
    ''' authenticated branch reads ctx.Depot and ctx.Owner, so both must be set whenever
    ''' IsAuthenticated is True.
    ''' </summary>
    Public Sub InitializeSecurityContext()
        If ctx.IsAuthenticated Then
            'Initialization procedure
            TsbUserName.Text = ctx.UserName
            'Enable and show Objects
            MenuStrip.Enabled = True
            ' Enabling and showing are both needed, because the other branch and Logout set both
            ' properties to False.
            ToolStrip.Enabled = True
            PanelInfo.Enabled = True

            MenuStrip.Visible = True
            ToolStrip.Visible = True
            PanelInfo.Visible = True
            'Fill textboxes
            LblDepotValue.Text = ctx.Depot.DPT_NAME
            LblOwnerValue.Text = ctx.Owner.OWN_NAME
        Else
            'Disable and hide Objects
            MenuStrip.Enabled = False
            ToolStrip.Enabled = False
            PanelInfo.Enabled = False

            MenuStrip.Visible = False
            ToolStrip.Visible = False
            PanelInfo.Visible = False

            ' ShowDialog blocks until the login form closes. This method does not re-check ctx
            ' afterwards, so the controls stay hidden until InitializeSecurityContext is called
            ' again.
            AppModule._LoginForm.ShowDialog()
        End If
    End Sub
    Private Sub CerrarSesionToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsbLogout.Click
        Logout()
    End Sub
    Public Sub Logout()
        Try
            ' The Finally block restores the default cursor on both the success path and the
            ' failure path.
            Me.Cursor = Cursors.WaitCursor
            ' Disabling first stops the user from opening new child forms while the session is
            ' being torn down.
            MenuStrip.Enabled = False
            ToolStrip.Enabled = False
            PanelInfo.Enabled = False
            'Call Logout method from Security Context 
            ctx.Logout()
            'Close all child forms of the parent.
            For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                ' The loop walks OpenForms from the last index down to zero, because closing a
                ' form removes it from the collection. For example, with 3 forms, closing index 2
                ' leaves indexes 0 and 1 unchanged. The Try inside the loop lets a failed Close
                ' skip one form without stopping the others.
                Try
                    ' Only MDI children are closed, so this main form and the login form stay
                    ' open.
                    If Application.OpenForms(i).IsMdiChild Then
                        Application.OpenForms(i).Close()
                    End If
                Catch ex As Exception
                    Debug.WriteLine(ex.Message)
                End Try
            Next
            'Hide ToolBar
            MenuStrip.Visible = False
            ToolStrip.Visible = False
            PanelInfo.Visible = False
            'Re-Initialize LoginForm
            AppModule._LoginForm.ReInitialize()
            AppModule._LoginForm.ShowDialog()
        Catch ex As Exception
            Debug.WriteLine(ex.Message)
            ' If any step above throws, the controls are rebuilt from whatever state ctx is now
            ' in. An authenticated context brings them back, and an unauthenticated one hides them
            ' and shows the login dialog again.
            InitializeSecurityContext()
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' With an empty override, the base class never paints this form's background.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)

    End Sub
    ''' <summary>
    ''' Logs out only an authenticated session. The Finally block calls Application.Exit whether or
    ''' not Logout throws, so closing this window always ends the application.
    ''' </summary>
    Private Sub MDIParent_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If ctx.IsAuthenticated Then
                ctx.Logout()
            End If
        Catch ex As Exception
            Debug.WriteLine(ex.Message)
        Finally
            Application.Exit()
        End Try
    End Sub
 
    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusBarToolStripMenuItem.Click
        ' The status bar's visibility copies the menu item's Checked state as it stands when the
        ' click is handled.
        StatusStrip.Visible = StatusBarToolStripMenuItem.Checked
    End Sub
    ''' <summary>
    ''' This handler and the next three rearrange the open MDI children through the built-in
    ''' LayoutMdi modes.
    ''' </summary>
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub
    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub
    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub
    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' MdiChildren returns an array, so closing forms while looping over it does not change the
        ' sequence being iterated.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub
    ''' <summary>
    ''' Each of these handlers creates a new instance on every click, so repeated clicks open
    ''' several copies. Setting MdiParent before Show makes the form open inside this window.
    ''' </summary>
    Private Sub MaterialesProximosAVencerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MaterialesProximosAVencerToolStripMenuItem.Click
        'Open QueryVinInvtExpiringItemsForm.
        Dim Frm As New QueryVinInvtExpiringItemsForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub RecallToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RecallToolStripMenuItem.Click
        Dim Frm As New QueryRecallForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub TrackingToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TrackingToolStripMenuItem1.Click
        Dim Frm As New QueryVinTrackingQaStatesForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()

    End Sub
    Private Sub VobBackOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VobBackOrderToolStripMenuItem.Click
        Dim Frm As New VobBackOrderForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub LpnItemsHistoryToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles LpnItemsHistoryToolStripMenuItem1.Click
        Dim Frm As New VinLpnItemsHistoryForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    ''' <summary>
    ''' Like its neighbours, this form receives the context directly and does no login check of its
    ''' own here.
    ''' </summary>
    Private Sub TaskTimeYearToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TaskTimeYearToolStripMenuItem.Click
        Dim Frm As New TaskTimeYearElapsedForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub TrafficControlToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TrafficControlToolStripMenuItem1.Click
        Dim Frm As New QueryTrafficControlForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub LpnSettingsLinesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LpnSettingsLinesToolStripMenuItem.Click
        Dim Frm As New QueryTinLpnSettingsLinesForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub ItemPricingLinesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ItemPricingLinesToolStripMenuItem1.Click
        Dim Frm As New QueryLorvafenItemPricingForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub PackingListCxsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PackingListCxsToolStripMenuItem.Click
        Dim Frm As New QueryVobPackingListCxsForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub CustomerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomerToolStripMenuItem.Click
        Dim Frm As New QueryLorvafenCustomerForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub TaskToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TaskToolStripMenuItem1.Click
        Dim Frm As New QueryLorvafenTaskForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub InventoryProvisioningToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InventoryProvisioningToolStripMenuItem1.Click
        Dim Frm As New QueryVinInventoryProvisioningForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub StockMaxMinToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StockMaxMinToolStripMenuItem1.Click
        Dim Frm As New QueryVinStockMaxMinForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub TibInboundContainersToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TibInboundContainersToolStripMenuItem1.Click
        Dim Frm As New QueryTibInboundContainersForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    ''' <summary>
    ''' The form's class name carries no Form suffix, but it is opened the same way as the others.
    ''' </summary>
    Private Sub VinInboundPackingslipVo4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VinInboundPackingslipVo4ToolStripMenuItem.Click
        Dim Frm As New VinInboundPackingslipVo4(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub VolumenDeAlmacenamientoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VolumenDeAlmacenamientoToolStripMenuItem.Click
        Dim Frm As New QueryVinLpnItemsVo6Form(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub VolumenDeAlmacenamientoXFechaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VolumenDeAlmacenamientoXFechaToolStripMenuItem.Click
        Dim Frm As New QueryVinLpnItemsHistoryVO2Form(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub VobOutboundPackingSlipVo2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VobOutboundPackingSlipVo2ToolStripMenuItem.Click
        Dim Frm As New VobOutboundPackingSlipVo2Form(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    ''' <summary>
    ''' Two entries open separate form classes for the same outbound packing slip view, and each
    ''' creates a new window per click.
    ''' </summary>
    Private Sub VobOutboundPackingSlipVo2GridToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VobOutboundPackingSlipVo2GridToolStripMenuItem.Click
        Dim Frm As New VobOutboundPackingSlipVo2Form_Grid(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub PedidosDeMaquilaToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PedidosDeMaquilaToolStripMenuItem1.Click
        Dim Frm As New MaquilaOrdersForm(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub UnidadesDeMedidaMaterialesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnidadesDeMedidaMaterialesToolStripMenuItem.Click
        Dim Frm As New VmtItemsUomsVo2Form(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub EntregaPlaneaciónTransporteVo1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EntregaPlaneaciónTransporteVo1ToolStripMenuItem.Click
        Dim Frm As New VobOutboundOrdersPlanningVo1Form(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    ''' <summary>
    ''' The report variant is a class of its own, distinct from the planning form opened by the
    ''' handler above.
    ''' </summary>
    Private Sub EntregaPlaneaciónTransporteVo1ReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EntregaPlaneaciónTransporteVo1ReportToolStripMenuItem.Click
        Dim Frm As New VobOutboundOrdersPlanningVo1Form_Report(ctx)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
End Class
