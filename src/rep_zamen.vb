''' <summary>
''' Loads every row of zamenin, ordered by transaction date, when the form opens. It shows them with
''' My.Settings in the report viewer at page width in print layout.
''' </summary>
Public Class rep_zamen
    Dim con As New OleDbConnection
    Private Sub connect()
        ' Close first, because ADO.NET refuses a new ConnectionString while the connection is
        ' open.
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_zamen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        ' zamenin joins each guarantor to its loan row and to the guarantor's own account type.
        cmd.CommandText = "SELECT * FROM zamenin ORDER BY date_tarakonesh"
        cmd.Connection = con
        da.SelectCommand = cmd
        con.Open()
        da.Fill(ds, "zamenin")
        con.Close()
        zameninBindingSource.DataSource = ds
        zameninBindingSource.DataMember = "zamenin"
        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
