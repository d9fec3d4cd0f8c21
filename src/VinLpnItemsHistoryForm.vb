' Shows a local RDLC report of LPN item history for the current owner and depot over a chosen date
' range. The constructor stores the security context and fills captions from a resource set.
' Pressing the search button, or Enter in either date picker, calls RefreshReport. That method
' reads the two dates, sets the localized report parameters, fetches rows from the service and
' binds them, together with the owner record, as two data sources before rendering.
Imports System.Resources
Imports SWSecure
Imports Microsoft.Reporting.WinForms
Imports System.Globalization

Public Class VinLpnItemsHistoryForm

    'Security Context
    Private ctx As SecurityContext
    'Services object
    Private ServiceMain As IServiceMain = New ServiceMain
    Private Item As VMT_ITEMS_VO1
    ''' <summary>
    ''' The start and end dates are captured at the start of each refresh, so the report parameters
    ''' and the service query use the same values.
    ''' </summary>
    Private auxFechaI As Date?
    Private auxFechaF As Date?

    ''' <summary>
    ''' The context must be set before any refresh, because RefreshReport reads both Owner and Depot
    ''' from it.
    ''' </summary>
    Sub New(ByRef _ctx As SecurityContext)

        ' This call is required by the designer.
        InitializeComponent()
        Me.WindowState = FormWindowState.Maximized
        ctx = _ctx
        ' Add any initialization after the InitializeComponent() call.
        Me.SetResources()
    End Sub

    Private Sub VinLpnItemsHistoryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#Region "Form Methods"
    ''' <summary>
    ''' Captions are read from the resource file named by My.Resources.langFile, and the set is
    ''' disposed as soon as the labels are filled.
    ''' </summary>
    Private Sub SetResources()

        Using rm = New ResXResourceSet(My.Resources.langFile)
            GrpSearch.Text = rm.GetString("AppSearchGrp")
            Me.Text = rm.GetString("LpnItemsHistoryReportLbl")
            LblTitle.Text = rm.GetString("LpnItemsHistoryReportLbl")

            BtnSearch.Text = rm.GetString("AppSearchBtn")
            LblFecha1.Text = rm.GetString("AppStarDate")
            LblFecha2.Text = rm.GetString("AppFinalDate")


        End Using
    End Sub

    Private Overloads Sub RefreshReport(ByVal Initialize As Boolean)
        Try
            ' Date drops the time of day, so a picker value of 3:45 PM on a day becomes midnight
            ' of that same day.
            auxFechaI = DtpDate1.Value.Date
            auxFechaF = DtpDate2.Value.Date
            Me.Cursor = Cursors.WaitCursor
            ReportViewer1.Visible = True

            ' The report definition is an embedded resource, and the parameter names added below
            ' are looked up in it when SetParameters runs.
            ReportViewer1.LocalReport.ReportEmbeddedResource =
                  "DALVATRO.VinLpnItemsHistory.rdlc"
            Using rm = New ResXResourceSet(My.Resources.langFile)

                Dim params = New List(Of ReportParameter)()
                params.Add(New ReportParameter("TitleLbl", rm.GetString("LpnItemsHistoryReportLbl")))
                params.Add(New ReportParameter("DepotLbl", rm.GetString("AppDepotLbl")))
                params.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                params.Add(New ReportParameter("OwnerLbl", rm.GetString("AppOwnerLbl")))
                params.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                params.Add(New ReportParameter("DateProcessLbl", rm.GetString("AppDateProcessLbl")))
                params.Add(New ReportParameter("HourProcessLbl", rm.GetString("AppHourProcessLbl")))
                params.Add(New ReportParameter("DateLbl", rm.GetString("AppDateLbl")))
                params.Add(New ReportParameter("LocationCountLbl", rm.GetString("AppLocationCountLbl")))
                params.Add(New ReportParameter("LpnCountLbl", rm.GetString("AppLpnCountLbl")))
                params.Add(New ReportParameter("SkuCountLbl", rm.GetString("AppSkuCountLbl")))
                params.Add(New ReportParameter("LpiQtySumLbl", rm.GetString("AppLpiQtySumLbl")))
                params.Add(New ReportParameter("MaiPriceSumLbl", rm.GetString("AppMaiPriceSumLbl")))
                params.Add(New ReportParameter("SumLbl", rm.GetString("AppSumLbl")))
                params.Add(New ReportParameter("AvgLbl", rm.GetString("AppAvgLbl")))

                params.Add(New ReportParameter("FechaI", Me.auxFechaI.Value))
                params.Add(New ReportParameter("FechaF", Me.auxFechaF.Value))

                params.Add(New ReportParameter("PageNumberLbl", rm.GetString("DefaultRdclPageNumberLbl")))
                Dim copyright As String = String.Format(rm.GetString("DefaultRdclCopyrightLbl"),
                                                        CultureInfo.CurrentCulture.TextInfo.ToTitleCase(
                                                            ctx.Owner.OWN_NAME.ToLowerInvariant()))
                params.Add(New ReportParameter("CopyrightLbl", copyright))

                ReportViewer1.LocalReport.SetParameters(params.ToArray())
            End Using

            ' The two captured dates are passed as nullable values, and the five trailing zeros
            ' are passed unchanged on every call.
            Dim ds = Me.ServiceMain.VinLpnItemsHistoryGetList(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID,
                                                              Me.auxFechaI, Me.auxFechaF, 0, 0, 0, 0, 0)

            ' Clearing first keeps repeated searches from piling up data sources under the same
            ' names.
            ReportViewer1.LocalReport.DataSources.Clear()
            Dim rd1 As New ReportDataSource("DataSet1", ds)
            ReportViewer1.LocalReport.DataSources.Add(rd1)

            ' The single owner record is wrapped in a one-item list because a ReportDataSource
            ' takes a collection; DataSet2 exposes the owner's fields to the report.
            Dim tmus = New List(Of SWSecure.LORVAFEN_OWNERS)
            tmus.Add(ctx.Owner)
            Dim rd2 As New ReportDataSource("DataSet2", tmus)
            ReportViewer1.LocalReport.DataSources.Add(rd2)

            ReportViewer1.LocalReport.Refresh()
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' Any failure, whether in parameters, the service or rendering, is reported here
            ' instead of being propagated.
            MessageBox.Show("Error, " + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error,
                            MessageBoxDefaultButton.Button1)
        Finally
            ' The Finally block restores the cursor whether the refresh succeeded or failed.
            Me.Cursor = Cursors.Default
        End Try
    End Sub


#End Region


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Me.RefreshReport(True)
    End Sub

    ''' <summary>
    ''' One handler serves both date pickers, and only the Enter key starts a refresh.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles DtpDate1.KeyUp, DtpDate2.KeyUp
        If e.KeyCode.Equals(Keys.Enter) Then
            Me.RefreshReport(True)
        End If
    End Sub

End Class
