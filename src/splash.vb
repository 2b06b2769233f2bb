''' <summary>
''' The startup window and the program's main form: it shows login and hides itself. Closing it
''' (splash.Close()) ends the program.
''' </summary>
Public Class splash
    Private Sub splash_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        login.Show()
        Me.Hide()
    End Sub
End Class
