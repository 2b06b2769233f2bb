''' <summary>
''' Lets the user choose the database file the program opens. The form shows the path in
''' My.Settings.constr, and the file dialog replaces it. Save stores the path only when the file
''' exists and persists it with My.Settings.Save, so it survives a restart.
''' </summary>
Public Class constring
    Private Sub constring_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        txt_constr.Text = My.Settings.constr
    End Sub

    Private Sub btn_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_select.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txt_constr.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' connectiondb.con_str reads My.Settings.constr at each use, so the next login or query uses
    ''' the chosen file.
    ''' </summary>
    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        ' A mistyped or moved path is refused before it can replace the stored one.
        If Not IO.File.Exists(txt_constr.Text) Then
            MessageBox.Show("فایل انتخاب شده وجود ندارد", msg_str.title_msg_buzz)
            Exit Sub
        End If
        My.Settings.constr = txt_constr.Text
        My.Settings.Save()
        MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
        Close()
    End Sub
End Class
