''' <summary>
''' Moves money from one member account to another: a withdrawal row on the source and a deposit row
''' of the same amount on the destination, as bank_transfer does between the fund's bank accounts.
''' The money stays in the fund, so both rows are on its default bank account.
''' </summary>
Public Class aza_transfer

    Private Sub aza_transfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        lbl_date.Text = main.lbl_date.Text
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

    ' Button1 takes the account selected in the list as the source, Button2 as the destination.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        With DataGridView1.CurrentRow
            If sender Is Button1 Then
                lbl_hesab_1.Text = .Cells("sh_hesab").Value.ToString
                lbl_moshtari_1.Text = .Cells("name").Value & " " & .Cells("family").Value
                lbl_mande.Text = FormatNumber(daftar.mande(lbl_hesab_1.Text), 0)
            Else
                lbl_hesab_2.Text = .Cells("sh_hesab").Value.ToString
                lbl_moshtari_2.Text = .Cells("name").Value & " " & .Cells("family").Value
            End If
        End With
    End Sub

    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        daftar.format_mablagh(txt_mablagh)
    End Sub

    ''' <summary>
    ''' Needs an amount and two different accounts, and refuses an amount above the source's balance.
    ''' </summary>
    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Dim mablagh As Double = daftar.adad(txt_mablagh.Text)
        If mablagh = 0 Or lbl_hesab_1.Text = "---" Or lbl_hesab_2.Text = "---" Or lbl_hesab_1.Text = lbl_hesab_2.Text Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
        ElseIf Math.Abs(mablagh) > daftar.mande(lbl_hesab_1.Text) Then
            MessageBox.Show(daftar.bish_az_mande, msg_str.title_msg_buzz)
        Else
            Try
                Dim tozihat As String = "انتقال بین حساب اعضا" & "-" & txt_tozihat.Text
                daftar.sabt(lbl_hesab_1.Text, lbl_date.Text, mablagh, daftar.bardasht, tozihat, "1", lbl_moshtari_1.Text)
                daftar.sabt(lbl_hesab_2.Text, lbl_date.Text, mablagh, daftar.variz, tozihat, "1", lbl_moshtari_2.Text)
                daftar.load_mande()
                MessageBox.Show("انتقال وجه با موفقیت صورت گرفت", msg_str.title_msg_info)
                lbl_mande.Text = FormatNumber(daftar.mande(lbl_hesab_1.Text), 0)
                txt_mablagh.Text = ""
                txt_tozihat.Text = ""
                load_data()
            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            End Try
        End If
    End Sub
End Class
