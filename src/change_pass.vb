''' <summary>
''' Changes the logged-in user's password in tbl_users. The new password must be typed twice alike.
''' The UPDATE matches only when the old password is also right, so an affected-row count of 0 means
''' a wrong current password and anything else means success.
''' </summary>
Public Class change_pass
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub change_pass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        lbl_user.Text = main2.lbl_user.Text
    End Sub

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        ' An empty new password is refused even when both boxes match.
        If txt_pass_new.Text = "" Or txt_pass_new.Text <> txt_pass_new2.Text Then
            MessageBox.Show("رمز جدید و تکرار آن را یکسان وارد نمایید", msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            Dim cmd As New OleDbCommand
            cmd.CommandText = "UPDATE tbl_users SET pass=@pass WHERE id=@id and pass=@pass_old"
            cmd.Parameters.Add("@pass", OleDbType.WChar).Value = txt_pass_new.Text
            ' The row is chosen by login's user text box, while the label on this form shows
            ' main2's user label.
            cmd.Parameters.Add("@id", OleDbType.WChar).Value = login.txt_user.Text
            cmd.Parameters.Add("@pass_old", OleDbType.WChar).Value = txt_pass_old.Text
            connect()
            cmd.Connection = con
            con.Open()
            Dim changed As Integer = cmd.ExecuteNonQuery()
            con.Close()
            If changed = 0 Then
                MessageBox.Show("رمز فعلی نادرست است", msg_str.title_msg_buzz)
            Else
                MessageBox.Show(msg_str.edit_msg, msg_str.title_msg_info)
                Close()
            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub
End Class
