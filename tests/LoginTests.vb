''' <summary>
''' Drives the login form and checks where each attempt leads. Signing in with either Button1 or
''' Button3 hides the login and shows main2 with the user's name and role, and a wrong password
''' keeps the form up with an emptied, red password box. A blank user name adds no second message
''' and leaves main2 hidden, and clicking Label1 with the queued security code shows user 1's
''' identifier and password.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub Default_user_logs_in_by_either_button()
        For Each button In {"Button1", "Button3"}
            Ui.Run(Sub()
                       Dim login = Ui.LogIn(button:=button)
                       Assert.False(login.Visible)
                       Assert.True(Ui.Forms.main2.Visible)
                       Assert.Equal("مدیر صندوق", Ui.Forms.main2.lbl_user.Text)
                       Assert.Equal("مدیر", Ui.Forms.main2.lbl_semat.Text)
                   End Sub)
        Next
    End Sub

    <Fact>
    Public Sub Wrong_password_is_refused_and_empty_input_does_nothing()
        Ui.Run(Sub()
                   Dim login = Ui.LogIn(pass:="2")
                   Assert.Equal({"شناسه و رمز ورود نامعتبر می باشد"}, Ui.Said)
                   Assert.Equal("", login.txt_pass.Text)
                   Assert.Equal(Color.Red, login.txt_pass.BackColor)
                   Assert.True(login.Visible)
                   login.txt_user.Text = ""
                   login.Button1.PerformClick()
                   Assert.Single(Ui.Said)
                   Assert.False(Ui.Forms.main2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Forgotten_password_shows_user_1s_password_for_the_security_code()
        Ui.Run(Sub()
                   Ui.LogIn(pass:="")
                   Ui.Typed.Enqueue("17536")
                   Ui.Click(Ui.Forms.login.Label1)
                   Assert.Equal("شناسه کاریری شما:  1 و رمز عبور شما:  1", Ui.Said.Last())
               End Sub)
    End Sub
End Class
