' Loads every tbl_ghore_keshi row whose vaziat is not "-", sorted by vaziat, into a DataSet and
' binds it through tbl_ghore_keshiBindingSource to a local report in ReportViewer1. The form is
' then maximized and the report is refreshed in print layout.
Imports System.Data.OleDb
Public Class rep_ghore
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_ghore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon

        Dim dt As New DataSet
        Dim cmd As New OleDb.OleDbCommand
        Dim da As New OleDb.OleDbDataAdapter

        Dim vaziat As String = "-"
        connect()
        dt.Clear()
        ' OleDb binds parameters by position, so the one parameter added below fills @vaziat.
        cmd.CommandText = "SELECT * from tbl_ghore_keshi where vaziat<>@vaziat order by vaziat"

        cmd.Parameters.Clear()

        cmd.Parameters.Add("@vaziat", OleDbType.WChar).Value = vaziat.ToString

        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = (con)
        Try
            con.Open()

            da.Fill(dt, "tbl_ghore_keshi")
        Finally
            con.Close()
        End Try
        ' The data sources must be set before RefreshReport so that the report draws the loaded
        ' rows.
        tbl_ghore_keshiBindingSource.DataSource = dt
        tbl_ghore_keshiBindingSource.DataMember = "tbl_ghore_keshi"
        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        Me.WindowState = FormWindowState.Maximized
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
