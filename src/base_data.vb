''' <summary>
''' Edits the fund's own name, phone and address, taken from the first row of tbl_base_data. Load
''' fills a DataSet through the form's own OleDb connection and shows that row, keeping its id in
''' lbl_id. Save writes the three fields back to that id and then pushes the new name to the labels
''' of main and main2. The connection string is taken from connectiondb at each connect, so the
''' database file currently chosen is the one used.
''' </summary>
Public Class base_data
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub base_data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            cmd.CommandText = "SELECT * From tbl_base_data"
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "tbl_base_data")
            con.Close()
            ' Only the first row is used; an empty table makes Rows(0) throw, and the Catch
            ' reports it.
            With ds.Tables(0).Rows(0)
                lbl_id.Text = .Item("id").ToString
                txt_name.Text = .Item("name").ToString
                txt_tel.Text = .Item("tel").ToString
                txt_address.Text = .Item("address").ToString
            End With
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            ' The connection is closed here as well, because a failure in Fill leaves it open.
            con.Close()
        End Try
    End Sub

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        ' Only the name is required; the phone and address may be saved empty.
        If txt_name.Text = "" Then
            MessageBox.Show("لطفا نام صندوق را وارد نمایید", msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            Dim cmd As New OleDbCommand
            ' Column 4 (activate) belongs to the licence check and is left as it is.
            cmd.CommandText = "UPDATE tbl_base_data SET name=@name, tel=@tel, address=@address WHERE id=@id"
            cmd.Parameters.Add("@name", OleDbType.WChar).Value = txt_name.Text
            cmd.Parameters.Add("@tel", OleDbType.WChar).Value = txt_tel.Text
            cmd.Parameters.Add("@address", OleDbType.WChar).Value = txt_address.Text
            cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.edit_msg, msg_str.title_msg_info)
            ' The main windows show the new name, and the reports take it from main2's label.
            main.lbl_name_gharzolhasane.Text = txt_name.Text
            main2.lbl_name_gharzolhasane.Text = txt_name.Text
            Close()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub
End Class
