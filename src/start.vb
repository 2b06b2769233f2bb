''' <summary>
''' The first-run window that login shows while the registry value server_root is not 1. It records
''' the day the trial begins in user_date, which activation counts from, unless one is recorded;
''' once confirmed it is not shown again.
''' </summary>
Public Class start
    Private Sub start_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        If My.Settings.user_date = "" Then
            My.Settings.user_date = main.persian_date()
            My.Settings.Save()
        End If
        lbl_date.Text = My.Settings.user_date
    End Sub

    Private Sub btn_ok_Click(sender As Object, e As EventArgs) Handles btn_ok.Click
        Try
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\jallemex\gharzolhasane", "server_root", "1")
            Close()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg, msg_str.title_msg_buzz)
        End Try
    End Sub
End Class
