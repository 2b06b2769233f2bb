''' <summary>
''' Shares a profit among the member accounts in proportion to their balances: each account with a
''' positive balance gets Fix(profit * its balance / the sum of those balances) as a deposit row. The
''' shares leave the fund's special account 19900098000 as one withdrawal (a fund expense), so the
''' fund's cash stays as it was; what rounding leaves over stays with the fund.
''' </summary>
Public Class sood

    Private Sub sood_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        lbl_date.Text = main.lbl_date.Text
    End Sub

    ' Lists the accounts that share the profit with their share, and shows the sum of the shares.
    Function mohasebe() As DataTable
        Dim dt = daftar.hesab_ha("")
        Dim jam As Double = 0, jam_sahm As Double = 0
        dt.Columns.Add("sahm", GetType(Double))
        For Each satr As DataRow In dt.Select()
            If daftar.adad(satr("mande").ToString) > 0 Then jam += daftar.adad(satr("mande").ToString) Else satr.Delete()
        Next
        dt.AcceptChanges()
        For Each satr As DataRow In dt.Rows
            satr("sahm") = Fix(Math.Abs(daftar.adad(txt_mablagh.Text)) * daftar.adad(satr("mande").ToString) / jam)
            jam_sahm += satr("sahm")
        Next
        DataGridView1.DataSource = dt
        daftar.onvan_ha(DataGridView1)
        DataGridView1.Columns("sahm").HeaderText = "سهم سود"
        DataGridView1.Columns("sahm").DefaultCellStyle.Format = "N0"
        lbl_jam.Text = FormatNumber(jam_sahm, 0)
        Return dt
    End Function

    Private Sub btn_mohasebe_Click(sender As Object, e As EventArgs) Handles btn_mohasebe.Click
        mohasebe()
    End Sub

    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        daftar.format_mablagh(txt_mablagh)
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Try
            Dim dt = mohasebe(), jam As Double = 0
            If daftar.adad(lbl_jam.Text) = 0 Then
                MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
                Exit Sub
            End If
            Dim tozihat As String = "تسهیم سود" & "-" & txt_tozihat.Text
            For Each satr As DataRow In dt.Rows
                If satr("sahm") > 0 Then daftar.sabt(satr("sh_hesab").ToString, lbl_date.Text, satr("sahm"), daftar.variz, tozihat, "1", satr("name") & " " & satr("family"))
                jam += satr("sahm")
            Next
            daftar.sabt(daftar.hesab_sandogh, lbl_date.Text, jam, daftar.bardasht, tozihat, "1", "تسهیم سود")
            daftar.load_mande()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            txt_mablagh.Text = ""
            txt_tozihat.Text = ""
            mohasebe()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub
End Class
