' When the form loads, it reads the tbl_daftar_aghsat rows whose tbl_variz_bardasht_id matches the
' text of daftarche_aghsat.lbl_vam_no, ordered by date_sarresid. It sums column 3 over the rows
' whose column 6 holds a fixed status text and stores the total in My.Settings.mande_hesab. Both
' the rows and My.Settings are then bound to ReportViewer1. connect only resets the shared
' connection, so the load handler opens and closes it itself.
Imports System.Data.OleDb
Public Class rep_daftarche_ghest
    Dim con As New OleDbConnection


    Private Sub connect()

        ' Closing first lets ConnectionString be reassigned, because OleDb does not allow changing
        ' it while the connection is open.
        con.Close()
        con.ConnectionString = con_str

    End Sub
    Private Sub rep_kart_ghest_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Icon = main.Icon
        Dim dsC As New DataSet
        Dim cmdC As New OleDbCommand
        Dim da As New OleDbDataAdapter

        Call connect()
        dsC.Clear()

        cmdC.CommandText = "SELECT * From tbl_daftar_aghsat where tbl_variz_bardasht_id=@tbl_variz_bardasht_id order by date_sarresid"
        cmdC.Parameters.Clear()
        ' OleDb binds parameters by position, not by name, and the value is taken as text from the
        ' other form's label.
        cmdC.Parameters.Add("@tbl_variz_bardasht_id", OleDbType.WChar).Value = daftarche_aghsat.lbl_vam_no.Text


        cmdC.Connection = con
        da.SelectCommand = cmdC
        da.SelectCommand.Connection = con


        con.Open()
        da.Fill(dsC, "tbl_daftar_aghsat")


        con.Close()
        Dim j As Double = 0
        ' If rows with column 3 values 100 and 250 are both marked, j becomes 350; if no rows come
        ' back, j stays 0.
        For i = 0 To dsC.Tables(0).Rows.Count - 1

            If dsC.Tables(0).Rows(i).Item(6) = "پرداخت شده" Then

                j += dsC.Tables(0).Rows(i).Item(3)
            End If
        Next
        ' The total is saved before My.Settings is bound to MySettingsBindingSource, so the report
        ' can read it through that source.
        My.Settings.mande_hesab = j
        tbl_daftar_aghsatBindingSource.DataSource = dsC
        tbl_daftar_aghsatBindingSource.DataMember = "tbl_daftar_aghsat"


        MySettingsBindingSource.DataSource = My.Settings

        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth


        WindowState = FormWindowState.Maximized
        ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
