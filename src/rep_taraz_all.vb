''' <summary>
''' Rebuilds tbl_taraz_kol as a balance sheet with one row per member, each time the form loads. It
''' reads all members and empties the table. For each member it inserts the name, the father's name,
''' the sum of the member's account rows as assets and the loan plus instalment sums as debt. It
''' then reads the table back and shows it in the report viewer. Every step, jam included, uses the
''' one connection opened in Load; any failure closes it, shows the error and returns before the
''' viewer is set.
''' </summary>
Public Class rep_taraz_all
    Dim con As New OleDbConnection
    Private Sub connect()
        ' Unlike the other report forms this does not close first; it runs once, before the single
        ' Open in Load.
        con.ConnectionString = connectiondb.con_str
    End Sub
    ' The sum of mablagh over the ledger rows that match the condition; "?" markers take the values in order.
    Private Function jam(condition As String, ParamArray values() As Object) As Double
        Dim dt As New DataTable
        ' condition is joined into the SQL unchanged, so callers pass fixed text and give every
        ' value through a marker.
        Dim cmd As New OleDbCommand("SELECT Sum(mablagh) FROM tbl_variz_bardasht WHERE " & condition, con)
        For Each value As Object In values
            cmd.Parameters.AddWithValue("?", value)
        Next
        Dim da As New OleDbDataAdapter
        da.SelectCommand = cmd
        ' Runs on the connection Load opened; an adapter leaves an already open connection open,
        ' so the loop can keep using it.
        da.Fill(dt)
        ' A null sum, which comes from no matching rows, becomes 0; otherwise the sum converts to
        ' Double on return.
        Return If(IsDBNull(dt.Rows(0)(0)), 0, dt.Rows(0)(0))
    End Function
    Private Sub rep_taraz_all_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        cmd.CommandText = "SELECT * FROM tbl_moshtari ORDER BY family, name"
        cmd.Connection = con
        da.SelectCommand = cmd
        Try
            con.Open()
            da.Fill(ds, "tbl_moshtari")
            ' The table is emptied on every load, so it holds only this run's rows.
            cmd.CommandText = "DELETE FROM tbl_taraz_kol"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO tbl_taraz_kol (moshtari, pedar, daraey, bedehi) VALUES (@moshtari, @pedar, @daraey, @bedehi)"
            For Each aza As DataRow In ds.Tables("tbl_moshtari").Rows
                ' As rep_taraz_aza: the member's accounts are k*100000+id followed by more digits (k = 1..9);
                ' loans keep the member id and instalments the loan id in sh_hesab.
                Dim hesab_ha As New List(Of Object)
                For k = 1 To 9
                    ' For id 7 this yields 100007, 200007, and so on up to 900007: nine prefixes,
                    ' one per Like marker.
                    hesab_ha.Add((k * 100000 + aza("id")).ToString)
                Next
                Dim daraey As Double = jam(String.Join(" or ", Enumerable.Repeat("sh_hesab Like ? + '%'", 9)), hesab_ha.ToArray)
                Dim vam As Double = jam("noe_variz = 'پرداخت وام' and sh_hesab = ?", aza("id"))
                ' The one marker value feeds the subquery, which finds this member's loan ids; the
                ' instalment rows are then matched through those ids.
                Dim ghest As Double = jam("noe_variz = 'بازپرداخت قسط' and sh_hesab IN (SELECT id FROM tbl_variz_bardasht WHERE noe_variz = 'پرداخت وام' and sh_hesab = ?)", aza("id"))
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@moshtari", OleDbType.WChar).Value = aza("name") & " " & aza("family")
                cmd.Parameters.Add("@pedar", OleDbType.WChar).Value = aza("pedar").ToString
                cmd.Parameters.Add("@daraey", OleDbType.WChar).Value = daraey
                cmd.Parameters.Add("@bedehi", OleDbType.WChar).Value = vam + ghest
                cmd.ExecuteNonQuery()
            Next
            cmd.CommandText = "SELECT * FROM tbl_taraz_kol ORDER BY id"
            cmd.Parameters.Clear()
            ' The adapter's SelectCommand is cmd, so changing its text makes Fill read back the
            ' rows just inserted.
            da.Fill(ds, "tbl_taraz_kol")
            con.Close()
        Catch ex As Exception
            con.Close()
            MessageBox.Show(msg_str.error_msg, msg_str.title_msg_buzz)
            Exit Sub
        End Try
        tbl_taraz_kolBindingSource.DataSource = ds
        tbl_taraz_kolBindingSource.DataMember = "tbl_taraz_kol"
        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
