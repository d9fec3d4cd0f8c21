' A Windows Forms screen that shows a yearly task-time report in an embedded report viewer,
' filtered by year, task type and user text. The constructor fills localized captions and the two
' filter lists through the service, then both the search button and Enter in the user box call
' RefreshReport. RefreshReport sets localized report parameters, fetches rows for the owner and
' depot of the security context, and binds them together with the owner record. The security
' context given at construction supplies owner and depot for every query and header.
Imports SWMaintenance
Imports SWSecure
Imports System.Globalization
Imports Microsoft.Reporting.WinForms
Public Class TaskTimeYearElapsedForm

    Dim ctx As SecurityContext
    ''' <summary>
    ''' One service instance serves both list loading in SetResources and the report query in
    ''' RefreshReport.
    ''' </summary>
    Dim ServiceMain As IServiceMain = New ServiceMain()
    Dim Item As VMT_ITEMS_VO1
    Dim auxFechaI As DateTime?
    Dim auxFechaF As DateTime?


    Public Sub New(ByRef _ctx As SecurityContext)
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.WindowState = FormWindowState.Maximized

        ctx = _ctx
        ' Must follow InitializeComponent because it writes to designer-created controls, and it
        ' calls the service, so building the form already queries for task types and years.
        SetResources()

    End Sub

    Private Sub TaskTimeYearElapsedForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            ' Runs before any search, so the viewer renders with no parameters or data sources set
            ' yet.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub SetResources()

        Using LangFile As New Resources.ResXResourceSet(My.Resources.langFile)
            GrpSearch.Text = CType(LangFile.GetString("AppSearchGrp"), String)
            Me.Text = CType(LangFile.GetString("TaskTimeYearElpasedReportLbl"), String)
            LblTitle.Text = CType(LangFile.GetString("TaskTimeYearElpasedReportLbl"), String)
            BtnSearch.Text = CType(LangFile.GetString("AppSearchBtn"), String)

            LblUser.Text = CType(LangFile.GetString("AppUserLbl"), String)
            LblTaskType.Text = CType(LangFile.GetString("AppTaskLbl"), String)
            LblPeriod.Text = CType(LangFile.GetString("AppPeriodLbl"), String)

            ' A placeholder "-" entry with ID 0 goes first, so the default selection sends task
            ' type 0 to the report query rather than a real type.
            Dim listTaskClasses As New List(Of VMT_TASK_TYPE_VO1)
            Dim _VmtTaskClasesVO1 As VMT_TASK_TYPE_VO1 = New VMT_TASK_TYPE_VO1()
            _VmtTaskClasesVO1.TTT_NAME = "-"
            _VmtTaskClasesVO1.TTT_ID = 0
            listTaskClasses.Add(_VmtTaskClasesVO1)
            listTaskClasses.AddRange(ServiceMain.LorvafenTaskTimeElapsedGetListTaskType())
            CmbTaskType.DataSource = listTaskClasses
            CmbTaskType.DisplayMember = "TTT_NAME"
            CmbTaskType.ValueMember = "TTT_ID"


            CmbPeriod.DataSource = ServiceMain.QueryYearList()
            CmbPeriod.DisplayMember = "Display"
            CmbPeriod.ValueMember = "Value"
            ' Selects the first year returned; if the year list were empty, setting index 0 would
            ' throw.
            CmbPeriod.SelectedIndex = 0

        End Using
    End Sub


    Private Sub RefreshReport(Initialize As Boolean)

        Try
            Cursor = Cursors.WaitCursor
            ReportViewer1.Visible = True
            ' This name must match the report definition embedded in the assembly.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DALVATRO.TaskTimeYearElapsed.rdlc"

            Using LangFile As New Resources.ResXResourceSet(My.Resources.langFile)

                Dim lstRptPrms As List(Of ReportParameter) = New List(Of ReportParameter)
                lstRptPrms.Add(New ReportParameter("TitleLbl", CType(LangFile.GetString("TaskTimeYearElpasedReportLbl"), String)))
                lstRptPrms.Add(New ReportParameter("DepotLbl", CType(LangFile.GetString("AppDepotLbl"), String)))
                lstRptPrms.Add(New ReportParameter("DepotLblValue", ctx.Depot.DPT_NAME))
                lstRptPrms.Add(New ReportParameter("OwnerLbl", CType(LangFile.GetString("AppOwnerLbl"), String)))
                lstRptPrms.Add(New ReportParameter("OwnerLblValue", ctx.Owner.OWN_NAME))
                lstRptPrms.Add(New ReportParameter("DateProcessLbl", CType(LangFile.GetString("AppDateProcessLbl"), String)))
                lstRptPrms.Add(New ReportParameter("HourProcessLbl", CType(LangFile.GetString("AppHourProcessLbl"), String)))
                lstRptPrms.Add(New ReportParameter("TaskLbl", CType(LangFile.GetString("AppTaskLbl"), String)))
                lstRptPrms.Add(New ReportParameter("UserLbl", CType(LangFile.GetString("AppUserLbl"), String)))

                'Header
                lstRptPrms.Add(New ReportParameter("RatingLbl", CType(LangFile.GetString("AppRatingLbl"), String)))
                lstRptPrms.Add(New ReportParameter("ScaleLbl", CType(LangFile.GetString("AppScaleLbl"), String)))


                lstRptPrms.Add(New ReportParameter("PageNumberLbl", CType(LangFile.GetString("DefaultRdclPageNumberLbl"), String)))
                Dim CopyrightLbl = String.Format(CStr(LangFile.GetString("DefaultRdclCopyrightLbl")), CultureInfo.CurrentCulture.TextInfo.ToTitleCase(ctx.Owner.OWN_NAME.ToLowerInvariant()))
                lstRptPrms.Add(New ReportParameter("CopyrightLbl", CopyrightLbl))

                ' Every name here must be a parameter declared in the report, or SetParameters
                ' throws into the handler below.
                ReportViewer1.LocalReport.SetParameters(lstRptPrms.ToArray())

            End Using

            ' The year goes as a string and the task type as Long, while the user text is passed
            ' as typed, possibly empty.
            Dim lst As List(Of VMT_TASKTIME_YEAR_ELAPSED_VO1) = ServiceMain.LorvafenTaskTimeElapsedGetListYear(ctx.Owner.OWN_ID, ctx.Depot.DPT_ID, CStr(CmbPeriod.SelectedValue), CLng(CmbTaskType.SelectedValue), TxtUser.Text)

            ' Clearing first keeps repeated searches from stacking data sources; the names
            ' DataSet1 and DataSet2 must match the report's datasets.
            ReportViewer1.LocalReport.DataSources.Clear()
            Dim rd As ReportDataSource = New ReportDataSource("DataSet1", lst)
            ReportViewer1.LocalReport.DataSources.Add(rd)

            ' The single owner record is wrapped in a list so it can bind as a collection data
            ' source.
            Dim lstConfig As New List(Of SWSecure.LORVAFEN_OWNERS)
            lstConfig.Add(ctx.Owner)
            Dim rdConfig As ReportDataSource = New ReportDataSource("DataSet2", lstConfig)
            ReportViewer1.LocalReport.DataSources.Add(rdConfig)


            ReportViewer1.LocalReport.Refresh()
            ReportViewer1.RefreshReport()
        Catch ex As Exception

            ' Any failure in parameters, query or binding is shown here, and Finally always
            ' restores the cursor.
            MessageBox.Show("Error, " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        RefreshReport(True)
    End Sub

    Private Sub Search_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtUser.KeyUp

        ' Only Enter, checked on key release, starts a search; other keys just edit the filter.
        If e.KeyCode.Equals(Keys.Enter) Then
            RefreshReport(True)
        End If
    End Sub


End Class
