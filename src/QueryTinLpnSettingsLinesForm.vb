' Shows a local RDLC report of LPN settings lines, filtered by the search text boxes and limited
' to the owner and depot of the security context. The constructor stores that context and
' localizes the form labels. Clicking the search button, or pressing Enter in any filter box,
' calls RefreshReport. RefreshReport sets the localized report parameters, fetches the rows from
' the service, binds them together with the owner record as two data sources, and re-renders. Any
' error raised during a refresh is shown in a message box instead of propagating.
Imports Microsoft.Reporting.WinForms

Public Class QueryTinLpnSettingsLinesForm

    Dim ctx As SWSecure.SecurityContext
    Dim ServiceMain As IServiceMain = New ServiceMain()
    Private auxFecha As Date?

    Sub New(ByRef _ctx As SWSecure.SecurityContext)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.WindowState = FormWindowState.Maximized
        ctx = _ctx
        ' Runs after InitializeComponent because it writes text into the designer-created
        ' controls.
        SetResources()

    End Sub

    Private Sub QueryTinLpnSettingsLinesForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' At load no report source, parameters or data are bound yet; the report only gets
            ' content after the first search.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub SetResources()

        ' Every label text comes from the language resource file, and the set is disposed when the
        ' Using block ends.
        Using langResourceSet As Resources.ResXResourceSet = New Resources.ResXResourceSet(My.Resources.langFile)
            GrpSearch.Text = langResourceSet.GetString("AppSearchGrp")
            Me.Text = langResourceSet.GetString("TinLpnSettingsLinesTitleReportLbl")
            LblTitle.Text = langResourceSet.GetString("TinLpnSettingsLinesTitleReportLbl")

            BtnSearch.Text = langResourceSet.GetString("AppSearchBtn")
            LblDocument.Text = langResourceSet.GetString("AppDocument")
            LblLocation.Text = langResourceSet.GetString("AppLocationLbl")
            LblLpn.Text = langResourceSet.GetString("AppLpnLbl")
            LblLot.Text = langResourceSet.GetString("AppLoteLbl")
            LblSku.Text = langResourceSet.GetString("AppSkuLbl")
        End Using

    End Sub

    Private Sub RefreshReport(Initialize As Boolean)

        Dim rSrc As ReportDataSource
        Dim lstTinLpnSettingsLines As List(Of VIN_LPN_SETTINGSLINES_VO1)
        Dim document As Long

        Try

            Cursor = Cursors.WaitCursor
            ReportViewer1.Visible = True
            ' The name must match the embedded resource path in the assembly, or the local report
            ' cannot be loaded.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.LpnSettingsLines.rdlc"

            Using langResourceSet As Resources.ResXResourceSet = New Resources.ResXResourceSet(My.Resources.langFile)

                Dim params As List(Of ReportParameter) = New List(Of ReportParameter)

                'lblTitle
                params.Add(New ReportParameter("TitleLbl", langResourceSet.GetString("TinLpnSettingsLinesTitleReportLbl")))
                'DepotLbl
                params.Add(New ReportParameter("DepotLbl", langResourceSet.GetString("AppDepotLbl")))
                'DepotLblValue
                params.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                'OwnerLbl
                params.Add(New ReportParameter("OwnerLbl", langResourceSet.GetString("AppOwnerLbl")))
                'OwnerLblValue
                params.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                'DateProcessLbl
                params.Add(New ReportParameter("DateProcessLbl", langResourceSet.GetString("AppDateProcessLbl")))
                'HourProcessLbl
                params.Add(New ReportParameter("HourProcessLbl", langResourceSet.GetString("AppHourProcessLbl")))
                'LocationLbl
                params.Add(New ReportParameter("LslLocationLbl", langResourceSet.GetString("AppLocationLbl")))
                'LpnCodeLbl
                params.Add(New ReportParameter("LslLpnCodeLbl", langResourceSet.GetString("AppLpnLbl")))
                'SkuLbl
                params.Add(New ReportParameter("LslItemSkuLbl", langResourceSet.GetString("AppSkuLbl")))
                'ItemDescriptionLbl
                params.Add(New ReportParameter("LslItemDescriptionLbl", langResourceSet.GetString("AppDescription")))
                'StateLbl
                params.Add(New ReportParameter("QstNameLbl", langResourceSet.GetString("AppStateLbl")))
                'LoteLbl
                params.Add(New ReportParameter("LslItemLotLbl", langResourceSet.GetString("AppLoteLbl")))
                'ExpiryDateLbl
                params.Add(New ReportParameter("LslItemExpiryDateLbl", langResourceSet.GetString("AppExpiryDateLbl")))
                'CreateDateLbl
                params.Add(New ReportParameter("LslItemCreateDateLbl", langResourceSet.GetString("AppCreateDateLbl")))
                'ItemWeightLbl
                params.Add(New ReportParameter("LslItemWeightLbl", langResourceSet.GetString("AppWeightLblLbl")))
                'ItemSerial
                params.Add(New ReportParameter("LslItemSerialLbl", langResourceSet.GetString("AppSerialLbl")))
                'QtyLbl
                params.Add(New ReportParameter("LslQtyLbl", langResourceSet.GetString("AppQtyLbl")))
                'UomDescriptionLbl
                params.Add(New ReportParameter("UomDescriptionLbl", langResourceSet.GetString("AppUomLbl")))
                'DocumentLbl
                params.Add(New ReportParameter("LpnSettingsLbl", langResourceSet.GetString("AppDocument")))

                'PageNumberLbl
                params.Add(New ReportParameter("PageNumberLbl", langResourceSet.GetString("DefaultRdclPageNumberLbl")))

                'CopyrightLbl
                Dim copyright As String = String.Format(langResourceSet.GetString("DefaultRdclCopyrightLbl"),
                                                        Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant()))
                ' The owner name is lower-cased, then title-cased under the current culture, and
                ' inserted into the localized format. For example, "NORTH PORT" becomes "North
                ' Port".
                params.Add(New ReportParameter("CopyrightLbl", copyright))

                ' Each parameter name must match one declared in the RDLC, or SetParameters throws
                ' and the Catch below reports it.
                ReportViewer1.LocalReport.SetParameters(params.ToArray())

            End Using

            ' An empty document box sends 0. Non-numeric text such as "12a" makes Convert.ToInt64
            ' throw, so no query runs and the error box is shown.
            document = 0
            If Not String.IsNullOrEmpty(TxtDocument.Text) Then
                document = Convert.ToInt64(TxtDocument.Text)
            End If

            ' The location, LPN, SKU and lot filters are passed exactly as typed, including empty
            ' strings.
            lstTinLpnSettingsLines = ServiceMain.TinLpnSettingsLinesGetList(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, document,
                                                                            TxtLocation.Text, TxtLpn.Text, TxtSku.Text, TxtLot.Text)

            ' Clearing first keeps repeated searches from stacking extra DataSet1 and DataSet2
            ' sources on the same report.
            ReportViewer1.LocalReport.DataSources.Clear()

            rSrc = New ReportDataSource("DataSet1", lstTinLpnSettingsLines)
            ReportViewer1.LocalReport.DataSources.Add(rSrc)

            Dim ownerList As List(Of SWSecure.LORVAFEN_OWNERS) = New List(Of SWSecure.LORVAFEN_OWNERS)
            ownerList.Add(ctx.Owner)
            ' The owner is wrapped in a one-element list because a report data source binds to a
            ' collection. This exposes the owner's fields to the report as DataSet2.
            Dim rSrc2 As ReportDataSource = New ReportDataSource("DataSet2", ownerList)
            ReportViewer1.LocalReport.DataSources.Add(rSrc2)

            ReportViewer1.LocalReport.Refresh()

            ' The report is redrawn only after the parameters and both data sources are in place.
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show("Error, " & ex.Message, "Error",
                            MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' Runs on both success and failure, so the wait cursor never stays on.
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        RefreshReport(True)
    End Sub

    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtDocument.KeyUp, TxtLocation.KeyUp, TxtLpn.KeyUp, TxtSku.KeyUp, TxtLot.KeyUp
        ' All five filter boxes share this handler, and only Enter starts a search.
        If e.KeyCode.Equals(Keys.Enter) Then
            RefreshReport(True)
        End If
    End Sub
End Class
