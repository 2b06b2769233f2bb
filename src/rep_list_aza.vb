' Loads every row of tbl_moshtari, sorted by family then name, when the form opens, and binds it
' with My.Settings to a maximized ReportViewer in print layout.
Imports System.Data.OleDb
Public Class rep_list_aza

    Dim con As New System.Data.OleDb.OleDbConnection
    Private Sub connect()
        con.ConnectionString = con_str
    End Sub
    Private Sub rep_list_aza_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' Saves the label text into settings before binding, so the report reads the current
        ' value.
        My.Settings.name_gharzolhasane = main.lbl_name_gharzolhasane.Text
        My.Settings.Save()
        Dim dset_M As New DataSet
        Dim oledbcomm As New OleDbCommand
        Dim oleadap As New OleDbDataAdapter
        connect()
        dset_M.Clear()
        oledbcomm.CommandText = "SELECT * From tbl_moshtari order by family , name "
        oledbcomm.Parameters.Clear()
        oledbcomm.Connection = con
        oleadap.SelectCommand = oledbcomm
        oleadap.SelectCommand.Connection = con

        con.Open()
        Try
            oleadap.Fill(dset_M, "tbl_moshtari")
        Finally
            ' Closing here frees the connection even if Fill throws; the exception still escapes
            ' and nothing is bound.
            con.Close()
        End Try
        Me.tbl_moshtariBindingSource.DataSource = dset_M
        ' Must match the table name passed to Fill.
        Me.tbl_moshtariBindingSource.DataMember = "tbl_moshtari"
        Me.MySettingsBindingSource.DataSource = My.Settings
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()

    End Sub


End Class
