''' <summary>
''' Lists the rows of tbl_sandoogh_motofareghe whose date_variz lies in the period typed in the two
''' boxes, ordered by date and then id. Load prefills the period with the whole year of main's date.
''' The button loads the rows and shows them in the report viewer.
''' </summary>
Public Class rep_pool_motofareghe
    Dim con As New OleDbConnection
    Private Sub connect()
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_pool_motofareghe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' The first four characters of main's date are its year, so for year Y the boxes get
        ' Y/01/01 and Y/12/30.
        TextBox1.Text = Mid(main.lbl_date.Text, 1, 4) & "/01/01"
        TextBox2.Text = Mid(main.lbl_date.Text, 1, 4) & "/12/30"
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        cmd.CommandText = "SELECT * FROM tbl_sandoogh_motofareghe WHERE date_variz Between @date1 And @date2 ORDER BY date_variz, id"
        ' Bound as text, so Between compares strings; the boxes must keep the zero-padded
        ' year/month/day form for that order to follow the calendar.
        cmd.Parameters.Add("@date1", OleDbType.VarChar).Value = TextBox1.Text
        cmd.Parameters.Add("@date2", OleDbType.VarChar).Value = TextBox2.Text
        cmd.Connection = con
        da.SelectCommand = cmd
        con.Open()
        da.Fill(ds, "tbl_sandoogh_motofareghe")
        con.Close()
        tbl_sandoogh_motofaregheBindingSource.DataSource = ds
        tbl_sandoogh_motofaregheBindingSource.DataMember = "tbl_sandoogh_motofareghe"
        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
