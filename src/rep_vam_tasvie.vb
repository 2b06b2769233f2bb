''' <summary>
''' Shows the rows of rep_all_vam whose tozihat carries the settled marker, ordered by transaction
''' date. It loads them when the form opens and binds them, with My.Settings, to the report viewer
''' at page width in print layout.
''' </summary>
Public Class rep_vam_tasvie
    Dim con As New OleDbConnection
    Private Sub connect()
        ' Close first, because ADO.NET refuses a new ConnectionString while the connection is
        ' open.
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_vam_tasvie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        ' A settled loan carries the marker that vam_search hides: 'تسویه شده' in its tozihat.
        cmd.CommandText = "SELECT * FROM rep_all_vam WHERE tozihat Like '%تسویه شده%' ORDER BY date_tarakonesh"
        cmd.Connection = con
        da.SelectCommand = cmd
        con.Open()
        da.Fill(ds, "rep_all_vam")
        con.Close()
        rep_all_vamBindingSource.DataSource = ds
        rep_all_vamBindingSource.DataMember = "rep_all_vam"
        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
