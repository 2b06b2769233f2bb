' Menu items and labels open other forms (update, activation, account editing, user management) or
' return to login, and three buttons pop up their own panel on hover or click. Each pop-up handler
' first calls HidePanels, so at most one of the four panels stays visible after it runs. Each
' panel is placed at the same fixed offset above and to the left of its button. The MouseLeave
' handlers, the Sandough pair and Button2_Click_1 carry no Handles clause here.
Partial Public Class main2
    Inherits System.Windows.Forms.Form

    Private Sub بروزرسانینرمافزارToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بروزرسانینرمافزارToolStripMenuItem.Click, آToolStripMenuItem.Click
        update_software.Show()
        ' Focus after Show moves input to the update window, even when it was already open behind
        ' this form.
        update_software.Focus()
    End Sub

    Private Sub فعالسازیToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles فعالسازیToolStripMenuItem1.Click, فعالسازیToolStripMenuItem.Click
        ' Any exception while showing or restoring activation is ignored, and nothing is shown to
        ' the user.
        Try
            activation.Show()
            ' Show alone does not change the window state, so this line restores activation if it
            ' was minimized.
            activation.WindowState = FormWindowState.Normal
        Catch ex As Exception
        End Try
    End Sub

    Private Sub تغییرکاربرToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تغییرکاربرToolStripMenuItem1.Click, تغییرکاربرToolStripMenuItem.Click
        ' login is shown first so that closing this window does not close login and end the program.
        login.Show()
        Me.Close()
        ' The password is cleared on login's own instance after this form closes, so login is
        ' shown with an empty password box.
        login.txt_pass.Text = ""
    End Sub

    Private Sub کاربرانToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles کاربرانToolStripMenuItem.Click, تغییراطلاعاتکاربریToolStripMenuItem.Click
        change_pass.Show()
    End Sub

    Private Sub مدیریتکاربرانToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles مدیریتکاربرانToolStripMenuItem1.Click, مدیریتکاربرانToolStripMenuItem.Click
        user_accounts.Show()
    End Sub
    ''' <summary>
    ''' All four panels are hidden, including PnlSarmayeh, which none of the three buttons below
    ''' ever shows.
    ''' </summary>
    Private Sub HidePanels()
        PnlAqsat.Visible = False
        PnlCheq.Visible = False
        PnlReminder.Visible = False
        PnlSarmayeh.Visible = False
    End Sub


    ''' <summary>
    ''' Because MouseEnter is handled too, hovering alone opens the panel, just as a click does.
    ''' </summary>
    Private Sub BtnReminder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnReminder.MouseEnter, BtnReminder.Click
        Call HidePanels()

        ' PointToScreen(Point.Empty) gives the button's top-left corner on screen, and that point
        ' becomes the panel's Location. Example: a button at (900, 600) puts the panel at (580,
        ' 409), which is 320 left and 191 up.
        Dim ImageLocation As Point = BtnReminder.PointToScreen(Point.Empty)
        ImageLocation.X -= 320
        ImageLocation.Y -= 178 + 13
        PnlReminder.Location = ImageLocation
        PnlReminder.Visible = True

    End Sub

    Private Sub BtnCheq_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCheq.MouseEnter, BtnCheq.Click
        Call HidePanels()

        ' Same offsets as the reminder panel: 320 left, 191 up.
        Dim ImageLocation As Point = BtnCheq.PointToScreen(Point.Empty)
        ImageLocation.X -= 320
        ImageLocation.Y -= 178 + 13
        PnlCheq.Location = ImageLocation
        PnlCheq.Visible = True

    End Sub

    Private Sub BtnAqsat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAqsat.MouseEnter, BtnAqsat.Click
        Call HidePanels()

        ' Same offsets as the reminder panel: 320 left, 191 up.
        Dim ImageLocation As Point = BtnAqsat.PointToScreen(Point.Empty)
        ImageLocation.X -= 320
        ImageLocation.Y -= 178 + 13
        PnlAqsat.Location = ImageLocation
        PnlAqsat.Visible = True

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call HidePanels()
    End Sub

    ''' <summary>
    ''' PnlSarmayeh is only made visible here; it keeps whatever Location it already had.
    ''' </summary>
    Private Sub BtnSandough_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        PnlSarmayeh.Visible = True
    End Sub

    Private Sub BtnSandough_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        PnlSarmayeh.Visible = False
    End Sub

    ''' <summary>
    ''' Hides only this panel and leaves the others as they are.
    ''' </summary>
    Private Sub BtnReminder_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        PnlReminder.Visible = False
    End Sub

    Private Sub BtnCheq_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        PnlCheq.Visible = False
    End Sub

    Private Sub BtnAqsat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        PnlAqsat.Visible = False
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        update_software.Show()
    End Sub

    ''' <summary>
    ''' Opens the update form, like Label1, but without the Focus call the menu handler makes.
    ''' </summary>
    Private Sub lbl_up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_up.Click
        update_software.Show()
    End Sub

    Private Sub ToolStripDropDownButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton3.Click
    End Sub
End Class
