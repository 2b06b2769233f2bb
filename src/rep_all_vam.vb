' Lists transactions of one fixed type within a date range, joined with customer details. Load
' seeds the range from the main form's date; the button queries through the shared connection,
' fills a DataSet and binds it to the report viewer.
Imports System.Data.OleDb
Imports System.Data
Imports System.Data.SqlClient
Public Class rep_all_vam
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Only sets the connection string; callers open and close con themselves.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_all_vam_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon

        ' Takes the first four characters as the year, so "1402/05/10" gives "1402/01/01".
        TextBox1.Text = Mid(main.lbl_date.Text, 1, 4) & "/01/01"
        TextBox2.Text = Mid(main.lbl_date.Text, 1, 4) & "/12/30"
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter

        connect()
        ds.Clear()
        ' Dates compare as text, so Between orders correctly only if the bounds and stored dates
        ' share one zero-padded year/month/day format.
        cmd.CommandText = "SELECT tbl_moshtari.name, tbl_moshtari.family, tbl_moshtari.pedar, tbl_moshtari.sh_sh, tbl_moshtari.cod_melli, tbl_variz_bardasht.id, tbl_variz_bardasht.sh_hesab,tbl_variz_bardasht.date_tarakonesh, tbl_variz_bardasht.mablagh, tbl_variz_bardasht.noe_variz, tbl_variz_bardasht.tozihat FROM (tbl_variz_bardasht INNER JOIN tbl_moshtari ON tbl_variz_bardasht.sh_hesab = tbl_moshtari.id) WHERE (tbl_variz_bardasht.noe_variz = 'پرداخت وام') and (((tbl_variz_bardasht.date_tarakonesh) Between @date1 And @date2))"
        cmd.Parameters.Clear()
        ' OleDb binds parameters by position, so they must be added in placeholder order.
        cmd.Parameters.Add("@date1", OleDbType.VarChar).Value = TextBox1.Text
        cmd.Parameters.Add("@date2", OleDbType.VarChar).Value = TextBox2.Text

        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        Try
            da.Fill(ds, "tbl_variz_bardasht")
        Finally
            con.Close()
        End Try
        ' DataMember must match the table name given to Fill.
        rep_all_vamBindingSource.DataSource = ds
        rep_all_vamBindingSource.DataMember = "tbl_variz_bardasht"
        MySettingsBindingSource.DataSource = My.Settings
        Me.WindowState = FormWindowState.Maximized
        ReportViewer1.LocalReport.DisplayName = Me.Text

        Me.ReportViewer1.RefreshReport()
        ReportViewer1.ZoomMode = 1
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

    End Sub
End Class
