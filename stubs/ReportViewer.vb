' Stands in for Microsoft.Reporting.WinForms, the report viewer and renderer, which can't be had here. A plain
' stand-in: it reads no report definition (.rdlc) and lays out no report. RefreshReport shows the title parameter
' ("TitleLbl") and the rows of the data source "DataSet1" (a list or a DataTable) in a read-only grid.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Title As New Label With {.Dock = DockStyle.Top, .Font = New Font(SystemFonts.DefaultFont, FontStyle.Bold)}
        Public ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}

        Public Sub New()
            Controls.Add(Grid)
            Controls.Add(Title)
        End Sub

        Public Sub RefreshReport()
            Dim text As String = Nothing
            LocalReport.Parameters.TryGetValue("TitleLbl", text)
            Title.Text = text
            Dim rows = LocalReport.DataSources.Find(Function(d) d.Name = "DataSet1")
            Grid.DataSource = If(rows Is Nothing, Nothing, rows.Value)
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        ' The values set, by parameter name.
        Public ReadOnly Property Parameters As New Dictionary(Of String, String)

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each p In parameters
                Me.Parameters(p.Name) = p.Value
            Next
        End Sub

        Public Sub Refresh()
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportParameter
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As String

        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

End Namespace
