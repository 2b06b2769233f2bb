''' <summary>
''' Keeps a phone book of names, numbers and notes in tbl_contact. Each query sets the form's single
''' OleDb connection from connectiondb, opens it and closes it again, and each Catch closes it too.
''' Typing in the search box reloads the grid, and clicking a row copies it into the fields and
''' lbl_id, which the shared save/edit handler and delete use as their target. clear_data empties
''' the fields, sets lbl_id to "000" and reloads, and it ends every successful save, edit and
''' delete.
''' </summary>
Public Class contact
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    ''' <summary>
    ''' Lists the entries whose name or phone contains the search text (all of them when it is empty).
    ''' </summary>
    Private Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ' Both parameters carry the same text, so a search such as "12" finds "12" in either
            ' the name or the phone. An empty search matches every row whose name or phone is not
            ' null.
            cmd.CommandText = "SELECT * From tbl_contact where name like '%' + @name + '%' or tel like '%' + @tel + '%' order by name"
            cmd.Parameters.Add("@name", OleDbType.WChar).Value = txt_search.Text
            cmd.Parameters.Add("@tel", OleDbType.WChar).Value = txt_search.Text
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "tbl_contact")
            con.Close()
            ' The grid binds to the DataSet, with DataMember naming the table filled just above.
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_contact"
            With DataGridView1
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "نام"
                .Columns(2).HeaderText = "تلفن"
                .Columns(3).HeaderText = "توضیحات"
                .Columns(3).Width = 300
            End With
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    Private Sub contact_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
    End Sub

    Private Sub txt_search_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_search.TextChanged
        load_data()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' The clicked row is read through CurrentRow; a click that leaves no current row
            ' throws, and the empty Catch ignores it.
            Dim the_row As Integer = DataGridView1.CurrentRow.Index
            lbl_id.Text = DataGridView1.Item(0, the_row).Value
            txt_name.Text = DataGridView1.Item(1, the_row).Value.ToString
            txt_tel.Text = DataGridView1.Item(2, the_row).Value.ToString
            txt_tozihat.Text = DataGridView1.Item(3, the_row).Value.ToString
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds an entry (btn_save) or changes the entry of the last clicked row (btn_edit).
    ''' </summary>
    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click, btn_edit.Click
        If txt_name.Text = "" Or txt_tel.Text = "" Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            Dim cmd As New OleDbCommand
            ' One handler serves both buttons: sender decides between INSERT and UPDATE and
            ' whether @id is added.
            If sender Is btn_save Then
                cmd.CommandText = "INSERT into tbl_contact (name,tel,tozihat) values (@name,@tel,@tozihat)"
            Else
                cmd.CommandText = "UPDATE tbl_contact SET name=@name, tel=@tel, tozihat=@tozihat WHERE id=@id"
            End If
            cmd.Parameters.Add("@name", OleDbType.WChar).Value = txt_name.Text
            cmd.Parameters.Add("@tel", OleDbType.WChar).Value = txt_tel.Text
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text
            ' OleDb binds parameters by position, so @id is added last to match its place after
            ' the three SET values in the UPDATE. The INSERT has no id placeholder, so @id is not
            ' added for it.
            If sender Is btn_edit Then cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' The message follows the button, so the same success path reports either a save or an
            ' edit.
            MessageBox.Show(If(sender Is btn_save, msg_str.save_msg, msg_str.edit_msg), msg_str.title_msg_info)
            clear_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del.Click
        Try
            ' Nothing happens unless the user answers OK.
            If MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz) = vbOK Then
                Dim cmd As New OleDbCommand
                cmd.CommandText = "DELETE from tbl_contact where id=@id"
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
                connect()
                cmd.Connection = con
                con.Open()
                ' The affected-row count decides the message: 0, when the id matches no row, shows
                ' the error text instead of del_ok.
                Dim deleted As Integer = cmd.ExecuteNonQuery()
                con.Close()
                If deleted > 0 Then
                    MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
                Else
                    MessageBox.Show(msg_str.error_msg, msg_str.title_msg_buzz)
                End If
                clear_data()
            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    Private Sub clear_data()
        ' lbl_id is reset along with the fields, so a following edit or delete no longer targets
        ' the previous entry's id.
        lbl_id.Text = "000"
        txt_name.Text = ""
        txt_tel.Text = ""
        txt_tozihat.Text = ""
        ' Reloading keeps the current search text, so the grid shows the changed list under the
        ' same filter.
        load_data()
    End Sub
End Class
