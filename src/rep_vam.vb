' Shows a printable local report of one account's rows from tbl_variz_bardasht, matched by the
' account number in LBL_HESAB_NO and a fixed noe_variz text. load_data fills a DataSet through
' OleDb, binds it to the report's binding source, then refreshes the viewer, so LBL_HESAB_NO must
' be set before calling it.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Public Class rep_vam
    Dim con As New OleDbConnection
    Private Sub connect()
        ' Only sets the connection string; load_data opens and closes the connection itself.
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_vam_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub
    Public Sub load_data()
        Dim ds As New DataSet
        Dim sh_hesab As String = Me.LBL_HESAB_NO.Text
        Dim vam As String = "بازپرداخت قسط"
        Call connect()
        ds.Clear()
        Dim cmd1 As New OleDbCommand
        Dim da1 As New OleDbDataAdapter

        cmd1.CommandText = "SELECT * from tbl_variz_bardasht where sh_hesab=@sh_hesab and  noe_variz=@noe_variz order by id desc"
        cmd1.Parameters.Clear()
        ' OleDb binds parameters by position, so these Add calls must follow the order of the
        ' placeholders in the query.
        cmd1.Parameters.Add("@sh_hesab", OleDbType.WChar).Value = sh_hesab.ToString
        cmd1.Parameters.Add("@noe_variz", OleDbType.WChar).Value = vam.ToString
        cmd1.Connection = con
        da1.SelectCommand = cmd1
        da1.SelectCommand.Connection = con
        con.Open()
        Try
            da1.Fill(ds, "tbl_variz_bardasht")
        Finally
            ' Closes the connection even when Fill throws.
            con.Close()
        End Try
        tbl_variz_bardashtBindingSource.DataSource = ds
        tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"


        Me.MySettingsBindingSource.DataSource = My.Settings
        Me.WindowState = FormWindowState.Maximized

        Me.ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ' Runs after binding so the report reads the newly filled rows.
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        vam_search.Show()
    End Sub
End Class
