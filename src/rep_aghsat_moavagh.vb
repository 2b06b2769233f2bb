''' <summary>
''' Loads the aghsat_moavagh rows whose date_sarresid lies between main's date label and a fixed
''' bound. It sorts them by that date and binds them, with My.Settings, to the report viewer. The
''' report is shown in print layout at page width as soon as the form opens.
''' </summary>
Public Class rep_aghsat_moavagh
    Dim con As New OleDbConnection
    Private Sub connect()
        ' Closing first lets the connection string be set again, because ADO.NET refuses a new
        ' ConnectionString on an open connection. Close on a closed connection does nothing.
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_aghsat_moavagh_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        ' The unpaid instalments due by today, with the dashboard's bounds (load_moavaghat).
        cmd.CommandText = "SELECT * FROM aghsat_moavagh WHERE date_sarresid Between @date1 And @date2 ORDER BY date_sarresid"
        ' Both bounds are bound as text, so Between compares strings, and the order matches dates
        ' only while both keep the zero-padded year/month/day form.
        cmd.Parameters.Add("@date1", OleDbType.VarChar).Value = main.lbl_date.Text
        cmd.Parameters.Add("@date2", OleDbType.VarChar).Value = "1302/12/12"
        cmd.Connection = con
        da.SelectCommand = cmd
        con.Open()
        da.Fill(ds, "aghsat_moavagh")
        con.Close()
        aghsat_moavaghBindingSource.DataSource = ds
        aghsat_moavaghBindingSource.DataMember = "aghsat_moavagh"
        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
