Imports System.Globalization
Imports System.Resources
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Contract manufacturing (maquila) order lines report screen. The service call takes the owner of
''' the security context but no depot.
''' </summary>
Public Class MaquilaOrdersForm
    ''' <summary>
    ''' The context handed in at construction. RefreshReport reads its Depot and Owner on every
    ''' search, so a Nothing Depot or Owner ends in the error box.
    ''' </summary>
    Dim ctx As SWSecure.SecurityContext
    Dim ServiceMain As IServiceMain = New ServiceMain

    Public Sub New(ByRef _ctx As SWSecure.SecurityContext)
        ' This call is required by the designer.
        InitializeComponent()
        Me.WindowState = FormWindowState.Maximized
        ctx = _ctx
        ' Captions are set here, after InitializeComponent has created the controls they are
        ' written to.
        SetResources()
    End Sub

    Private Sub SetResources()
        Using langs As New ResXResourceSet(My.Resources.langFile)
            GrpSearch.Text = langs.GetString("AppSearchGrp")
            Me.Text = langs.GetString("MaquilaOrdersTitleReportLbl")
            LblTitle.Text = langs.GetString("MaquilaOrdersTitleReportLbl")
            BtnSearch.Text = langs.GetString("AppSearchBtn")
            LblSku.Text = langs.GetString("AppSkuLbl")
            LblDescription.Text = langs.GetString("AppDescription")
            LblReference.Text = langs.GetString("AppReferenceLbl")
            LblReference2.Text = langs.GetString("AppReference2Lbl")
            LblNotes.Text = langs.GetString("AppNotesLbl")
        End Using
    End Sub

    ''' <summary>
    ''' Errors are shown in a message box and not rethrown.
    ''' </summary>
    Private Sub RefreshReport()
        Try
            Cursor = Cursors.WaitCursor
            ' Set before SetParameters, because the parameters belong to this report definition.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.MaquilaOrders.rdlc"

            Using langs As New ResXResourceSet(My.Resources.langFile)
                Dim params As New List(Of ReportParameter)
                params.Add(New ReportParameter("TitleLbl", langs.GetString("MaquilaOrdersTitleReportLbl")))
                params.Add(New ReportParameter("DepotLbl", langs.GetString("AppDepotLbl")))
                params.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                params.Add(New ReportParameter("OwnerLbl", langs.GetString("AppOwnerLbl")))
                params.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                params.Add(New ReportParameter("DateProcessLbl", langs.GetString("AppDateProcessLbl")))
                params.Add(New ReportParameter("HourProcessLbl", langs.GetString("AppHourProcessLbl")))
                params.Add(New ReportParameter("PageNumberLbl", langs.GetString("DefaultRdclPageNumberLbl")))
                ' The owner name is lowercased first because ToTitleCase leaves all-capital words
                ' unchanged: "NORTH FARMS" would stay as it is, while "north farms" becomes "North
                ' Farms".
                params.Add(New ReportParameter("CopyrightLbl", String.Format(langs.GetString("DefaultRdclCopyrightLbl"),
                                                                             CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant()))))
                ReportViewer1.LocalReport.SetParameters(params.ToArray())
            End Using

            ' Only the owner id goes out, no depot. The rows can therefore span depots, although
            ' the header names the context's depot. The five boxes are passed as typed, untrimmed.
            Dim lst As List(Of VOB_OUTBOUND_ORDERLINES_VO5) = ServiceMain.MaquilaOrdersGetList(ctx.Owner.OWN_ID, TxtSku.Text, TxtDescription.Text,
                                                                                               TxtReference.Text, TxtReference2.Text, TxtNotes.Text)

            ' Cleared first so that repeated searches don't stack a second DataSet1 and DataSet2.
            ' The names must match the datasets declared in MaquilaOrders.rdlc.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", lst))
            ' DataSet2 is a one-row list holding just the context's owner, for the report's owner
            ' fields.
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", New List(Of SWSecure.LORVAFEN_OWNERS) From {ctx.Owner}))
            ' Both refreshes come after the data sources are replaced, so the viewer renders the
            ' new rows.
            ReportViewer1.LocalReport.Refresh()
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show("Error, " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' Finally puts the cursor back whether the search succeeded or the error box was
            ' shown.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        RefreshReport()
    End Sub

    ''' <summary>
    ''' One handler serves all five boxes. Releasing Enter in any of them runs the same search as
    ''' the button.
    ''' </summary>
    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtSku.KeyUp, TxtDescription.KeyUp, TxtReference.KeyUp, TxtReference2.KeyUp, TxtNotes.KeyUp
        If e.KeyCode.Equals(Keys.Enter) Then
            RefreshReport()
        End If
    End Sub
End Class
