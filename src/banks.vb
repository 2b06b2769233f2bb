''' <summary>
''' The fund's bank accounts (tbl_bank_name): "جدید" then save adds one; a clicked row is saved as
''' edited or deleted. An account the ledger uses is not deleted, since its rows would point at nothing.
''' </summary>
Public Class banks

    Private Sub banks_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
    End Sub

    Sub load_data()
        Try
            DataGridView1.DataSource = daftar.jadval("SELECT * FROM tbl_bank_name ORDER BY id")
            daftar.onvan_ha(DataGridView1)
            ' Clears the edit fields after every reload, so after a save or a delete the form is
            ' back in new-entry mode with lbl_id empty.
            btn_new_Click(Nothing, Nothing)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub

    ''' <summary>
    ''' An empty lbl_id is what btn_save reads as "insert a new account" and what btn_del reads as
    ''' "nothing selected".
    ''' </summary>
    Private Sub btn_new_Click(sender As Object, e As EventArgs) Handles btn_new.Click
        lbl_id.Text = ""
        txt_bank_name.Text = ""
        txt_bank_hesab_no.Text = ""
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Row index -1 is the header row, which has no account cells to copy.
        If e.RowIndex < 0 Then Exit Sub
        With DataGridView1.Rows(e.RowIndex)
            lbl_id.Text = .Cells("id").Value.ToString
            txt_bank_name.Text = .Cells("bank_name").Value.ToString
            txt_bank_hesab_no.Text = .Cells("bank_hesab_no").Value.ToString
        End With
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        If Trim(txt_bank_name.Text) = "" Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Exit Sub
        End If
        ' A blank account number is stored as "-" rather than left empty; for example, "  " is
        ' saved as "-". The bank name itself is saved untrimmed.
        Dim hesab_no As String = If(Trim(txt_bank_hesab_no.Text) = "", "-", txt_bank_hesab_no.Text)
        Try
            If lbl_id.Text = "" Then
                daftar.ejra("INSERT into tbl_bank_name (bank_name,bank_hesab_no) values (@bank_name,@bank_hesab_no)", txt_bank_name.Text, hesab_no)
                MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            Else
                daftar.ejra("update tbl_bank_name set bank_name=@bank_name,bank_hesab_no=@bank_hesab_no where id=@id", txt_bank_name.Text, hesab_no, lbl_id.Text)
                MessageBox.Show(msg_str.edit_msg, msg_str.title_msg_info)
            End If
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        ' Delete acts only on a row picked in the grid; after load_data or btn_new, lbl_id is
        ' empty and the click does nothing.
        If lbl_id.Text = "" Then Exit Sub
        ' 1 is the OK result of MsgBox.
        If MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz) <> 1 Then Exit Sub
        Try
            ' The ledger is checked first, and a single matching tbl_variz_bardasht row, such as
            ' one transfer, is enough to refuse the delete.
            If daftar.jadval("SELECT id FROM tbl_variz_bardasht WHERE tbl_bank_name_id=@tbl_bank_name_id", lbl_id.Text).Rows.Count > 0 Then
                MessageBox.Show("این حساب دارای تراکنش میباشد و قادر به حذف آن نمیباشید", msg_str.title_msg_buzz)
            Else
                daftar.ejra("delete from tbl_bank_name where id=@id", lbl_id.Text)
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_buzz)
                load_data()
            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub
End Class
