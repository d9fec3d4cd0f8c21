Imports System.Globalization
Imports System.Resources
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Back-order report screen. The service call takes no owner or depot, so the rows are filtered
''' by the search boxes alone; the owner and depot of the security context only head the report.
''' </summary>
Public Class VobBackOrderForm
    ''' <summary>
    ''' Set once in the constructor; its Depot and Owner supply the report header values and the
    ''' DataSet2 row.
    ''' </summary>
    Dim ctx As SWSecure.SecurityContext
    ''' <summary>
    ''' Each form creates its own service instance, and the back-order rows come through it.
    ''' </summary>
    Dim ServiceMain As IServiceMain = New ServiceMain

    ''' <summary>
    ''' Captions are set before the form is shown, from the language file as it stands when the form
    ''' is constructed.
    ''' </summary>
    Public Sub New(ByRef _ctx As SWSecure.SecurityContext)
        ' This call is required by the designer.
        InitializeComponent()
        Me.WindowState = FormWindowState.Maximized
        ctx = _ctx
        SetResources()
    End Sub

    Private Sub SetResources()
        ' The resource set is opened from the language file on each call and disposed when the
        ' Using block ends; a missing key gives Nothing and so an empty caption.
        Using langs As New ResXResourceSet(My.Resources.langFile)
            GrpSearch.Text = langs.GetString("AppSearchGrp")
            Me.Text = langs.GetString("VobBackOrderTitleReportLbl")
            LblTitle.Text = langs.GetString("VobBackOrderTitleReportLbl")
            BtnSearch.Text = langs.GetString("AppSearchBtn")
            LblOboId.Text = langs.GetString("AppOrderLbl")
            LblOrder.Text = langs.GetString("AppOrder")
            LblClient.Text = langs.GetString("AppClientLbl")
            LblStore.Text = langs.GetString("AppWarehouseDestinyLbl")
            LblSku.Text = langs.GetString("AppSkuLbl")
            LblDescription.Text = langs.GetString("AppDescription")
        End Using
    End Sub

    ''' <summary>
    ''' Errors, such as a non-numeric order id, are shown in a message box and not rethrown.
    ''' </summary>
    Private Sub RefreshReport()
        Try
            ' Finally restores the cursor, so an error shown in Catch does not leave the wait
            ' cursor set.
            Cursor = Cursors.WaitCursor
            ' Set before SetParameters, because the parameters belong to this report definition.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.VobBackOrder.rdlc"

            Using langs As New ResXResourceSet(My.Resources.langFile)
                ' Label parameters come from the language file, while the depot and owner values
                ' come from the security context.
                Dim params As New List(Of ReportParameter)
                params.Add(New ReportParameter("TitleLbl", langs.GetString("VobBackOrderTitleReportLbl")))
                params.Add(New ReportParameter("DepotLbl", langs.GetString("AppDepotLbl")))
                params.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                params.Add(New ReportParameter("OwnerLbl", langs.GetString("AppOwnerLbl")))
                params.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                params.Add(New ReportParameter("DateProcessLbl", langs.GetString("AppDateProcessLbl")))
                params.Add(New ReportParameter("HourProcessLbl", langs.GetString("AppHourProcessLbl")))
                params.Add(New ReportParameter("PageNumberLbl", langs.GetString("DefaultRdclPageNumberLbl")))
                params.Add(New ReportParameter("CopyrightLbl", String.Format(langs.GetString("DefaultRdclCopyrightLbl"),
                                                                             CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant()))))
                ReportViewer1.LocalReport.SetParameters(params.ToArray())
            End Using

            ' An empty id box sends 0 (any order); the quantities are not filtered.
            Dim oboId As Long = 0
            If TxtOboId.Text <> "" Then
                ' Convert.ToInt64 throws on text that is not a number or is out of range; Catch
                ' shows the message, and the report keeps its previous data.
                oboId = Convert.ToInt64(TxtOboId.Text)
            End If
            ' The three trailing zeros send no quantity filters, and an empty text box means any
            ' value for its field.
            Dim lst As List(Of VOB_BACKORDER_VO1) = ServiceMain.VobBackOrderGetList(oboId, TxtOrder.Text, TxtClient.Text, TxtStore.Text,
                                                                                    TxtSku.Text, TxtDescription.Text, 0, 0, 0)

            ' Clearing first keeps each search from adding another DataSet1 alongside the previous
            ' one.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", lst))
            ' DataSet2 carries the single owner row, wrapped in a one-item list, for the report's
            ' owner fields.
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", New List(Of SWSecure.LORVAFEN_OWNERS) From {ctx.Owner}))
            ReportViewer1.LocalReport.Refresh()
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show("Error, " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        RefreshReport()
    End Sub

    ''' <summary>
    ''' One handler serves all six search boxes, so pressing Enter in any of them runs the same
    ''' search as the button.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtOboId.KeyUp, TxtOrder.KeyUp, TxtClient.KeyUp, TxtStore.KeyUp, TxtSku.KeyUp, TxtDescription.KeyUp
        If e.KeyCode.Equals(Keys.Enter) Then
            RefreshReport()
        End If
    End Sub
End Class
