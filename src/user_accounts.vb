''' <summary>
''' Lists, adds, edits and deletes the program's users in tbl_users. load_data fills the grid and
''' clears the fields, and the grid's CellClick copies the clicked row into those fields, with its
''' id in lbl_id. One handler does both the save and the edit, telling them apart by sender, and the
''' delete refuses user 1. The field con is shared by every method, and connect() sets its
''' connection string again before each open.
''' </summary>
Public Class user_accounts
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            cmd.CommandText = "SELECT * From tbl_users order by id"
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "tbl_users")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_users"
            With DataGridView1
                .Columns(0).HeaderText = "شناسه"
                .Columns(1).HeaderText = "نام"
                .Columns(2).HeaderText = "نام خانوادگی"
                .Columns(3).HeaderText = "سمت"
                ' The fifth column is hidden, yet CellClick still reads it into txt_pass.
                .Columns(4).Visible = False
            End With
        Catch ex As Exception
            ' A failed load still falls through to clearing the fields below.
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
        ' "000" marks that no row is chosen; only a CellClick puts a real id here.
        lbl_id.Text = "000"
        txt_name.Text = ""
        txt_family.Text = ""
        txt_semat.Text = ""
        txt_pass.Text = ""
    End Sub

    Private Sub user_accounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            Dim the_row As Integer = DataGridView1.CurrentRow.Index
            ' A clicked row's values fill the fields that the edit and delete read, so they act on
            ' the row clicked last.
            lbl_id.Text = DataGridView1.Item(0, the_row).Value
            txt_name.Text = DataGridView1.Item(1, the_row).Value.ToString
            txt_family.Text = DataGridView1.Item(2, the_row).Value.ToString
            txt_semat.Text = DataGridView1.Item(3, the_row).Value.ToString
            ' Any failure, such as a row with no values, is swallowed and can leave the fields
            ' partly filled.
            txt_pass.Text = DataGridView1.Item(4, the_row).Value.ToString
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds a user (btn_save) or changes the user of the last clicked row (btn_edit). The new
    ''' user's login id is the id the table gives it, shown in the grid.
    ''' </summary>
    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click, btn_edit.Click
        ' Only the name and password are required; family and semat may be empty.
        If txt_name.Text = "" Or txt_pass.Text = "" Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            Dim cmd As New OleDbCommand
            ' btn_save and btn_edit share this handler, so sender picks the statement.
            If sender Is btn_save Then
                cmd.CommandText = "INSERT into tbl_users (name,family,semat,pass) values (@name,@family,@semat,@pass)"
            Else
                cmd.CommandText = "UPDATE tbl_users SET name=@name, family=@family, semat=@semat, pass=@pass WHERE id=@id"
            End If
            ' The provider binds parameters by position, so they are added in the order their
            ' markers appear in the SQL.
            cmd.Parameters.Add("@name", OleDbType.WChar).Value = txt_name.Text
            cmd.Parameters.Add("@family", OleDbType.WChar).Value = txt_family.Text
            cmd.Parameters.Add("@semat", OleDbType.WChar).Value = txt_semat.Text
            cmd.Parameters.Add("@pass", OleDbType.WChar).Value = txt_pass.Text
            ' @id is added last because it is the last marker, in the WHERE of the UPDATE; the
            ' INSERT has no @id.
            If sender Is btn_edit Then cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(If(sender Is btn_save, msg_str.save_msg, msg_str.edit_msg), msg_str.title_msg_info)
            ' Reloading also clears the fields and puts lbl_id back to "000".
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' User 1 stays: login's password reminder and main2's corrections tab are for user 1.
    ''' </summary>
    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del.Click
        ' The check compares lbl_id's text, so it guards the row that the last click or reload put
        ' there.
        If lbl_id.Text = "1" Then
            MessageBox.Show("کاربر 1 (مدیر) قابل حذف نیست", msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            If MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz) = vbOK Then
                Dim cmd As New OleDbCommand
                cmd.CommandText = "DELETE from tbl_users where id=@id"
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
                connect()
                cmd.Connection = con
                con.Open()
                ' The count is zero when no row has lbl_id's id, and that case shows the error
                ' message instead of success.
                Dim deleted As Integer = cmd.ExecuteNonQuery()
                con.Close()
                If deleted > 0 Then
                    MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
                Else
                    MessageBox.Show(msg_str.error_msg, msg_str.title_msg_buzz)
                End If
                load_data()
            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            ' Closing here covers a failure after con.Open.
            con.Close()
        End Try
    End Sub
End Class
