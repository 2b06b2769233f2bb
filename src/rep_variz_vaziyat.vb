''' <summary>
''' Shows each member account with the total and the latest date of its deposits in a chosen period.
''' Load prefills the two boxes with the whole year of main's date. The button groups the deposit
''' rows in the period by account and left-joins them to every opened account and its member. The
''' result is bound to the report viewer, sorted by family, name and account.
''' </summary>
Public Class rep_variz_vaziyat
    Dim con As New OleDbConnection
    Private Sub connect()
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_variz_vaziyat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' The first four characters of main's date are its year, so for year Y the period runs
        ' from Y/01/01 to Y/12/30.
        TextBox1.Text = Mid(main.lbl_date.Text, 1, 4) & "/01/01"
        TextBox2.Text = Mid(main.lbl_date.Text, 1, 4) & "/12/30"
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        ' Every member account with the sum and the last date of its deposits in the period; an
        ' account with none in the period has an empty mablagh.
        cmd.CommandText = "SELECT tbl_moshtari.id, tbl_eftetah.sh_hesab, tbl_moshtari.name + ' ' + tbl_moshtari.family AS moshtari, tbl_eftetah.noe_hesab, variz.date_tarakonesh, variz.mablagh FROM (tbl_eftetah INNER JOIN tbl_moshtari ON tbl_eftetah.moshtari_id = tbl_moshtari.id) LEFT JOIN (SELECT sh_hesab, Max(date_tarakonesh) AS date_tarakonesh, Sum(mablagh) AS mablagh FROM tbl_variz_bardasht WHERE noe_variz = 'واریز به حساب' AND date_tarakonesh Between @date1 And @date2 GROUP BY sh_hesab) AS variz ON tbl_eftetah.sh_hesab = variz.sh_hesab ORDER BY tbl_moshtari.family, tbl_moshtari.name, tbl_eftetah.sh_hesab"
        ' The OLE DB provider binds markers by position, so these two Add calls must follow the
        ' order of the markers in the SQL.
        cmd.Parameters.Add("@date1", OleDbType.VarChar).Value = TextBox1.Text
        cmd.Parameters.Add("@date2", OleDbType.VarChar).Value = TextBox2.Text
        cmd.Connection = con
        da.SelectCommand = cmd
        con.Open()
        ' The table holds the joined account rows despite its name; the DataMember below must use
        ' the same name.
        da.Fill(ds, "tbl_variz_bardasht")
        con.Close()
        tbl_variz_bardashtBindingSource.DataSource = ds
        tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"
        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
