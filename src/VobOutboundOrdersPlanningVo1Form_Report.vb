' A maximized Windows Forms screen that shows an outbound orders planning report in a local
' ReportViewer built from an embedded RDLC. The constructor localizes the on-screen labels from
' the language resource file. Clicking the search button, or pressing Enter in any of the three
' filter boxes, calls RefreshReport. RefreshReport sets localized report parameters and queries
' the service by the context's owner and depot plus the SKU, transfer and invoice text. It binds
' the result as DataSet1 and the current owner as DataSet2. The security context given to the
' constructor supplies the owner and depot for every search.
Imports System.Resources
Imports Microsoft.Reporting.WinForms
Imports SWSecure
Public Class VobOutboundOrdersPlanningVo1Form_Report
    ''' <summary>
    ''' Kept for the form's lifetime; RefreshReport reads Owner and Depot from it on every search,
    ''' so a context without them ends in the error message box rather than a report.
    ''' </summary>
    Private ctx As SecurityContext
    Private ServiceMain As IServiceMain = New ServiceMain
    Dim VobOutboundOrdersPlanningDao As VobOutboundOrdersPlanningDao


    ''' <summary>
    ''' The context is stored before the Load event fires, so it is always available by the time any
    ''' search can run.
    ''' </summary>
    Sub New(ByRef _ctx As SecurityContext)
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        Me.WindowState = FormWindowState.Maximized
        ctx = _ctx

        SetResources()
    End Sub

    Private Sub VobOutboundOrdersPlanningVo1Form_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' At load no parameters or data sources have been set yet, so the viewer stays empty
            ' until the first search fills it.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Several of these resource keys are reused as report parameters, for example AppTransferLbl
    ''' labels both the transfer box and the report's Order2 column, so screen and report stay
    ''' consistent.
    ''' </summary>
    Private Sub SetResources()
        Using rsxr = New ResXResourceSet(My.Resources.langFile)
            Me.GrpSearch.Text = rsxr.GetString("AppSearchGrp")
            Me.Text = rsxr.GetString("VobOutboundOrdersPlanningVo1")
            Me.LblTitle.Text = rsxr.GetString("VobOutboundOrdersPlanningVo1")
            Me.BtnSearch.Text = rsxr.GetString("AppSearchBtn")
            Me.LblSku.Text = rsxr.GetString("AppSkuLbl")
            Me.LblInvoice.Text = rsxr.GetString("AppInvoiceLbl")
            Me.LblOrder2.Text = rsxr.GetString("AppTransferLbl")

        End Using
    End Sub

    ''' <summary>
    ''' The embedded report is assigned before SetParameters because parameters are checked against
    ''' that report definition. Any exception along the way shows a message box and leaves the
    ''' previous report contents in place.
    ''' </summary>
    Private Sub RefreshReport(Initialize As Boolean)
        Dim rds As ReportDataSource
        Dim WarList As List(Of VOB_OUTBOUNDORDERS_PLANNING_VO1) 'USAR NOMBRE DE LA  consulta Sp ejemplo ( item.vOrderconceptRealTime) 
        Try
            Me.Cursor = Cursors.WaitCursor

            ReportViewer1.Visible = True
            ' This must match the namespace-qualified name of the RDLC embedded in the assembly,
            ' or loading the report fails.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.VobOutboundOrdersPlanning.rdlc" 'ESTA ES LA RUTA DONDE SE ECUENTRA EL RDLC

            Using rsxr = New ResXResourceSet(My.Resources.langFile)

                Dim ReportParams As New List(Of ReportParameter)
                ReportParams.Add(New ReportParameter("TitleLbl", rsxr.GetString("VobOutboundOrdersPlanningVo1")))
                ReportParams.Add(New ReportParameter("DepotLbl", rsxr.GetString("AppDepotLbl")))
                ReportParams.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                ReportParams.Add(New ReportParameter("OwnerLbl", rsxr.GetString("AppOwnerLbl")))
                ReportParams.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                ReportParams.Add(New ReportParameter("DateProcessLbl", rsxr.GetString("AppDateProcessLbl")))
                ReportParams.Add(New ReportParameter("HourProcessLbl", rsxr.GetString("AppHourProcessLbl")))

                ReportParams.Add(New ReportParameter("Order2Lbl", rsxr.GetString("AppTransferLbl")))
                ReportParams.Add(New ReportParameter("InvoiceLbl", rsxr.GetString("AppInvoiceLbl")))
                ReportParams.Add(New ReportParameter("OrderDateLbl", rsxr.GetString("AppDateTransferLbl")))
                ReportParams.Add(New ReportParameter("TrackingNumberLbl", rsxr.GetString("AppDocument")))
                ReportParams.Add(New ReportParameter("ClientOrignLbl", rsxr.GetString("AppWarehouseOriginLbl")))
                ReportParams.Add(New ReportParameter("ClientDentinyLbl", rsxr.GetString("AppWarehouseDestinyLbl")))

                ReportParams.Add(New ReportParameter("DeliveryTypeLbl", rsxr.GetString("AppDeliveryTypeLbl")))
                ReportParams.Add(New ReportParameter("ClientLbl", rsxr.GetString("AppGrpCliente")))
                ReportParams.Add(New ReportParameter("CityLbl", rsxr.GetString("LoginFrmCityLbl")))
                ReportParams.Add(New ReportParameter("DistrictLbl", rsxr.GetString("AppDistrictLbl")))
                ReportParams.Add(New ReportParameter("ZoneLbl", rsxr.GetString("AppZoneLbl")))
                ReportParams.Add(New ReportParameter("AddressLbl", rsxr.GetString("AppAddressLbl")))
                ReportParams.Add(New ReportParameter("Phone1", rsxr.GetString("AppPhoneLbl")))


                ReportParams.Add(New ReportParameter("DescriptionLbl", rsxr.GetString("VinInvtItemsDescriptionLbl")))
                ReportParams.Add(New ReportParameter("CategoryLbl", rsxr.GetString("AppCategoryLbl")))
                ReportParams.Add(New ReportParameter("SubCategory", rsxr.GetString("AppSubCategoryLbl")))
                ReportParams.Add(New ReportParameter("QtyLbl", rsxr.GetString("AppQuantityLbl")))
                ReportParams.Add(New ReportParameter("PriceTaxLbl", rsxr.GetString("AppMaiPriceSumLbl")))
                ReportParams.Add(New ReportParameter("WeightLbl", rsxr.GetString("AppWeightLblLbl")))
                ReportParams.Add(New ReportParameter("VolumeLbl", rsxr.GetString("AppVolumenValueLbl")))

                ReportParams.Add(New ReportParameter("PageNumberLbl", rsxr.GetString("DefaultRdclPageNumberLbl")))

                Dim strCopyright As String
                strCopyright = String.Format(rsxr.GetString("DefaultRdclCopyrightLbl"), System.Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant()))
                ReportParams.Add(New ReportParameter("CopyrightLbl", strCopyright))

                Me.ReportViewer1.LocalReport.SetParameters(ReportParams.ToArray)
            End Using

            ' The SKU, transfer and invoice filters are passed exactly as typed, while the
            ' remaining filters are sent as Nothing or 0.
            WarList = Me.ServiceMain.VobOutboundOrdersPlanningV01(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, TxtSku.Text, Nothing, Nothing, TxtOrder2.Text, TxtInvoice.Text, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing)

            ' Clearing first matters because each search adds sources again; without it, repeated
            ' searches would stack duplicate DataSet1 and DataSet2 entries.
            ReportViewer1.LocalReport.DataSources.Clear()
            ' "DataSet1" and "DataSet2" must match the dataset names declared inside the RDLC.
            rds = New ReportDataSource("DataSet1", WarList) 'NOMBRE DEL DATASET PARA EL RDCL
            ReportViewer1.LocalReport.DataSources.Add(rds)

            Dim dtsownersList As List(Of SWSecure.LORVAFEN_OWNERS)
            dtsownersList = New List(Of SWSecure.LORVAFEN_OWNERS)
            ' Wrapping the single owner in a list lets the report bind owner fields as a one-row
            ' dataset.
            dtsownersList.Add(ctx.Owner)

            Dim rdsOwner As ReportDataSource
            rdsOwner = New ReportDataSource("DataSet2", dtsownersList) 'NOMBRE DEL DATASET PARA EL RDCL
            ReportViewer1.LocalReport.DataSources.Add(rdsOwner)


            Me.ReportViewer1.LocalReport.Refresh()
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show("Error, " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

            ' Returning here still runs the Finally block, so the wait cursor is reset even after
            ' an error.
            Return

        Finally


            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        RefreshReport(True)
    End Sub

    ''' <summary>
    ''' One handler serves all three filter boxes, so Enter in any of them runs the same search as
    ''' the button.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtSku.KeyUp, TxtOrder2.KeyUp, TxtInvoice.KeyUp
        If e.KeyCode.Equals(Keys.Enter) Then
            RefreshReport(True)
        End If
    End Sub
End Class
