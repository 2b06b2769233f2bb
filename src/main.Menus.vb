' Wires the main window's menu items, shortcut pictures and title-bar images to the program's
' other forms and reports. Most handlers call Show on a form's VB default instance, so repeated
' clicks reuse one window until it is closed. Alt shortcuts are resolved at key-down time by
' searching the menu captions. Several report entries preset the shared rep_aza_tarakonesh form
' with a fixed account value before triggering its Button2, and report items copy the date, fund
' name and balance labels into My.Settings first. Three timers drive the clock, a one-shot
' start-up check and a fade-in, and Panel2 drags the window.
Imports System.Data.OleDb
Imports System.Media
Imports System.IO
Imports System.IO.Ports

Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each title-bar button is a pair of pictures: entering the idle picture swaps in its
    ''' highlighted twin, and leaving the twin swaps back, so one picture of the pair is visible
    ''' after either event.
    ''' </summary>
    Private Sub Pic_min_2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic_min_2.MouseEnter
        pic_min.Visible = True
        Pic_min_2.Visible = False
    End Sub

    Private Sub pic_min_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_min.MouseLeave
        pic_min.Visible = False
        Pic_min_2.Visible = True
    End Sub

    Private Sub pic_min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_min.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Same two-picture hover swap as the minimise pair; the click that closes is handled by
    ''' Label5_Click.
    ''' </summary>
    Private Sub pic_close2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_close2.MouseEnter
        pic_close.Visible = True
        pic_close2.Visible = False
    End Sub

    Private Sub pic_close_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_close.MouseLeave
        pic_close.Visible = False
        pic_close2.Visible = True
    End Sub

    ''' <summary>
    ''' Alt with a key opens the menu item whose caption shows that key, e.g. "پرداخت وام   Alt+2";
    ''' nothing opens while the menu is closed.
    ''' </summary>
    Private Sub main_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' ChrW of the key code forms the caption suffix. The 2 key (D2, code 50) gives "Alt+2" and
        ' the A key (code 65) gives "Alt+A", but keypad 2 (NumPad2, code 98) gives "Alt+b" and so
        ' never matches a digit caption. The search runs on every key press, with or without Alt.
        Dim item As ToolStripMenuItem = alt_item(MenuStrip1.Items, "Alt+" & ChrW(e.KeyCode))
        ' The conditions are joined with And rather than AndAlso, so all three are evaluated. The
        ' Nothing test still keeps PerformClick from running when no caption matched.
        If e.Alt And MenuStrip1.Enabled And item IsNot Nothing Then item.PerformClick()
    End Sub

    ''' <summary>
    ''' Depth-first search of the menu tree: each item's own caption is tested before its submenu,
    ''' and the first match in menu order wins. Two items ending in the same shortcut therefore
    ''' resolve to the one reached first. An empty collection, or no match anywhere, returns
    ''' Nothing.
    ''' </summary>
    Private Function alt_item(ByVal items As ToolStripItemCollection, ByVal key As String) As ToolStripMenuItem
        ' OfType skips separators and any other non-menu items, which have no dropdowns to search.
        For Each item As ToolStripMenuItem In items.OfType(Of ToolStripMenuItem)()
            ' Trailing spaces are trimmed before the case-insensitive suffix test, so a caption
            ' ending "Alt+2  " still matches "Alt+2", and "alt+a" matches "Alt+A".
            Dim found As ToolStripMenuItem = If(item.Text.Trim().EndsWith(key, StringComparison.OrdinalIgnoreCase), item, alt_item(item.DropDownItems, key))
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Sub ایجادحسابجدیدToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ایجادحسابجدیدToolStripMenuItem.Click
        eftetah.Show()
    End Sub

    Private Sub واریزوبرداشتاعضاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles واریزوبرداشتاعضاToolStripMenuItem.Click
        ' Focus after Show brings an already open window forward for input; calling Show on a form
        ' that is already visible changes nothing else.
        variz_bardasht.Show()
        variz_bardasht.Focus()
    End Sub

    Private Sub پرداختوامToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles پرداختوامToolStripMenuItem.Click
        vam_pardakht.Show()
        vam_pardakht.Focus()
    End Sub

    Private Sub بازپرداختاقساطToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بازپرداختاقساطToolStripMenuItem.Click
        baz_pardakht.Show()
        baz_pardakht.Focus()
    End Sub

    Private Sub چکهایواردهوصادرهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چکهایواردهوصادرهToolStripMenuItem.Click
        cheq.Show()
    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so it runs only if a control is attached to it with
    ''' AddHandler. یادآورامورToolStripMenuItem_Click opens the same form through the menu.
    ''' </summary>
    Private Sub یادآورامورروزانهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        reminder.Show()
    End Sub

    Private Sub قرعهکشیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ghore_keshi.Show()
    End Sub


    Private Sub مدیریتکاربرانToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles مدیریتکاربرانToolStripMenuItem.Click
        user_accounts.Show()
    End Sub

    Private Sub تغییراطلاعاتکاربریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تغییراطلاعاتکاربریToolStripMenuItem.Click
        change_pass.Show()
    End Sub

    Private Sub دربارهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دربارهToolStripMenuItem.Click
        about.Show()
    End Sub

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        ' mPrevPos is a class-level point shared across events. While no button is held, it just
        ' tracks the pointer, so a drag measures from where the press began.
        Dim diff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Move your form around
            Me.Location = Me.Location + diff
            ' The panel moves with the form, so subtracting diff keeps the anchor at the grab
            ' point. Grab at (10,10) and move to (15,12): diff is (5,2), the form shifts by 5,2,
            ' and mPrevPos stays (10,10), which is where the pointer now sits relative to the
            ' moved panel.
            mPrevPos = e.Location - diff
        Else
            ' Store your mouse position
            mPrevPos = e.Location
        End If
    End Sub


    Private Sub تغییرکاربرToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تغییرکاربرToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the shared DataSet ds, under the table name "tbl_user", with the tbl_users row whose
    ''' id equals the login form's user box. It reuses the connection, command and adapter fields
    ''' prepared by connect().
    ''' </summary>
    Private Sub load_image()
        Try
            connect()
            ' Clearing ds first drops rows from any earlier fill, so after a failure the table is
            ' empty rather than holding a previous user's data.
            ds.Clear()
            Dim id As String = login.txt_user.Text
            ' The command object is shared, so its parameters are cleared to stop values from an
            ' earlier query being bound here.
            cmd.Parameters.Clear()
            cmd.CommandText = "SELECT * From tbl_users where id=@id"
            ' The user box text becomes the id value. Any error from converting it or from running
            ' the query falls to the empty Catch below, which returns with ds still cleared.
            cmd.Parameters.Add("@id", SqlDbType.Int).Value = id.ToString
            cmd.Connection = con
            sda.SelectCommand = cmd
            sda.SelectCommand.Connection = con
            con.Open()
            Try
                sda.Fill(ds, "tbl_user")
            Finally
                con.Close()
            End Try
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The label and the close picture share this handler, so both end this window.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click, pic_close.Click
        Me.Close()
    End Sub

    Private Sub ثبتناممشتریجدیدToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ثبتناممشتریجدیدToolStripMenuItem.Click
        moshtari.Show()
    End Sub

    Private Sub اصلاحسندToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles اصلاحسندToolStripMenuItem.Click
        eslahiye.Show()
    End Sub

    Private Sub ریزحساباعضاToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        rep_aza_tarakonesh.Show()
    End Sub

    Private Sub نمودارمنابعصندوقToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles نمودارمنابعصندوقToolStripMenuItem.Click
        rep_chart.Show()
    End Sub

    Private Sub نتایجقرعهکشیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles نتایجقرعهکشیToolStripMenuItem.Click
        rep_ghore.Show()
    End Sub

    Private Sub قرعهکشیToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles قرعهکشیToolStripMenuItem1.Click
        ghore_keshi.Show()
    End Sub

    Private Sub دفترتلفنToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دفترتلفنToolStripMenuItem1.Click
        contact.Show()
    End Sub

    Private Sub جستجووتعیینتکلیفچکToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles جستجووتعیینتکلیفچکToolStripMenuItem.Click
        cheq_pass.Show()
    End Sub

    Private Sub یادآورامورToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles یادآورامورToolStripMenuItem.Click
        reminder.Show()
    End Sub


    Private Sub فعالسازیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles فعالسازیToolStripMenuItem.Click

        Try
            ' Show followed by WindowState Normal brings the window back if it was left minimised;
            ' any error from either step is swallowed.
            activation.Show()
            activation.WindowState = FormWindowState.Normal
        Catch ex As Exception

        End Try


    End Sub

    Private Sub ایجادنسخهپشتیبانToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ایجادنسخهپشتیبانToolStripMenuItem.Click
        Try
            ' The notice is modal, so the external tool is started only after the user dismisses
            ' it.
            MessageBox.Show("برای پشتیبان گیری بصورت خودکار از برنامه خارج میشوید", "")
            Dim directory As String = My.Application.Info.DirectoryPath
            ' The tool is started from the program's own folder. If the file is missing,
            ' Process.Start throws and the Catch reports it and closes this window instead of the
            ' login form.
            System.Diagnostics.Process.Start(directory & "\backup_restore.exe")
            login.Close()


        Catch ex As Exception
            MessageBox.Show("نرم افزار قادر به بازکردن فایل نمی باشد", "خطای سیستمی", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Launches the same external tool as the backup item; only the notice text differs.
    ''' </summary>
    Private Sub بازسازیاطلاعاتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بازسازیاطلاعاتToolStripMenuItem.Click
        Try
            MessageBox.Show("برای بازسازی بصورت خودکار از برنامه خارج میشوید", "")
            Dim directory As String = My.Application.Info.DirectoryPath
            System.Diagnostics.Process.Start(directory & "\backup_restore.exe")
            login.Close()


        Catch ex As Exception
            MessageBox.Show("نرم افزار قادر به بازکردن فایل نمی باشد", "خطای سیستمی", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' This method has no Handles clause. It presets the shared report form with a fixed account
    ''' value, hides Button1, enables Buttons 2–5, and then triggers Button2 to run the report.
    ''' </summary>
    Private Sub ریزحسابواریزوبرداشتخاصToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        rep_aza_tarakonesh.LBL_HESAB_NO.Text = "19900098000"

        rep_aza_tarakonesh.Button1.Visible = False
        rep_aza_tarakonesh.Button2.Enabled = True
        rep_aza_tarakonesh.Button3.Enabled = True
        rep_aza_tarakonesh.Button4.Enabled = True
        rep_aza_tarakonesh.Button5.Enabled = True

        ' Show must come before PerformClick. A WinForms Button ignores PerformClick unless it can
        ' be selected, which requires it to be visible, enabled and on a shown form, so enabling
        ' Button2 above is part of the same requirement.
        rep_aza_tarakonesh.Show()
        rep_aza_tarakonesh.Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' This method follows the same preset-then-click flow as the previous handler but uses the
    ''' other fixed account value; it also has no Handles clause.
    ''' </summary>
    Private Sub لیستچکهایپاسشدهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        rep_aza_tarakonesh.LBL_HESAB_NO.Text = "19900099000"

        rep_aza_tarakonesh.Button1.Visible = False
        rep_aza_tarakonesh.Button2.Enabled = True
        rep_aza_tarakonesh.Button3.Enabled = True
        rep_aza_tarakonesh.Button4.Enabled = True
        rep_aza_tarakonesh.Button5.Enabled = True

        rep_aza_tarakonesh.Show()
        rep_aza_tarakonesh.Button2.PerformClick()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        variz_bardasht.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        vam_pardakht.Show()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        baz_pardakht.Show()
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        variz_bardasht_group.Show()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        cheq.Show()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        cheq_pass.Show()
    End Sub

    Private Sub lbl_noskhe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_noskhe.Click
        activation.Show()
    End Sub


    ''' <summary>
    ''' Showing the default instance for the first time runs its constructor and Load handler. The
    ''' Try turns errors from those into a message instead of letting them escape the click.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Try
            daftarche_aghsat.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub toolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles آToolStripMenuItem.Click
        update_software.Show()
        update_software.Focus()
    End Sub

    Private Sub دریافتراهنماینرمافزارToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دریافتراهنماینرمافزارToolStripMenuItem.Click
        ' Each address is opened by shell execution, which hands it to the default browser. Two
        ' separate Process objects open two pages one after the other.
        Dim xproc As System.Diagnostics.Process = New System.Diagnostics.Process
        Dim xproc_2 As System.Diagnostics.Process = New System.Diagnostics.Process
        xproc.StartInfo.FileName = "http://helpdesk.example/post/3"
        xproc.Start()
        xproc_2.StartInfo.FileName = "http://www.mediafire.com/?8esh5aslkb569a6"
        xproc_2.Start()
    End Sub

    Private Sub اصلاحهمهتراکنشهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles اصلاحهمهتراکنشهاToolStripMenuItem.Click
        eslahe_kol.Show()
    End Sub

    Private Sub اطلاعاتاصلیصندوقToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles اطلاعاتاصلیصندوقToolStripMenuItem.Click
        base_data.Show()
    End Sub

    Private Sub معرفیبانکهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles معرفیبانکهاToolStripMenuItem.Click
        Try
            banks.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' The write happens only when the activation item's caption equals exactly the text tested
        ' here. Writing under HKEY_LOCAL_MACHINE normally needs administrator rights, and any
        ' exception from it leaves the handler before splash.Close runs.
        If فعالسازیToolStripMenuItem.Text = "فعال شده با قفل سخت افزاری" Then
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\jallemex\gharzolhasane", "server_root", "2")
            ' Save persists only the application settings; the registry value above is stored by
            ' SetValue itself.
            My.Settings.Save()
        End If

        splash.Close()
    End Sub

    Private Sub ارسالایمیلبهاعضاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ارسالایمیلبهاعضاToolStripMenuItem.Click
        Try
            send_mail.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ریزحسابصندوقToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ریزحسابصندوقToolStripMenuItem.Click
        rep_sandogh_tarakonesh.Show()
    End Sub

    Private Sub ریزحساباعضاToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ریزحساباعضاToolStripMenuItem1.Click
        rep_aza_tarakonesh.Show()
    End Sub

    Private Sub ریزحسابواریزوبرداشتخاصToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ریزحسابواریزوبرداشتخاصToolStripMenuItem1.Click
        ' Unlike the earlier special-transactions handler, this one also enables Button6, retitles
        ' the report window and records a header before running the report.
        rep_aza_tarakonesh.LBL_HESAB_NO.Text = "19900098000"

        rep_aza_tarakonesh.Button1.Visible = False
        rep_aza_tarakonesh.Button2.Enabled = True
        rep_aza_tarakonesh.Button3.Enabled = True
        rep_aza_tarakonesh.Button4.Enabled = True
        rep_aza_tarakonesh.Button5.Enabled = True
        rep_aza_tarakonesh.Button6.Enabled = True

        rep_aza_tarakonesh.Text = "ریز حساب واریز و برداشت های خاص"
        ' The header joins the fixed account value and a title into one string. It is saved before
        ' Show and the Button2 click, so it is already in settings when the report runs.
        My.Settings.name_header = "19900098000" + "حساب واریز و برداشت های خاص"
        My.Settings.Save()
        rep_aza_tarakonesh.Show()
        rep_aza_tarakonesh.Button2.PerformClick()
    End Sub

    Private Sub ترازصندوقAlt7ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ترازصندوقAlt7ToolStripMenuItem.Click
        Try
            ' The date, fund name and balance are copied into settings and saved before the report
            ' opens, so the values are in place when it starts.
            My.Settings.now_date = lbl_date.Text
            My.Settings.name_gharzolhasane = lbl_name_gharzolhasane.Text
            ' Both the ASCII comma and the Arabic comma are removed, so a displayed balance of
            ' 1,250،000 is stored as 1250000. No other characters are stripped, so any other text
            ' in the label passes through unchanged.
            My.Settings.mande_hesab = Replace(Replace(lbl_mande.Text, ",", ""), "،", "")
            My.Settings.Save()
            rep_taraz_standard.Show()
            rep_taraz_standard.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ترازمالیاعضاToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ترازمالیاعضاToolStripMenuItem1.Click
        rep_taraz_aza.Show()
    End Sub

    Private Sub ماندهبانکAlt8ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ماندهبانکAlt8ToolStripMenuItem.Click
        mande_bank.Show()
    End Sub

    Private Sub لیستاعضاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستاعضاToolStripMenuItem.Click
        ' Same settings hand-off as the balance report, but without the balance.
        My.Settings.name_gharzolhasane = lbl_name_gharzolhasane.Text
        My.Settings.now_date = lbl_date.Text
        My.Settings.Save()
        rep_list_aza.Show()
    End Sub

    Private Sub تنطیماتایمیلصندوقToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تنطیماتایمیلصندوقToolStripMenuItem.Click
        Try
            mail_setup.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub معرفیایمیلاعضاToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles معرفیایمیلاعضاToolStripMenuItem1.Click
        Try
            email_aza.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Try
            send_mail.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        mande_bank.Show()
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        reminder.Show()
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        cheq.Show()
    End Sub

    Private Sub لیستکارمزدهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستکارمزدهاToolStripMenuItem.Click
        rep_karmozd.Show()
    End Sub

    Private Sub انتقالوجهبینحسابهایبانکیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles انتقالوجهبینحسابهایبانکیToolStripMenuItem.Click
        bank_transfer.Show()
    End Sub

    ''' <summary>
    ''' This method has no Handles clause; PictureBox6 opens the same group form.
    ''' </summary>
    Private Sub واریزوبرداشتگروهیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        variz_bardasht_group.Show()

    End Sub

    Private Sub لیستوامهایپرداختیToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستوامهایپرداختیToolStripMenuItem1.Click
        rep_all_vam.Show()
    End Sub

    Private Sub لیستوامهایاعضاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستوامهایاعضاToolStripMenuItem.Click
        rep_vam.Show()
    End Sub

    Private Sub گزارشریزماندهحسابهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشریزماندهحسابهاToolStripMenuItem.Click
        My.Settings.name_gharzolhasane = lbl_name_gharzolhasane.Text
        My.Settings.now_date = lbl_date.Text
        My.Settings.Save()
        rep_list_hesab.Show()
    End Sub

    Private Sub صندوقپولهایمتفرقهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles صندوقپولهایمتفرقهToolStripMenuItem.Click
        motofareghe.Show()
    End Sub

    Private Sub پشتیبانیآنلاینToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles پشتیبانیآنلاینToolStripMenuItem.Click
        Dim xproc As System.Diagnostics.Process = New System.Diagnostics.Process

        xproc.StartInfo.FileName = "http://helpdesk.example/page/support"
        xproc.Start()
    End Sub

    ''' <summary>
    ''' This method has no Handles clause and opens the same group form as PictureBox6.
    ''' </summary>
    Private Sub بازToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        variz_bardasht_group.Show()
    End Sub

    Private Sub بازپرداختاقساطبادفترچهقسطToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بازپرداختاقساطبادفترچهقسطToolStripMenuItem.Click
        Try

            daftarche_aghsat.Show()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub لیستاقساطمعوقToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستاقساطمعوقToolStripMenuItem.Click
        rep_aghsat_moavagh.Show()
    End Sub

    Private Sub واریزوبرداشتهایخاصToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles واریزوبرداشتهایخاصToolStripMenuItem.Click
        variz_bardasht_sandogh.Show()
    End Sub

    Private Sub تسهیمسودبینحسابهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تسهیمسودبینحسابهاToolStripMenuItem.Click
        sood.Show()
    End Sub

    Private Sub لیستچکToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستچکToolStripMenuItem.Click
        rep_cheq.Show()
    End Sub

    Private Sub لیستچکهایصندوقToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستچکهایصندوقToolStripMenuItem1.Click
        rep_list_cheq.Show()
    End Sub

    Private Sub ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem.Click
        ' The label is preset before Show and the Button2 click, as in the other fixed-account
        ' handlers. The header is changed only in the in-memory settings here, with no Save call.
        rep_aza_tarakonesh.LBL_HESAB_NO.Text = "19900099000"
        My.Settings.name_header = "19900099000" + "ریز حساب چک های پاس شده"
        rep_aza_tarakonesh.Button1.Visible = False
        rep_aza_tarakonesh.Button2.Enabled = True
        rep_aza_tarakonesh.Button3.Enabled = True
        rep_aza_tarakonesh.Button4.Enabled = True
        rep_aza_tarakonesh.Button5.Enabled = True
        rep_aza_tarakonesh.Button6.Enabled = True
        rep_aza_tarakonesh.Text = "ریز حساب چک های پاس شده"

        rep_aza_tarakonesh.Show()
        rep_aza_tarakonesh.Button2.PerformClick()
    End Sub

    Private Sub چاپکارتعضویتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چاپکارتعضویتToolStripMenuItem.Click
        rep_kart_ozviyat.Show()
    End Sub

    Private Sub چاپدفترچهحسابToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چاپدفترچهحسابToolStripMenuItem1.Click
        rep_daftarche_hesab.Show()
    End Sub

    Private Sub خلاصهدفترچهحسابToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles خلاصهدفترچهحسابToolStripMenuItem.Click
        rep_kholase_daftarche.Show()
    End Sub

    Private Sub تنظیماتفونتگزارشهاToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles تنظیماتفونتگزارشهاToolStripMenuItem.Click
        font_set.Show()
    End Sub

    Private Sub نوبتدهیپرداختوامToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles نوبتدهیپرداختوامToolStripMenuItem.Click
        vam_nobat.Show()
    End Sub

    Private Sub پنلارسالپیامکوتاهsmsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles پنلارسالپیامکوتاهsmsToolStripMenuItem.Click
        send_sms.Show()
    End Sub

    Private Sub تنظیماتپنلپیامکوتاهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تنظیماتپنلپیامکوتاهToolStripMenuItem.Click
        sms_setting.Show()
    End Sub

    Private Sub ثبتشمارهتلفنهمراهاعضاجهتارسالپیامکToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ثبتشمارهتلفنهمراهاعضاجهتارسالپیامکToolStripMenuItem.Click
        mobile_sabt.Show()
    End Sub

    Private Sub ترازمالیهمهاعضاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ترازمالیهمهاعضاToolStripMenuItem.Click
        rep_taraz_all.Show()
    End Sub

    Private Sub وامنگرفتهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles وامنگرفتهToolStripMenuItem.Click
        rep_null_vam.Show()
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        ' Starts the system calculator by file name, which is resolved through the system search
        ' path.
        System.Diagnostics.Process.Start("calc.exe")
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' HH gives a 24-hour clock, for example 14:05:09. The date label is refreshed from
        ' persian_date() on the same tick.
        lbl_time.Text = DateTime.Now.ToString("HH:mm:ss")
        lbl_date.Text = persian_date()
    End Sub

    ''' <summary>
    ''' One tick after start the activation window counts the trial days: it minimises itself while
    ''' 45 or more remain and closes the menu once 60 have passed. An activated program turns the
    ''' activation item off, which load_base_data shows as the full edition.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping the timer first makes this check run only once, even if the body throws.
        Timer1.Stop()
        Try
            ' Any setting value other than 1 opens the activation window. Exceptions from either
            ' branch are swallowed, so a failure inside load_base_data shows no message.
            If My.Settings.user <> 1 Then
                activation.Show()
            Else
                فعالسازیToolStripMenuItem.Enabled = False
                load_base_data()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        rep_aghsat_moavagh.Show()
    End Sub

    Private Sub تالارگفتگوToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تالارگفتگوToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://forum.example/forum")
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        System.Diagnostics.Process.Start("http://www.forum.example/catgory/4/post/15")
    End Sub

    Private Sub لیستوامهایتسویهشدهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستوامهایتسویهشدهToolStripMenuItem.Click
        rep_vam_tasvie.Show()
        rep_vam_tasvie.Focus()
    End Sub

    Private Sub چاپدفترچهاقساطToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چاپدفترچهاقساطToolStripMenuItem.Click
        daftarche_aghsat.Show()
        daftarche_aghsat.Focus()

    End Sub

    Private Sub TrackBar1_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Position 0 hides Panel3 and stores 0 in nemayesh_etelaat; any other position shows it
        ' and stores 1. The choice is saved immediately, and focus moves to TrackBar2 in both
        ' cases.
        If TrackBar1.Value = 0 Then
            Panel3.Visible = False
            TrackBar2.Focus()
            My.Settings.nemayesh_etelaat = 0
            My.Settings.Save()
        Else
            Panel3.Visible = True
            TrackBar2.Focus()
            My.Settings.nemayesh_etelaat = 1
            My.Settings.Save()
        End If

    End Sub

    ''' <summary>
    ''' Same two-picture hover swap as the minimise and close buttons.
    ''' </summary>
    Private Sub pic_max2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_max2.MouseEnter
        Me.pic_max.Visible = True
        pic_max2.Visible = False
    End Sub

    Private Sub pic_max_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_max.MouseLeave
        pic_max.Visible = False
        pic_max2.Visible = True
    End Sub

    Private Sub pic_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_max.Click
        ' Hides rather than closes, so this window and its state survive while main2 is shown.
        main2.Show()
        Me.Hide()
    End Sub

    Private Sub لیستوامهایجاریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستوامهایجاریToolStripMenuItem.Click
        rep_vam_jari.Show()
        rep_vam_jari.Focus()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        rep_zamen.Show()
        rep_zamen.Focus()
    End Sub

    Private Sub ریزحسابصندوقپولهایمتفرقهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ریزحسابصندوقپولهایمتفرقهToolStripMenuItem.Click
        rep_pool_motofareghe.Show()
        rep_pool_motofareghe.Focus()
    End Sub

    Private Sub وضعیتواریزیاعضاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles وضعیتواریزیاعضاToolStripMenuItem.Click
        rep_variz_vaziyat.Show()
        rep_variz_vaziyat.Focus()
    End Sub

    Private Sub انتخابفایلصندوقToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles انتخابفایلصندوقToolStripMenuItem.Click
        constring.Show()
        constring.Focus()
    End Sub

    Private Sub واریزوبرداشتگروهیبامبلغپیشفرضToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        variz_bardasht_group2.Show()
        variz_bardasht_group2.Focus()
    End Sub

    Private Sub انتقالوجهبینحساباعضاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles انتقالوجهبینحساباعضاToolStripMenuItem.Click
        aza_transfer.Show()
        aza_transfer.Focus()
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Fades the window in by multiplying its opacity by 1.2 each tick. Starting from 0.2 it
        ' goes 0.24, 0.288 and so on, passing 1 on the ninth tick (0.2 × 1.2^9 ≈ 1.03);
        ' Form.Opacity clamps that to 1, and the next tick stops the timer. This needs a non-zero
        ' starting opacity, since 0 × 1.2 stays 0 and the timer would never stop.
        If Me.Opacity < 1 Then
            Me.Opacity = Me.Opacity * 1.2
        Else
            Me.Timer3.Stop()
        End If
    End Sub

    Private Sub بصورتتکیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بصورتتکیToolStripMenuItem.Click
        variz_bardasht.Show()
        variz_bardasht.Focus()
    End Sub

#Region " Descr "


#End Region



End Class
