' Shows a local report of inventory items nearing expiry, filtered by the form's text boxes. The
' constructor keeps the security context and sets the labels from a resource file. Clicking the
' search button or pressing Enter in any filter box calls RefreshReport. That method sets the
' report parameters, fetches rows through the service and binds them, plus the owner, as the
' report's data. The context's Depot and Owner are read on every search for names and IDs, so both
' must be set.
Imports DALVATRO.ServiceMain
Imports Microsoft.Reporting.WinForms
Imports System.Globalization
Imports System.Resources

Public Class QueryVinInvtExpiringItemsForm
    Inherits System.Windows.Forms.Form

#Region "Variables"
    ''' <summary>
    ''' Set once by the constructor; its Owner and Depot give the names printed in the report header
    ''' and the IDs that scope the query.
    ''' </summary>
    Dim ctx As SWSecure.SecurityContext
    ''' <summary>
    ''' Used only by RefreshReport to fetch the rows for the report.
    ''' </summary>
    Dim ServiceMain As IServiceMain = New ServiceMain()
#End Region

#Region "Ctor"
    ''' <summary>
    ''' Labels are localized only here, so an open form keeps the texts it had when it was built.
    ''' </summary>
    Public Sub New(ByRef _ctx As SWSecure.SecurityContext)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' IMPORTANTE: Maximiza la pantalla
        Me.WindowState = FormWindowState.Maximized
        ' Add any initialization after the InitializeComponent() call.
        ctx = _ctx
        SetResources()
    End Sub

    Private Sub QueryVinInvtExpiringItemsForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            ' No data source is bound in this method, so report rows appear only after
            ' RefreshReport runs.
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            Throw ex
        End Try

    End Sub
#End Region

#Region "Resources"
    ''' <summary>
    ''' Establece los recursos del formulario
    ''' </summary>
    Private Sub SetResources()

        ' A key missing from the resource file makes GetString return Nothing, which leaves that
        ' label empty.
        Using resxSet As New ResXResourceSet(My.Resources.langFile)

            Me.GrpSearch.Text = resxSet.GetString("AppGrpCliente")
            ' The window caption and the title label share one resource key.
            Me.Text = resxSet.GetString("VinInvtExpiringItemsTitleQueryLbl")
            Me.LblTitle.Text = resxSet.GetString("VinInvtExpiringItemsTitleQueryLbl")

            Me.BtnSearch.Text = resxSet.GetString("AppSearchBtn")

            Me.LblLPN.Text = resxSet.GetString("VinInvtItemsLpnLbl")
            Me.LblSku.Text = resxSet.GetString("VinInvtItemsSkuLbl")
            Me.LblSku2.Text = resxSet.GetString("VinInvtItemsSku2Lbl")
            Me.LblDescription.Text = resxSet.GetString("VinInvtItemsDescriptionLbl")
            Me.LblDayLeft.Text = resxSet.GetString("VinInvtItemsDayLeftLbl")
            Me.LblLimit.Text = resxSet.GetString("VinInvtItemsLimitLbl")
        End Using
    End Sub
#End Region

#Region "Methods"
    ''' <summary>
    ''' Carga los datos.
    ''' </summary>
    Private Sub RefreshReport(ByVal Initialize As Boolean)

        Try

            Me.Cursor = Cursors.WaitCursor
            Me.ReportViewer1.Visible = True

            ' The parameter names and the dataset names used below must match those declared in
            ' this embedded report; a mismatch throws and ends in the message box.
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.VinInvtExpiringItems.rdlc"

            ' Parameters
            Using resxSet As New ResXResourceSet(My.Resources.langFile)

                Dim parameters As New List(Of ReportParameter)

                ' Every parameter is a localized caption except DepotLblValue and OwnerLblValue,
                ' which come from the context.
                parameters.Add(New ReportParameter("TitleLbl", resxSet.GetString("VinInvtExpiringItemsTitleReportLbl")))
                parameters.Add(New ReportParameter("DepotLbl", resxSet.GetString("AppDepotLbl")))
                parameters.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                parameters.Add(New ReportParameter("OwnerLbl", resxSet.GetString("AppOwnerLbl")))
                parameters.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))

                parameters.Add(New ReportParameter("DateProcessLbl", resxSet.GetString("AppDateProcessLbl")))
                parameters.Add(New ReportParameter("HourProcessLbl", resxSet.GetString("AppHourProcessLbl")))

                parameters.Add(New ReportParameter("LpnLbl", resxSet.GetString("VinInvtItemsLpnLbl")))
                parameters.Add(New ReportParameter("LotLbl", resxSet.GetString("AppLoteLbl")))
                parameters.Add(New ReportParameter("QstNameLbl", resxSet.GetString("AppStateLbl")))
                parameters.Add(New ReportParameter("SkuLbl", resxSet.GetString("VinInvtItemsSkuLbl")))
                parameters.Add(New ReportParameter("Sku2Lbl", resxSet.GetString("VinInvtItemsSku2Lbl")))
                parameters.Add(New ReportParameter("DescriptionLbl", resxSet.GetString("VinInvtItemsDescriptionLbl")))
                parameters.Add(New ReportParameter("CreatedDateLbl", resxSet.GetString("AppCreateDateLbl")))
                parameters.Add(New ReportParameter("ExpiryDateLbl", resxSet.GetString("VinInvtItemsExpiryDateLbl")))
                parameters.Add(New ReportParameter("MarginValueLbl", resxSet.GetString("VinInvtItemsMarginValueLbl")))

                parameters.Add(New ReportParameter("ValidityLbl", resxSet.GetString("VinInvtExpiringItemsValidityReportLbl")))
                parameters.Add(New ReportParameter("LimitLbl", resxSet.GetString("VinInvtItemsLimitLbl")))
                parameters.Add(New ReportParameter("LpiQtyLbl", resxSet.GetString("AppQtyLbl")))

                parameters.Add(New ReportParameter("PageNumberLbl", resxSet.GetString("DefaultRdclPageNumberLbl")))
                ' Add translated string value 
                Dim sNameEnterprice As String = String.Format(resxSet.GetString("DefaultRdclCopyrightLbl"), CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant))
                parameters.Add(New ReportParameter("CopyrightLbl", sNameEnterprice))

                Me.ReportViewer1.LocalReport.SetParameters(parameters.ToArray())
            End Using

            ' Both numeric filters go through Util.CTypeDecimal into nullable decimals and are
            ' passed as the last two query arguments.
            Dim dayLeft As Nullable(Of Decimal) = Util.CTypeDecimal(Me.TxtDayLeft.Text)
            Dim limitDay As Nullable(Of Decimal) = Util.CTypeDecimal(Me.TxtLimit.Text)

            ' The text filters are passed exactly as typed, with owner and depot IDs from the
            ' context, a fixed 0 and two Nothing arguments.
            Dim lista As List(Of VIN_INVT_EXPIRING_ITEMS_VO1) = _
                ServiceMain.VinInvtExpiringItemsGetList(Me.TxtLpn.Text, ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, 0, Me.TxtSku.Text, Me.TxtSku2.Text, Me.TxtDescription.Text, Nothing, Nothing, dayLeft, limitDay)

            '' Listado Relacionado el encabezado:
            ReportViewer1.LocalReport.DataSources.Clear()
            ' The data sources are cleared just above, so repeated searches replace the bound data
            ' instead of adding to it.
            Dim dsMainList As New ReportDataSource("DataSet1", lista)   'Se usa para relacionarlo con el RDLC
            Me.ReportViewer1.LocalReport.DataSources.Add(dsMainList)

            ' The single owner is wrapped in a list so it can be bound as a report dataset.
            Dim OwnList As New List(Of SWSecure.LORVAFEN_OWNERS)
            OwnList.Add(ctx.Owner)
            Dim dsOwner As New ReportDataSource("DataSet2", OwnList)   'Se usa para relacionarlo con el RDLC
            Me.ReportViewer1.LocalReport.DataSources.Add(dsOwner)

            Me.ReportViewer1.LocalReport.Refresh()
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' Any failure in the steps above is caught here and shown in a message box instead of
            ' being raised to the caller.
            MessageBox.Show("Error, " & ex.Message, "Error", MessageBoxButtons.OK, _
            MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' Runs in Finally, so the wait cursor is restored even after an error.
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region "Search"
    ''' <summary>
    ''' Buscar datos
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles BtnSearch.Click
        RefreshReport(True)
    End Sub

    ''' <summary>
    ''' One handler serves all six filter boxes, so Enter in any of them runs the same search as the
    ''' button.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtSku.KeyUp, TxtSku2.KeyUp, TxtLpn.KeyUp, TxtLimit.KeyUp, TxtDayLeft.KeyUp, TxtDescription.KeyUp
        If e.KeyCode.Equals(Keys.Enter) Then
            RefreshReport(True)
        End If
    End Sub
#End Region

End Class
