''' <summary>
''' Lists the accounts opened for the member id typed in the box, each joined with the member's own
''' details and ordered by account number. A correlated subquery works out each account's ledger
''' sum. The rows are bound to the report viewer at page width. Load only sets the icon.
''' </summary>
Public Class rep_kholase_daftarche
    Dim con As New OleDbConnection
    Private Sub connect()
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_kholase_daftarche_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        ' Each account of the member in the box, with its balance (the plain sum of its ledger rows).
        cmd.CommandText = "SELECT tbl_moshtari.name, tbl_moshtari.family, tbl_moshtari.pedar, tbl_moshtari.sh_sh, tbl_moshtari.cod_melli, tbl_eftetah.sh_hesab, tbl_eftetah.noe_hesab, tbl_eftetah.date_eftetah, (SELECT Sum(mablagh) FROM tbl_variz_bardasht WHERE tbl_variz_bardasht.sh_hesab = tbl_eftetah.sh_hesab) AS SumOfmablagh, tbl_eftetah.vaziyat FROM tbl_eftetah INNER JOIN tbl_moshtari ON tbl_eftetah.moshtari_id = tbl_moshtari.id WHERE tbl_eftetah.moshtari_id = @moshtari_id ORDER BY tbl_eftetah.sh_hesab"
        ' An account with no ledger rows gets a null SumOfmablagh, because Sum over no rows is
        ' null; the report receives that value unchanged.
        cmd.Parameters.Add("@moshtari_id", OleDbType.WChar).Value = txt_moshtari_id.Text
        cmd.Connection = con
        da.SelectCommand = cmd
        con.Open()
        ' The table name list_hesab must match the DataMember set below, or the binding finds no
        ' rows.
        da.Fill(ds, "list_hesab")
        con.Close()
        list_hesabBindingSource.DataSource = ds
        list_hesabBindingSource.DataMember = "list_hesab"
        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
