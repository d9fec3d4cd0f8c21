' Shows a packing-list report in a local ReportViewer, filtered by client, transport and invoice
' text. The constructor keeps the caller's security context and fills the form's captions from the
' language resource file. The search button checks that a transport number was entered and then
' calls RefreshReport. RefreshReport sets the report's captions as parameters, fetches rows from
' the service using the three text boxes, and binds those rows and the context's owner as two data
' sources. The customer button opens a lookup dialog and copies a ship-to name into the client box
' through the shared field o.
Imports DALVATRO.ServiceMain
Imports Microsoft.Reporting.WinForms
Imports SWSecure

Public Class QueryVobPackingListCxsForm

  ''' <summary>
  ''' Set in the constructor; RefreshReport reads the owner's name and id from it, and it is passed
  ''' on to the customer lookup form.
  ''' </summary>
  Private ctx As SecurityContext
  ''' <summary>
  ''' Service created with the form; RefreshReport fetches the report rows from it.
  ''' </summary>
  Private ServiceMain As IServiceMain = New ServiceMain
  ''' <summary>
  ''' Holds the ship-to name picked in the customer lookup before it is copied into TxtClient.
  ''' </summary>
  Private o As New VOB_PACKING_LIST_CXS_VO1

  Public Sub New(ByRef _ctx As SecurityContext)

    ' This call is required by the designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    Me.WindowState = FormWindowState.Maximized
    Me.ctx = _ctx

    ' Runs after InitializeComponent because it writes captions into controls the designer
    ' creates.
    SetResources()

  End Sub

  Private Sub QueryVobPackingListCxsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Try

      ' Draws the viewer as it stands at load; rows and parameters are bound later, when
      ' RefreshReport runs after a search.
      Me.ReportViewer1.RefreshReport()

    Catch ex As Exception
      Throw ex
    Finally
    End Try
  End Sub

  Private Sub SetResources()

    Using langFile As System.Resources.ResXResourceSet = New System.Resources.ResXResourceSet(My.Resources.langFile)

      ' Each caption is read by key from the embedded resource set; the title key serves both the
      ' window caption and the title label.
      GrpSearch.Text = langFile.GetString("AppSearchGrp")
      Me.Text = langFile.GetString("VobPackingListCxsTitleLbl")
      LblTitle.Text = langFile.GetString("VobPackingListCxsTitleLbl")

      BtnSearch.Text = langFile.GetString("AppSearchBtn")

      LblClient.Text = langFile.GetString("AppClientLbl")
      LblTransport.Text = langFile.GetString("AppTransportNoLbl")
      LblInvoice.Text = langFile.GetString("AppInvoiceNoLbl")

    End Using

  End Sub

  Private Sub RefreshReport(ByVal Initialize As Boolean)

    Try

      'REPORT
      Me.Cursor = Cursors.WaitCursor
      Me.ReportViewer1.Visible = True
      ' The report definition is chosen by embedded resource name and is set before the parameters
      ' that must exist in it.
      Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.Report1.rdlc"

      Using langFile As System.Resources.ResXResourceSet = New System.Resources.ResXResourceSet(My.Resources.langFile)
        ' Every parameter name added here must match one declared in the report definition.
        Dim reportParameters As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("TitleLbl", langFile.GetString("VobPackingListCxsTitleLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("DepotLbl", langFile.GetString("AppDepotLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("OwnerLbl", langFile.GetString("AppOwnerLbl")))
        ' The owner's name and id come from the security context rather than the resource file.
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("DateProcessLbl", langFile.GetString("AppDateProcessLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("HourProcessLbl", langFile.GetString("AppHourProcessLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("NitOwnerLbl", langFile.GetString("AppNitLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("NitOwnerLblValue", ctx.Owner.OWN_UID))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("NitDepotLbl", langFile.GetString("AppNitLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("AddressLbl", langFile.GetString("AppAddressLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("PurchaseOrdersLbl", langFile.GetString("AppPurchaseOrdersLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("InvoiceNoLbl", langFile.GetString("AppInvoiceNoLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("InvoicedUnitsLbl", langFile.GetString("AppInvoicedUnitsLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("ShipToCodeLbl", langFile.GetString("AppCodeLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("ShipToNameLbl", langFile.GetString("AppDepotLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("CaseCountLbl", langFile.GetString("CaseCountLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("OCLbl", langFile.GetString("AppOCLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("InvoiceLbl", langFile.GetString("AppInvoiceLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("DateInvoiceLbl", langFile.GetString("AppDateInvoiceLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("DateExpiryLbl", langFile.GetString("AppDateExpiryLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("DateMinLbl", langFile.GetString("AppDateMinLbl")))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("PageNumberLbl", langFile.GetString("DefaultRdclPageNumberLbl")))


        Dim Copyright As String = String.Format(langFile.GetString("DefaultRdclCopyrightLbl"), Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant))
        reportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("CopyrightLbl", Copyright))

        Me.ReportViewer1.LocalReport.SetParameters(reportParameters.ToArray())
      End Using

      ' The three boxes are passed as typed; the search handler only ensures the transport box is
      ' not empty.
      Dim vobPackingListCxs As List(Of VOB_PACKING_LIST_CXS_VO1) = ServiceMain.VobPackingListCxsGetList(Me.TxtClient.Text, Me.TxtTransport.Text, Me.TxtInvoice.Text)

      ' Clearing first keeps a repeated search from adding data sources beside the earlier ones.
      Me.ReportViewer1.LocalReport.DataSources.Clear()
      ' The names DataSet1 and DataSet2 must match the report's dataset names; the second carries
      ' a one-item list holding the context's owner.
      Dim rdsu As New ReportDataSource("DataSet1", vobPackingListCxs)
      Me.ReportViewer1.LocalReport.DataSources.Add(rdsu)

      Dim owners As New List(Of SWSecure.LORVAFEN_OWNERS)
      owners.Add(ctx.Owner)
      Dim rdo As New ReportDataSource("DataSet2", owners)
      Me.ReportViewer1.LocalReport.DataSources.Add(rdo)

      Me.ReportViewer1.LocalReport.Refresh()
      Me.ReportViewer1.RefreshReport()

    Catch ex As Exception
      ' Any failure while building or filling the report is shown to the user instead of being
      ' passed up, and the Finally block restores the cursor either way.
      MessageBox.Show("Error, " + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click

    ' A blank transport stops the search with a localized message; client and invoice may be left
    ' empty.
    If Me.TxtTransport.Text = String.Empty Then
      MessageBox.Show(Util.GetResxMessage("VobPackingListCxsValidateTransport"), Util.GetResxMessage("AppError"), MessageBoxButtons.OK, MessageBoxIcon.Error)
      Exit Sub
    End If

    Me.RefreshReport(True)

  End Sub

  Private Sub BtnCustomer_Click(sender As Object, e As EventArgs) Handles BtnCustomer.Click
    Try
      Using lorvafenCustomerForm As DALVATRO.QueryLorvafenCustomerForm = New QueryLorvafenCustomerForm(ctx)
        Dim customer As VOB_PACKING_LIST_CXS_VO1 = lorvafenCustomerForm.ShowDialog()
        ' Leaves the client box unchanged when the dialog yields nothing or is not confirmed with
        ' OK.
        If customer Is Nothing OrElse lorvafenCustomerForm.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub

        o.OBO_SHIPTO_NAME = customer.OBO_SHIPTO_NAME
        TxtClient.Text = o.OBO_SHIPTO_NAME
      End Using

    Catch ex As Exception
      MessageBox.Show(ex.Message)
      Exit Sub
    Finally
    End Try
  End Sub

End Class
