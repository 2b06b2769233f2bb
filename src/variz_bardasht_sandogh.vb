''' <summary>
''' The fund's own incomes and expenses: rows on the special account 19900098000, an income as a
''' deposit and an expense as a withdrawal, listed newest first.
''' </summary>
Public Class variz_bardasht_sandogh

    Private Sub variz_bardasht_sandogh_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        lbl_date.Text = main.lbl_date.Text
        Combo_noe_tarakonesh.SelectedIndex = 0
        daftar.load_banks(Combo_bank)
        load_data()
    End Sub

    Sub load_data()
        Try
            DataGridView1.DataSource = daftar.jadval("SELECT * FROM tbl_variz_bardasht WHERE sh_hesab=@sh_hesab ORDER BY id DESC", daftar.hesab_sandogh)
            daftar.onvan_ha(DataGridView1)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub

    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        daftar.format_mablagh(txt_mablagh)
    End Sub

    Private Sub txt_mablagh_Leave(sender As Object, e As EventArgs) Handles txt_mablagh.Leave
        If Combo_noe_tarakonesh.SelectedIndex = 1 Then daftar.hoshdar_sandogh(txt_mablagh.Text)
    End Sub

    ''' <summary>
    ''' The party of the row is stored as its moshtari; with none typed, the row's kind (income or
    ''' expense) is stored there.
    ''' </summary>
    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        If daftar.adad(txt_mablagh.Text) = 0 Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            daftar.sabt(daftar.hesab_sandogh, lbl_date.Text, daftar.adad(txt_mablagh.Text), If(Combo_noe_tarakonesh.SelectedIndex = 0, daftar.variz, daftar.bardasht), txt_tozihat.Text, Combo_bank.SelectedValue.ToString, If(Trim(txt_moshtari.Text) = "", Combo_noe_tarakonesh.Text, txt_moshtari.Text))
            daftar.load_mande()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            txt_mablagh.Text = ""
            txt_moshtari.Text = ""
            txt_tozihat.Text = ""
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub
End Class
