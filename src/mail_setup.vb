Public Class mail_setup
    Private Sub mail_setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        txt_mail.Text = My.Settings.mail
        txt_mail_pass.Text = My.Settings.mail_pass
        txt_mail_smtp.Text = My.Settings.mail_smtp
    End Sub

    ''' <summary>
    ''' send_mail shows these three settings in labels when it loads and sends with them.
    ''' </summary>
    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        My.Settings.mail = txt_mail.Text
        My.Settings.mail_pass = txt_mail_pass.Text
        My.Settings.mail_smtp = txt_mail_smtp.Text
        My.Settings.Save()
        MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
        Close()
    End Sub
End Class
