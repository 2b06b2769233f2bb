''' <summary>
''' Keeps the email addresses of one member in tbl_mail. moshtari_search puts the member id in
''' lbl_moshtari_id, and load_data lists that member's addresses by id. Saving inserts the typed
''' address for the member and reloads the list. Clicking a row puts its id in lbl_id and enables
''' delete, which removes that row after an OK confirmation and reloads. One shared connection con
''' is used, and connect resets its connection string before each use.
''' </summary>
Public Class email_aza
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    ' Lists the addresses of the member moshtari_search put in lbl_moshtari_id; send_mail mails
    ' each of them.
    Public Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ds.Clear()
            ' Ordering by id lists the addresses in the order they were added.
            cmd.CommandText = "SELECT id,mail From tbl_mail where tbl_moshtari_id=@tbl_moshtari_id order by id"
            cmd.Parameters.Add("@tbl_moshtari_id", OleDbType.WChar).Value = lbl_moshtari_id.Text
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "tbl_mail")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_mail"
            DataGridView1.Columns(0).Visible = False
            DataGridView1.Columns(1).HeaderText = "ایمیل"
            DataGridView1.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            ' After a reload no address counts as chosen, so delete stays disabled until a row is
            ' clicked.
            lbl_id.Text = "-"
            btn_del.Enabled = False
        Catch ex As Exception
            ' Errors are swallowed. Closing here lets the next Open on the shared connection
            ' succeed.
            con.Close()
        End Try
    End Sub

    Private Sub email_aza_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub

    Private Sub btn_search_Click(sender As Object, e As EventArgs) Handles btn_search.Click
        moshtari_search.Show()
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        ' Only an empty address is refused. The text is stored exactly as typed, without any
        ' format check.
        If txt_mail.Text = "" Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Return
        End If
        Try
            Dim cmd As New OleDbCommand
            cmd.CommandText = "INSERT into tbl_mail (tbl_moshtari_id,mail) values (@tbl_moshtari_id,@mail)"
            ' The member id is taken from the label that moshtari_search fills, so the address
            ' belongs to whichever member is shown.
            cmd.Parameters.Add("@tbl_moshtari_id", OleDbType.WChar).Value = lbl_moshtari_id.Text
            cmd.Parameters.Add("@mail", OleDbType.WChar).Value = txt_mail.Text
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            ' The box is cleared only after a successful insert, so a failed save keeps the typed
            ' address for another try.
            txt_mail.Text = ""
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' lbl_id is the key that the delete uses. A click with no current row throws, and the
            ' error is ignored.
            lbl_id.Text = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            btn_del.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        Try
            ' Nothing is deleted unless the user confirms with OK.
            If MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz) = vbOK Then
                Dim cmd As New OleDbCommand
                cmd.CommandText = "DELETE from tbl_mail where id=@id"
                ' The id is the one from the last clicked row; after a reload it is "-" and the
                ' button is disabled.
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
                load_data()
            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub
End Class
