' Shows a localized history report for one chosen date, limited to the owner and depot held in the
' security context. The constructor keeps that context and fills the labels from the language
' resource file. Pressing Enter in the date picker or clicking the search button both lead to
' RefreshReport. RefreshReport picks the embedded report definition, passes localized label
' parameters, fetches rows from ServiceMain and binds them together with the owner record. Errors
' during a refresh are shown in a message box rather than passed on, and the wait cursor is always
' reset.
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.Resources
Imports Microsoft.Reporting.WinForms
Imports CCLControls
Imports SWSecure

Public Class QueryVinLpnItemsHistoryVO2Form
    ''' <summary>
    ''' Supplies the owner and depot names and ids used for the report parameters and the query, so
    ''' it must hold both before RefreshReport runs.
    ''' </summary>
    Dim ctx As SecurityContext

    Dim ServiceMain As IServiceMain = New ServiceMain

    Public Sub New(ByRef _ctx As SecurityContext)
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        Me.WindowState = FormWindowState.Maximized
        ctx = _ctx
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        SetResources()
    End Sub

    ''' <summary>
    ''' On load the viewer renders whatever it has at that moment; data is bound only by a search.
    ''' </summary>
    Private Sub QueryVinLpnItemsHistoryVO2Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ReportViewer1.RefreshReport()

        Catch ex As Exception
            Throw ex
        End Try
        ReportViewer1.RefreshReport()
    End Sub


    Private Sub SetResources()
        ' The same key feeds both the window title and the on-screen title label.
        Using _rk As New ResXResourceSet(My.Resources.langFile)
            GrpSearch.Text = _rk.GetString("AppSearchGrp")
            LblTitle.Text = _rk.GetString("VinLpnItemsHistoryVO2TitleReportLbl")
            Me.Text = _rk.GetString("VinLpnItemsHistoryVO2TitleReportLbl")
            BtnSearch.Text = _rk.GetString("AppSearchBtn")
            LblDateFrom.Text = _rk.GetString("AppDateLbl")
        End Using
    End Sub

    Private Sub RefreshReport(ByVal Initialize As Boolean)
        Try
            Cursor = Cursors.WaitCursor
            ReportViewer1.Visible = True

            ' This must be set before SetParameters, because each parameter name passed must be
            ' declared in this report definition or SetParameters throws.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.VinLpnItemsHistoryVO2.rdlc"

            Using _rk As New ResXResourceSet(My.Resources.langFile)
                Dim _reportParams As List(Of ReportParameter) = New List(Of ReportParameter)()
                _reportParams.Add(New ReportParameter("TitleLbl", _rk.GetString("VinLpnItemsHistoryVO2TitleReportLbl")))
                _reportParams.Add(New ReportParameter("DepotLbl", _rk.GetString("AppDepotLbl")))
                _reportParams.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                _reportParams.Add(New ReportParameter("OwnerLbl", _rk.GetString("AppOwnerLbl")))
                _reportParams.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                _reportParams.Add(New ReportParameter("DateProcessLbl", _rk.GetString("AppDateProcessLbl")))
                _reportParams.Add(New ReportParameter("HourProcessLbl", _rk.GetString("AppHourProcessLbl")))
                _reportParams.Add(New ReportParameter("DateLbl", _rk.GetString("AppDateLbl")))
                _reportParams.Add(New ReportParameter("SkuLbl", _rk.GetString("AppReferenceLbl")))
                _reportParams.Add(New ReportParameter("MaterialType", _rk.GetString("AppCategoryLbl")))
                _reportParams.Add(New ReportParameter("CategoryLbl", _rk.GetString("AppSubCategoryLbl")))
                _reportParams.Add(New ReportParameter("DescriptionLbl", _rk.GetString("AppDescription")))
                _reportParams.Add(New ReportParameter("VolumeSkuLbl", _rk.GetString("AppVolumeSkuLbl")))
                _reportParams.Add(New ReportParameter("QuantityLbl", _rk.GetString("AppTotalUnitsLbl")))
                _reportParams.Add(New ReportParameter("UdMLbl", _rk.GetString("AppUdmLbl")))
                _reportParams.Add(New ReportParameter("TotalLbl", _rk.GetString("AppVolumeTotalLbl")))
                _reportParams.Add(New ReportParameter("PageNumberLbl", _rk.GetString("DefaultRdclPageNumberLbl")))

                ' The resource text is a format template whose placeholder gets the owner name,
                ' lowercased and then title-cased in the current culture, so "BLUE RIVER" becomes
                ' "Blue River".
                Dim _copyrightLbl As String = String.Format _
                            (_rk.GetString("DefaultRdclCopyrightLbl"),
                            CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant))
                _reportParams.Add(New ReportParameter("CopyrightLbl", _copyrightLbl))

                ReportViewer1.LocalReport.SetParameters(_reportParams.ToArray)
            End Using

            ' Only the date part of the picker is passed, so a picker set to 10:45 on a given day
            ' queries that day at midnight.
            Dim _VinLpnItemsHistoryVO2 As List(Of VIN_LPNITEMS_HISTORY_VO2) = Me.ServiceMain.VinLpnItemsHistoryVO2GetList(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, Me.DtpDateFrom.Value.Date)

            ' Clearing first keeps repeated searches from stacking extra "DataSet1" and "DataSet2"
            ' sources on the report.
            ReportViewer1.LocalReport.DataSources.Clear()
            Dim _reportDataSource1 As New ReportDataSource("DataSet1", _VinLpnItemsHistoryVO2)
            ReportViewer1.LocalReport.DataSources.Add(_reportDataSource1)

            ' The single owner is wrapped in a one-item list because a report data source is bound
            ' to a collection; this exposes the owner fields as "DataSet2".
            Dim _owner As List(Of SWSecure.LORVAFEN_OWNERS) = New List(Of SWSecure.LORVAFEN_OWNERS)()
            _owner.Add(ctx.Owner)
            Dim _reportDataSource2 As New ReportDataSource("DataSet2", _owner)
            ReportViewer1.LocalReport.DataSources.Add(_reportDataSource2)

            ReportViewer1.LocalReport.Refresh()

            ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' Any failure in the parameters, the service call or the binding ends up here and is
            ' not rethrown, so the form stays open.
            MessageBox.Show("Error, " + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' This runs on both success and error, so the wait cursor set at the start never stays
            ' on.
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Enter in the date picker runs the same search as the button.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles DtpDateFrom.KeyUp
        If e.KeyCode.Equals(Keys.Enter) Then
            RefreshReport(True)
        End If
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Try
            RefreshReport(True)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
