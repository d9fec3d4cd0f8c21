' A Windows Forms screen that filters stock items by SKU, secondary SKU, description, material
' type and a max or min choice, then shows the matching rows in an embedded local report. The
' constructor stores the security context, then fills the localized labels and the material-type
' combo. Clicking the button or pressing Enter in a filter field runs RefreshReport. RefreshReport
' sets the localized report parameters and asks the service for the list, scoped to the context's
' owner and depot. It then binds that list and the owner record as two report data sources.
Imports Microsoft.Reporting.WinForms
Imports SWSecure
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Resources
Imports System.Data.Common
Imports System.Data.SqlClient
Imports DALVATRO.Utils
Imports DALVATRO.sp_GetDSByClient_ResultDS
Imports System.Linq
Public Class QueryVinStockMaxMinForm
    ''' <summary>
    ''' Supplies the owner and depot that scope both the combo contents and the report query.
    ''' </summary>
    Private ctx As SWSecure.SecurityContext
    'VARIABLES GLOBALES
    '-> Recibe la interfaz principal
    Private ServiceMain As IServiceMain = New ServiceMain
    Private Item As VIN_STOCK_MAXMIN_VO1

#Region "Constructor"

    Public Sub New(ByRef _ctx As SWSecure.SecurityContext)
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.WindowState = FormWindowState.Maximized
        Me.ctx = _ctx
        ' This call must follow the ctx assignment, because SetResources reads ctx.Owner to load
        ' the combo.
        SetResources()
    End Sub

#End Region

#Region " Methods  "


    Private Sub QueryVinStockMaxMinForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' At load no report resource, parameters or data are bound yet; the report is only
            ' defined when RefreshReport runs.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub SetResources()
        Using res = New ResXResourceSet(My.Resources.langFile)
            GrpSearch.Text = res.GetString("AppSearchGrp")
            Me.Text = res.GetString("VinStockMaxMixTitleLbl")
            LblTitle.Text = res.GetString("VinStockMaxMixTitleLbl")
            BtnSearch.Text = res.GetString("AppSearchBtn")
            LblSku.Text = res.GetString("AppSkuLbl")
            LblSku2.Text = res.GetString("AppSku2Lbl")
            LblDescription.Text = res.GetString("AppDescription")
            LblTypeMaterial.Text = res.GetString("AppMaterialTypeLbl")
            LblMin.Text = res.GetString("AppStockMinLbl")
            LblMax.Text = res.GetString("AppStockMaxLbl")
            'MINIMO, MAXIMO, SKU, SKU2, DESCRIPCION, TIPO DE MATERIAL

            'JALAR LISTA DE TIPOS DE ITEM
            Dim lstCmbType As New List(Of VMT_ITEM_TYPES_VO1)
            ' The "-" entry with ID 0 sits at index 0 and is selected by default. RefreshReport
            ' passes its value, 0, to the service as the material type.
            Dim itemType As New VMT_ITEM_TYPES_VO1
            itemType.ITT_DESCRIPTION = "-"
            itemType.ITT_ID = 0
            lstCmbType.Add(itemType)
            lstCmbType.AddRange(ServiceMain.VmtItemTypesGetListCmbType(ctx.Owner.OWN_ID))
            CmbTypeMaterial.DataSource = lstCmbType
            ' These strings must match property names of VMT_ITEM_TYPES_VO1, or the binding cannot
            ' resolve display text and values.
            CmbTypeMaterial.DisplayMember = "ITT_DESCRIPTION"
            CmbTypeMaterial.ValueMember = "ITT_ID"
            CmbTypeMaterial.SelectedIndex = 0
        End Using
    End Sub
    ''' <summary>
    ''' Any exception in this method is shown in a message box instead of propagating. The Finally
    ''' block restores the cursor on both success and failure.
    ''' </summary>
    Private Sub RefreshReport(Initialize As Boolean)
        Try
            Me.Cursor = Cursors.WaitCursor
            ReportViewer1.Visible = True
            ' The report definition must be set before SetParameters, since parameters are checked
            ' against the parameters the report declares.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.VinStockMaxMin.rdlc"


            Using res = New ResXResourceSet(My.Resources.langFile)
                Dim ParamLst = New List(Of ReportParameter)
                ParamLst.Add(New ReportParameter("TitleLbl", res.GetString("VinStockMaxMixTitleLbl")))
                ParamLst.Add(New ReportParameter("DepotLbl", res.GetString("AppDepotLbl")))
                ParamLst.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                ParamLst.Add(New ReportParameter("OwnerLbl", res.GetString("AppOwnerLbl")))
                ParamLst.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                ParamLst.Add(New ReportParameter("DateProcessLbl", res.GetString("AppDateProcessLbl")))
                ParamLst.Add(New ReportParameter("HourProcessLbl", res.GetString("AppHourProcessLbl")))
                ParamLst.Add(New ReportParameter("SkuLbl", res.GetString("AppSkuLbl")))
                ParamLst.Add(New ReportParameter("Sku2Lbl", res.GetString("AppSku2Lbl")))
                ParamLst.Add(New ReportParameter("DescriptionLbl", res.GetString("AppDescription")))
                ParamLst.Add(New ReportParameter("UdmLbl", res.GetString("AppUdmLbl")))
                ParamLst.Add(New ReportParameter("QuantityLbl", res.GetString("AppQuantityLbl")))
                ParamLst.Add(New ReportParameter("NStockMaxLbl", res.GetString("AppNStockMaxLbl")))
                ParamLst.Add(New ReportParameter("NStockMinLbl", res.GetString("AppNStockMinLbl")))
                ParamLst.Add(New ReportParameter("MaterialTypeLbl", res.GetString("AppMaterialTypeLbl")))
                ParamLst.Add(New ReportParameter("PageNumberLbl", res.GetString("DefaultRdclPageNumberLbl")))
                Dim copyright = String.Format(res.GetString("DefaultRdclCopyrightLbl"), Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant()))
                ParamLst.Add(New ReportParameter("CopyrightLbl", copyright))

                Me.ReportViewer1.LocalReport.SetParameters(ParamLst.ToArray)
            End Using


            ' Convert.ToInt64 throws on non-numeric text such as "12A". The Catch block then shows
            ' the error, and no report is loaded for that search.
            Dim SKU As Long = 0
            If Not String.IsNullOrEmpty(TxtSku.Text) Then
                SKU = Convert.ToInt64(TxtSku.Text)
            End If
            Dim Max As String = ""
            Dim Min As String = ""
            ' Each flag is "Y" when its radio button is checked and an empty string otherwise.
            If RbtnMax.Checked = True Then
                Max = "Y"
            End If
            If RbtnMin.Checked = True Then
                Min = "Y"
            End If
            Dim Dta As List(Of VIN_STOCK_MAXMIN_VO1)
            Dta = ServiceMain.VinStockMaxMinGetList(ctx.Owner.OWN_ID,
                                                    ctx.Depot.DPT_ID,
                                                    TxtSku.Text,
                                                    TxtSku2.Text,
                                                    TxtDescription.Text,
                                                    CLng(CmbTypeMaterial.SelectedValue),
                                                    Max,
                                                    Min)

            ' Clearing first keeps repeated searches from stacking extra sources. The names
            ' "DataSet1" and "DataSet2" must match the datasets defined in the report.
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Dim reportDs As ReportDataSource = New ReportDataSource("DataSet1", Dta)
            Me.ReportViewer1.LocalReport.DataSources.Add(reportDs)

            ' The single owner is wrapped in a one-element list, so DataSet2 has exactly one row
            ' for the report to read.
            Dim L = New List(Of SWSecure.LORVAFEN_OWNERS)()
            L.Add(ctx.Owner)
            Dim O = New ReportDataSource("DataSet2", L)
            Me.ReportViewer1.LocalReport.DataSources.Add(O)

            Me.ReportViewer1.LocalReport.Refresh()
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show("Error, " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        RefreshReport(True)
    End Sub
    ''' <summary>
    ''' One handler serves all four filter controls, so Enter in any of them runs the same search as
    ''' the button.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtSku.KeyUp, TxtSku2.KeyUp, TxtDescription.KeyUp, CmbTypeMaterial.KeyUp
        If e.KeyCode.Equals(Keys.Enter) Then
            RefreshReport(True)
        End If
    End Sub

#End Region

End Class
