''' <summary>
''' Shows the program's title, assembly version and the saved update number from My.Settings.update,
''' using the main window's icon; OK closes the window.
''' </summary>
Public Class about
    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        lbl_title.Text = My.Application.Info.Title
        lbl_version.Text = "نسخه: " & My.Application.Info.Version.ToString
        lbl_update.Text = "شماره آپدیت: " & My.Settings.update
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Close()
    End Sub
End Class
