''' <summary>
''' Keeps the list of mobile numbers for one member in tbl_moshtari_mobile, with the member's id
''' held in lbl_moshtari_id. Saving inserts a row for that member and then reloads the grid.
''' Clicking a grid row puts that row's hidden id into lbl_id and turns on delete. Delete removes
''' the row by that id and reloads. Every method shares the one form-level connection, and connect
''' resets its connection string before each use.
''' </summary>
Public Class mobile_sabt
    ''' <summary>
    ''' Every catch closes this shared connection, so a failed step does not leave it open for the
    ''' next connect and Open.
    ''' </summary>
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    ' Lists the mobile numbers (for SMS) of the member moshtari_search put in lbl_moshtari_id.
    Public Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT id,mobile From tbl_moshtari_mobile where moshtari_id=@moshtari_id order by id"
            ' OleDb matches parameters by position rather than by name, so the order of the Add
            ' calls must follow the order of the placeholders in the SQL.
            cmd.Parameters.Add("@moshtari_id", OleDbType.WChar).Value = lbl_moshtari_id.Text
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "tbl_moshtari_mobile")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_moshtari_mobile"
            ' Column 0 is the row id: it is hidden here, but CellClick still reads it to choose
            ' what delete removes.
            DataGridView1.Columns(0).Visible = False
            DataGridView1.Columns(1).HeaderText = "شماره همراه"
            DataGridView1.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            ' Each reload clears the selection, so delete stays off until a row is clicked again.
            lbl_id.Text = "-"
            btn_del.Enabled = False
        Catch ex As Exception
            ' A failed load shows nothing to the user, and the grid keeps whatever it showed
            ' before.
            con.Close()
        End Try
    End Sub

    Private Sub mobile_sabt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub

    Private Sub btn_search_Click(sender As Object, e As EventArgs) Handles btn_search.Click
        moshtari_search.Show()
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        ' Only an empty box is refused; the number's format is not checked, and it is stored
        ' exactly as typed.
        If txt_mobile.Text = "" Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Return
        End If
        Try
            Dim cmd As New OleDbCommand
            cmd.CommandText = "INSERT into tbl_moshtari_mobile (moshtari_id,mobile) values (@moshtari_id,@mobile)"
            cmd.Parameters.Add("@moshtari_id", OleDbType.WChar).Value = lbl_moshtari_id.Text
            cmd.Parameters.Add("@mobile", OleDbType.WChar).Value = txt_mobile.Text
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            ' The reload that follows also resets lbl_id and disables delete.
            txt_mobile.Text = ""
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' If no row is current, CurrentRow is Nothing and the exception is swallowed, so
            ' delete stays as it was.
            lbl_id.Text = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            btn_del.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        Try
            ' Choosing Cancel leaves the table unchanged.
            If MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz) = vbOK Then
                Dim cmd As New OleDbCommand
                cmd.CommandText = "DELETE from tbl_moshtari_mobile where id=@id"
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
