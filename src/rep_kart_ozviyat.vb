''' <summary>
''' Prints a membership card for the member whose id is typed in the box. Load only sets the icon.
''' The button copies the fund name into My.Settings, saves it, loads that member's tbl_moshtari row
''' and binds the row and the settings to the report viewer at full page.
''' </summary>
Public Class rep_kart_ozviyat
    Dim con As New OleDbConnection
    Private Sub connect()
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_kart_ozviyat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The card shows the fund name through the report's DataSet2 (My.Settings).
        My.Settings.name_gharzolhasane = main.lbl_name_gharzolhasane.Text
        My.Settings.Save()
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        cmd.CommandText = "SELECT * FROM tbl_moshtari WHERE id = @id"
        ' The id is bound as text; an id that matches no row leaves the table empty and the card
        ' without member data.
        cmd.Parameters.Add("@id", OleDbType.WChar).Value = txt_moshtari_id.Text
        cmd.Connection = con
        da.SelectCommand = cmd
        con.Open()
        da.Fill(ds, "tbl_moshtari")
        con.Close()
        tbl_moshtariBindingSource.DataSource = ds
        tbl_moshtariBindingSource.DataMember = "tbl_moshtari"
        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
