' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer renderer, which Mono lacks): only the
' members the forms call. No .rdlc is rendered; RefreshReport shows the rows of each of the report's
' data sources in a grid, so a report can be read on screen.

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
        Public Property DisplayName As String
    End Class

    Public Class ReportViewer
        Inherits Control

        Public ReadOnly Property LocalReport As New LocalReport
        Public Property ZoomMode As ZoomMode
        Public Property DocumentMapWidth As Integer
        Public Property DisplayMode As DisplayMode

        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
            DisplayMode = mode
        End Sub

        Public Sub RefreshReport()
            Controls.Clear()
            For Each source As ReportDataSource In LocalReport.DataSources
                Dim grid As New DataGridView With {.Name = source.Name, .Dock = DockStyle.Top, .ReadOnly = True,
                    .AllowUserToAddRows = False, .Height = Height \ LocalReport.DataSources.Count, .DataSource = source.Value}
                Controls.Add(grid)
                grid.BringToFront()
            Next
        End Sub
    End Class
End Namespace
