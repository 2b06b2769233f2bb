''' <summary>
''' Rebuilds tbl_rep_vam_jari with the loans that are still open, each time the form loads. It reads
''' each unsettled loan with its member's name and its repayment sum, then empties the table. It
''' inserts one numbered row per loan with the amount, the repaid sum and the remainder, then reads
''' the table back for the report viewer. All steps share one connection opened once. On any failure
''' it closes the connection, shows the error and returns without showing the report.
''' </summary>
Public Class rep_vam_jari
    Dim con As New OleDbConnection
    Private Sub connect()
        ' No Close here; it runs once, before the single Open in Load.
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_vam_jari_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        ' Loans not marked settled (vam_search's rule); baz sums the instalment rows, which keep the
        ' loan's id in sh_hesab. Loans are stored negative.
        cmd.CommandText = "SELECT tbl_variz_bardasht.id, tbl_moshtari.name + ' ' + tbl_moshtari.family AS moshtari, tbl_variz_bardasht.date_tarakonesh, tbl_variz_bardasht.mablagh, (SELECT Sum(ghest.mablagh) FROM tbl_variz_bardasht AS ghest WHERE ghest.sh_hesab = tbl_variz_bardasht.id AND ghest.noe_variz = 'بازپرداخت قسط') AS baz FROM tbl_variz_bardasht INNER JOIN tbl_moshtari ON tbl_variz_bardasht.sh_hesab = tbl_moshtari.id WHERE tbl_variz_bardasht.noe_variz = 'پرداخت وام' AND tbl_variz_bardasht.tozihat NOT Like '%تسویه شده%' ORDER BY tbl_variz_bardasht.date_tarakonesh"
        cmd.Connection = con
        da.SelectCommand = cmd
        Try
            con.Open()
            da.Fill(ds, "vam")
            cmd.CommandText = "DELETE FROM tbl_rep_vam_jari"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO tbl_rep_vam_jari (radif, moshtari, tarikh, mablagh, baz, mande) VALUES (@radif, @moshtari, @tarikh, @mablagh, @baz, @mande)"
            ' radif numbers the rows 1, 2, 3 and so on, in the date_tarakonesh order the query
            ' returns.
            Dim radif As Integer = 0
            For Each vam As DataRow In ds.Tables("vam").Rows
                radif += 1
                ' Flips the stored sign so the loan shows positive; for example, -5000000 becomes
                ' 5000000.
                Dim mablagh As Double = -1 * vam("mablagh")
                ' A loan with no instalments gets a null baz from the subquery's Sum, which is
                ' taken as 0.
                Dim baz As Double = If(IsDBNull(vam("baz")), 0, vam("baz"))
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@radif", OleDbType.WChar).Value = radif.ToString
                cmd.Parameters.Add("@moshtari", OleDbType.WChar).Value = vam("moshtari").ToString
                cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = vam("date_tarakonesh").ToString
                cmd.Parameters.Add("@mablagh", OleDbType.WChar).Value = mablagh
                cmd.Parameters.Add("@baz", OleDbType.WChar).Value = baz
                ' The remainder is the loan less its repayments; for example, 5000000 with 2000000
                ' repaid gives 3000000.
                cmd.Parameters.Add("@mande", OleDbType.WChar).Value = mablagh - baz
                cmd.ExecuteNonQuery()
            Next
            cmd.CommandText = "SELECT * FROM tbl_rep_vam_jari ORDER BY id"
            cmd.Parameters.Clear()
            ' The adapter's command is cmd, so this Fill reads back the rows just inserted.
            da.Fill(ds, "tbl_rep_vam_jari")
            con.Close()
        Catch ex As Exception
            con.Close()
            MessageBox.Show(msg_str.error_msg, msg_str.title_msg_buzz)
            Exit Sub
        End Try
        tbl_rep_vam_jariBindingSource.DataSource = ds
        tbl_rep_vam_jariBindingSource.DataMember = "tbl_rep_vam_jari"
        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
