''' <summary>
''' Corrects one member account's transactions, as eslahe_kol does for all of them: click the account,
''' double-click one of its rows, then save the corrected row (its sign follows its type and its note
''' gets the edited marker) or delete it.
''' </summary>
Public Class eslahiye

    Private Sub eslahiye_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' Selecting the first type makes sure the save always has a transaction type to sign the
        ' amount by.
        Combo_noe_tarakonesh.SelectedIndex = 0
        ' The banks must be loaded before a transaction row is double-clicked, because that
        ' handler looks for the row's bank id among the combo items.
        daftar.load_banks(Combo_bank)
        load_data()
    End Sub

    Sub load_data()
        Try
            ' Searches by member number, start of account number, or part of a name or family
            ' name. Each account row also carries its balance.
            DataGridView1.DataSource = daftar.hesab_ha(txt_jostoju.Text)
            daftar.onvan_ha(DataGridView1)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub

    Sub load_tarakonesh()
        ' Newest transactions come first. The edit fields and lbl_id are cleared, so save and
        ' delete need a fresh double-click.
        DataGridView2.DataSource = daftar.jadval("SELECT * FROM tbl_variz_bardasht WHERE sh_hesab=@sh_hesab ORDER BY id DESC", lbl_sh_hesab.Text)
        daftar.onvan_ha(DataGridView2)
        lbl_id.Text = ""
        txt_mablagh.Text = ""
        txt_tozihat.Text = ""
    End Sub

    Private Sub txt_jostoju_TextChanged(sender As Object, e As EventArgs) Handles txt_jostoju.TextChanged
        ' Every keystroke runs the account search again.
        load_data()
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ' The cell is read by column name, so it does not depend on the column order of hesab_ha.
        lbl_sh_hesab.Text = DataGridView1.Rows(e.RowIndex).Cells("sh_hesab").Value.ToString
        load_tarakonesh()
    End Sub

    Private Sub DataGridView2_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        With DataGridView2.Rows(e.RowIndex)
            lbl_id.Text = .Cells("id").Value.ToString
            lbl_date.Text = .Cells("date_tarakonesh").Value.ToString
            ' The amount is shown without its sign; saving derives the sign again from the chosen
            ' type. For example, a stored -250000 appears as 250000, and the TextChanged handler
            ' then shows 250,000.
            txt_mablagh.Text = Math.Abs(daftar.adad(.Cells("mablagh").Value.ToString))
            Combo_noe_tarakonesh.Text = .Cells("noe_variz").Value.ToString
            txt_tozihat.Text = .Cells("tozihat").Value.ToString
            For Each bank As DataRowView In Combo_bank.Items
                ' The bank is chosen by matching its id. If no bank matches, the combo keeps its
                ' previous choice.
                If bank("id").ToString = .Cells("tbl_bank_name_id").Value.ToString Then Combo_bank.SelectedItem = bank
            Next
        End With
    End Sub

    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        ' Regrouping changes the text, which raises TextChanged again. The second pass finds the
        ' same text and does nothing further.
        daftar.format_mablagh(txt_mablagh)
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        ' adad returns 0 for empty or non-numeric text, so this also refuses an amount that is not
        ' a number.
        If lbl_id.Text = "" Or daftar.adad(txt_mablagh.Text) = 0 Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Exit Sub
        End If
        ' An empty note still gets the edited marker.
        If txt_tozihat.Text = "" Then txt_tozihat.Text = "*سند اصلاح شده*"
        Try
            ' The values follow the placeholders' order. Removing the marker before appending it
            ' keeps exactly one marker after repeated edits: a note "x" followed by the marker
            ' becomes "x" and then "x" followed by the marker again.
            daftar.ejra("update tbl_variz_bardasht set date_tarakonesh=@date_tarakonesh,mablagh=@mablagh,noe_variz=@noe_variz,tbl_bank_name_id=@tbl_bank_name_id,tozihat=@tozihat where id=@id",
                        lbl_date.Text, daftar.ba_alamat(daftar.adad(txt_mablagh.Text), Combo_noe_tarakonesh.Text), Combo_noe_tarakonesh.Text, Combo_bank.SelectedValue,
                        Replace(txt_tozihat.Text, "*سند اصلاح شده*", "") & "*سند اصلاح شده*", lbl_id.Text)
            ' Changing a ledger amount changes the fund balance shown on both dashboards.
            daftar.load_mande()
            MessageBox.Show(msg_str.edit_msg, msg_str.title_msg_info)
            load_tarakonesh()
            ' Reloading the accounts grid refreshes its balance column, because each balance is
            ' recomputed from the ledger.
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        If lbl_id.Text = "" Then Exit Sub
        ' 1 is the OK result of MsgBox.
        If MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz) = 1 Then
            Try
                ' A balance is the sum of its ledger rows, so removing the row removes its amount
                ' from the balance.
                daftar.ejra("delete from tbl_variz_bardasht where id=@id", lbl_id.Text)
                daftar.load_mande()
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_buzz)
                load_tarakonesh()
                load_data()
            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            End Try
        End If
    End Sub
End Class
