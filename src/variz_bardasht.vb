''' <summary>
''' One deposit to or withdrawal from a member's account. The account is clicked in the list of
''' accounts (search by member number, account number or name); the row goes to the ledger with the
''' chosen bank account of the fund.
''' </summary>
Public Class variz_bardasht

    Private Sub variz_bardasht_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        lbl_date.Text = main.lbl_date.Text
        Combo_noe_tarakonesh.SelectedIndex = 0
        daftar.load_banks(Combo_bank)
        load_data()
    End Sub

    Sub load_data()
        Try
            DataGridView1.DataSource = daftar.hesab_ha(txt_jostoju.Text)
            daftar.onvan_ha(DataGridView1)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub

    Private Sub txt_jostoju_TextChanged(sender As Object, e As EventArgs) Handles txt_jostoju.TextChanged
        load_data()
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        With DataGridView1.Rows(e.RowIndex)
            lbl_sh_hesab.Text = .Cells("sh_hesab").Value.ToString
            lbl_moshtari.Text = .Cells("name").Value & " " & .Cells("family").Value
        End With
        lbl_mande.Text = FormatNumber(daftar.mande(lbl_sh_hesab.Text), 0)
        btn_print.Enabled = True
    End Sub

    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        daftar.format_mablagh(txt_mablagh)
    End Sub

    Private Sub txt_mablagh_Leave(sender As Object, e As EventArgs) Handles txt_mablagh.Leave
        If Combo_noe_tarakonesh.Text = daftar.bardasht Then daftar.hoshdar_sandogh(txt_mablagh.Text)
    End Sub

    ''' <summary>
    ''' Refuses an empty amount or no chosen account, and a withdrawal above the account's balance.
    ''' </summary>
    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Dim mablagh As Double = daftar.adad(txt_mablagh.Text)
        If mablagh = 0 Or lbl_sh_hesab.Text = "---" Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
        ElseIf Combo_noe_tarakonesh.Text = daftar.bardasht And Math.Abs(mablagh) > daftar.mande(lbl_sh_hesab.Text) Then
            MessageBox.Show(daftar.bish_az_mande, msg_str.title_msg_buzz)
        Else
            Try
                daftar.sabt(lbl_sh_hesab.Text, lbl_date.Text, mablagh, Combo_noe_tarakonesh.Text, txt_tozihat.Text, Combo_bank.SelectedValue.ToString, lbl_moshtari.Text)
                daftar.load_mande()
                MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
                lbl_mande.Text = FormatNumber(daftar.mande(lbl_sh_hesab.Text), 0)
                txt_mablagh.Text = ""
                txt_tozihat.Text = ""
                load_data()
            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Prints the passbook line of the chosen account: this window is minimised while the report is
    ''' open, and the report restores it when it closes.
    ''' </summary>
    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        rep_daftarche_hesab.LBL_HESAB_NO.Text = lbl_sh_hesab.Text
        rep_daftarche_hesab.lbl_moshtari.Text = lbl_moshtari.Text
        Me.WindowState = FormWindowState.Minimized
        rep_daftarche_hesab.Show()
        rep_daftarche_hesab.load_data()
    End Sub
End Class
