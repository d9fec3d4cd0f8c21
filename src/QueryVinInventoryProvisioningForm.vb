''' <summary>
''' Builds an inventory provisioning report for the owner and depot held in the security context
''' passed to the constructor. The constructor stores that context, then SetResources fills the
''' labels and the material-type combo from the language resource file. The combo list is loaded for
''' ctx.Owner.OWN_ID, so ctx must be set before SetResources runs. Clicking Search calls
''' RefreshReport. It sets the report's localized parameters, fetches rows through ServiceMain using
''' the two SKU text boxes and the selected material type, and binds those rows together with the
''' owner record as the report's two data sources.
''' </summary>
Public Class QueryVinInventoryProvisioningForm
    Private ctx As SWSecure.SecurityContext
    Private ServiceMain As IServiceMain = New ServiceMain()
    Public Sub New(ByRef _ctx As SWSecure.SecurityContext)
        InitializeComponent()
        Me.WindowState = FormWindowState.Maximized
        ' Must stay ahead of SetResources, which reads ctx.Owner to load the combo.
        ctx = _ctx
        SetResources()
    End Sub
    Private Sub QueryVinInventoryProvisioningForm_Load(sender As Object,
                                                     e As EventArgs) _
    Handles MyBase.Load
        Try
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Private Sub SetResources()
        ' The resource set is disposed at End Using, so every GetString lookup must happen inside
        ' this block.
        Using resourceSet = New System.Resources.ResXResourceSet(My.Resources.langFile)

            Me.GrpSearch.Text = resourceSet.GetString("AppSearchGrp")
            Me.Text = resourceSet.GetString("VinInventoryProvisioningTitleReportLbl")
            Me.LblTitle.Text = resourceSet.GetString("VinInventoryProvisioningTitleReportLbl")
            Me.BtnSearch.Text = resourceSet.GetString("AppSearchBtn")

            Me.LblMaterialType.Text = resourceSet.GetString("AppMaterialTypeLbl")
            Me.LblSku.Text = resourceSet.GetString("AppSkuLbl")
            Me.LblSku2.Text = resourceSet.GetString("AppSku2Lbl")

            ' A "-" entry with ITT_ID 0 is placed ahead of the service results. The combo
            ' therefore opens on value 0, the same value RefreshReport sends when nothing is
            ' selected.
            Dim VmtItemTypesList = New List(Of VMT_ITEM_TYPES_VO1)
            Dim VmtItemTypesDefault = New VMT_ITEM_TYPES_VO1
            VmtItemTypesDefault.ITT_DESCRIPTION = "-"
            VmtItemTypesDefault.ITT_ID = 0
            VmtItemTypesList.Add(VmtItemTypesDefault)
            VmtItemTypesList.AddRange(ServiceMain.VmtItemTypesGetListCmbType(ctx.Owner.OWN_ID))
            Me.CmbMaterialType.DataSource = VmtItemTypesList
            ' These strings name properties of VMT_ITEM_TYPES_VO1, so SelectedValue yields the
            ' item's ITT_ID rather than the object itself.
            Me.CmbMaterialType.DisplayMember = "ITT_DESCRIPTION"
            Me.CmbMaterialType.ValueMember = "ITT_ID"
            Me.CmbMaterialType.SelectedIndex = 0


        End Using
    End Sub
    Private Sub RefreshReport(ByVal Initialize As Boolean)
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.ReportViewer1.Visible = True

            ' Parameters are checked against this report definition, so it must be set before
            ' SetParameters. Each parameter name below must exist in that rdlc or SetParameters
            ' throws.
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.VinInventoryProvisioning1.rdlc"
            Using resourceSet = New System.Resources.ResXResourceSet(My.Resources.langFile)
                Dim ParameterList = New List(Of Microsoft.Reporting.WinForms.ReportParameter)
                ' Each label parameter is filled from the language file so the printed report uses
                ' the same wording as the form.
                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("TitleLbl",
                                                                                   resourceSet.GetString("VinInventoryProvisioningTitleReportLbl")))

                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("DepotLbl",
                                                                                   resourceSet.GetString("AppDepotLbl")))
                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("DepotLblValue",
                                                                                   ctx.Depot.DPT_NAME))
                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("OwnerLbl",
                                                                                   resourceSet.GetString("AppOwnerLbl")))
                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("OwnerLblValue",
                                                                                   ctx.Owner.OWN_NAME))
                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("DateProcessLbl",
                                                                                   resourceSet.GetString("AppDateProcessLbl")))


                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("HourProcessLbl",
                                                                                   resourceSet.GetString("AppHourProcessLbl")))

                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("SkuLbl",
                                                                                  resourceSet.GetString("AppSkuLbl")))
                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("Sku2Lbl",
                                                                                   resourceSet.GetString("AppSku2Lbl")))

                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("MaiDescriptionLbl",
                                                                                  resourceSet.GetString("AppDescription")))

                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("IttDescriptionLbl",
                                                                                  resourceSet.GetString("AppMaterialTypeLbl")))

                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("StockMinLbl",
                                                                                  resourceSet.GetString("AppStockMinLbl")))
                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("StockMaxLbl",
                                                                                  resourceSet.GetString("AppStockMaxLbl")))


                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("QtyLbl",
                                                                                  resourceSet.GetString("AppQtyLbl")))

                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("PageNumberLbl",
                                                                                   resourceSet.GetString("DefaultRdclPageNumberLbl")))

                ' The owner name is lowercased and then title-cased before going into the format
                ' string's placeholder, so "NORTH DEPOT" becomes "North Depot". A missing OWN_NAME
                ' throws here and ends in the Catch below.
                Dim copyrightStr As String = String.Format(resourceSet.GetString("DefaultRdclCopyrightLbl"),
                                                            Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant()))

                ParameterList.Add(New Microsoft.Reporting.WinForms.ReportParameter("CopyrightLbl",
                                                                                   copyrightStr))
                ReportViewer1.LocalReport.SetParameters(ParameterList.ToArray)

            End Using
            ' Starts at 0 so that an empty combo still sends a value. Otherwise CLng converts the
            ' bound ITT_ID, which is 0 for the "-" entry.
            Dim VmtItemTypesId As Long = 0
            If Me.CmbMaterialType.SelectedValue IsNot Nothing Then
                VmtItemTypesId = CLng(Me.CmbMaterialType.SelectedValue)
            End If

            ' The SKU box texts are passed exactly as typed, empty strings included.
            Dim dt = ServiceMain.VinInventoryProvisioningGetList(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID,
                                                Me.TxtSku.Text, Me.TxtSku2.Text,
                                                VmtItemTypesId)

            ' Clearing first keeps repeated searches from adding a second data source named
            ' DataSet1.
            ReportViewer1.LocalReport.DataSources.Clear()

            Dim rd1 As New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", dt)
            ReportViewer1.LocalReport.DataSources.Add(rd1)


            ' The single owner is wrapped in a list because a report data source takes a
            ' collection. It feeds DataSet2 with one row.
            Dim owners = New List(Of SWSecure.LORVAFEN_OWNERS)
            owners.Add(ctx.Owner)

            Dim rd2 As New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", owners)
            ReportViewer1.LocalReport.DataSources.Add(rd2)

            ' Refresh re-reads the local report's data, and RefreshReport re-renders it in the
            ' viewer.
            Me.ReportViewer1.LocalReport.Refresh()
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' Any failure in building or loading the report is shown here and swallowed, so
            ' callers do not see it. The Finally still restores the cursor after Exit Sub.
            MessageBox.Show("Error, " + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            ' Most report errors are already handled inside RefreshReport. This Catch only
            ' receives exceptions that escape it, such as one raised from its Finally block.
            RefreshReport(True)
        Catch ex As Exception
            CCLControls.CCLUtilidades.ShowError(ex)
            Exit Sub
        End Try
    End Sub
End Class
