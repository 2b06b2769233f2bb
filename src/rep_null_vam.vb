''' <summary>
''' Lists the members who have no loan-payment row in the ledger, sorted by family and then name. It
''' shows them in the report viewer at page width as soon as the form opens.
''' </summary>
Public Class rep_null_vam
    Dim con As New OleDbConnection
    Private Sub connect()
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_null_vam_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        ' A loan row keeps the member id in sh_hesab.
        cmd.CommandText = "SELECT * FROM tbl_moshtari WHERE id NOT IN (SELECT sh_hesab FROM tbl_variz_bardasht WHERE noe_variz = 'پرداخت وام') ORDER BY family, name"
        cmd.Connection = con
        da.SelectCommand = cmd
        con.Open()
        da.Fill(ds, "tbl_moshtari")
        con.Close()
        tbl_moshtariBindingSource.DataSource = ds
        tbl_moshtariBindingSource.DataMember = "tbl_moshtari"
        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
