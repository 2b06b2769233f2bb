
' The jobs of the two main windows: the dashboard, the gates, the trial, leaving, switching windows,
' the saved choices, and the outside programs and addresses they start.
Public Class MainTests
    ''' <summary>
    ''' Base directory of the test run, used for DB.mdb and its backup and as the working directory
    ''' in the calculator test.
    ''' </summary>
    Private Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    ''' <summary>
    ''' Registry key whose server_root value the trial tests set, read and put back.
    ''' </summary>
    Private Const Key As String = "HKEY_LOCAL_MACHINE\SOFTWARE\jallemex\gharzolhasane"
    ''' <summary>
    ''' Kept in sorted order, because the help test compares the sorted lines written back with this
    ''' array as it stands.
    ''' </summary>
    Private Shared ReadOnly Addresses As String() = {"http://downloads.example/help", "http://vendor-site.example/پشتبانی", "http://www.vendor-blog.example/forum"}
    ''' <summary>
    ''' Each started address appends one line here, so all three programs can write to the same
    ''' file.
    ''' </summary>
    Private Shared ReadOnly Opened As String = Path.Combine(Path.GetTempPath(), "gharzolhasane-opened.txt")

    ' Mono starts an address as a program found on PATH (it opens no browser), so a PATH entry of the
    ' tests' own holds, under each address, a program that writes the address down.
    Shared Sub New()
        Dim bin = Path.Combine(Path.GetTempPath(), "gharzolhasane-path")
        For Each address In Addresses
            Dim program = bin & "/" & address
            Directory.CreateDirectory(Path.GetDirectoryName(program))
            File.WriteAllText(program, "#!/bin/sh" & vbLf & "echo '" & address & "' >> " & Opened & vbLf)
            ' chmod +x is awaited so each script can run before any test starts it.
            Process.Start("chmod", "+x " & program).WaitForExit()
        Next
        ' bin goes first on PATH so these scripts are found ahead of any other program with the
        ' same name.
        Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ''' <summary>
    ''' Formats the Persian-calendar date daysAgo days before now as yyyy/MM/dd with zero padding; a
    ''' negative value gives a future date, so Persian(-30) is thirty days ahead.
    ''' </summary>
    Private Shared Function Persian(daysAgo As Integer) As String
        Dim day = Date.Now.AddDays(-daysAgo), calendar As New Globalization.PersianCalendar
        Return Format(calendar.GetYear(day), "0000") & "/" & Format(calendar.GetMonth(day), "00") & "/" & Format(calendar.GetDayOfMonth(day), "00")
    End Function

    ' Raises a control's own event handler as the user's action does (OnScroll, OnKeyDown).

    Private Shared Sub ClearRegistry()
        ' CreateSubKey opens the key or makes it, and DeleteValue with False does not throw when
        ' server_root is already absent.
        Registry.LocalMachine.CreateSubKey("SOFTWARE\jallemex\gharzolhasane").DeleteValue("server_root", False)
    End Sub

    <Fact>
    Public Sub Dashboard_shows_balance_loans_reminders_cheques_overdue_instalments_name_and_clock()
        Ui.Run(Sub()
                   Ui.Sql("update tbl_base_data set name = 'صندوق آزمون'")
                   ' Expected totals from these rows: lbl_mande 700000 = 1000000 - 400000 +
                   ' 100000, lbl_mande_vam -300000 = -400000 + 100000, and lbl_sarmaye 1000000
                   ' from the deposit alone.
                   Ui.Sql("insert into tbl_variz_bardasht (sh_hesab, date_tarakonesh, mablagh, noe_variz, moshtari) values (100001, @d, 1000000, 'واریز به حساب', 'علی')", Persian(90))
                   Ui.Sql("insert into tbl_variz_bardasht (sh_hesab, date_tarakonesh, mablagh, noe_variz, moshtari) values (1, @d, -400000, 'پرداخت وام', 'علی')", Persian(80))
                   Ui.Sql("insert into tbl_variz_bardasht (sh_hesab, date_tarakonesh, mablagh, noe_variz, moshtari) values (2, @d, 100000, 'بازپرداخت قسط', 'علی')", Persian(40))
                   ' Four instalments of 50000 on record 2: unpaid and 20 days late, unpaid and 50
                   ' days late, paid, and unpaid but due in 30 days; only the two late unpaid ones
                   ' appear, the older in Label15 and Label13 left empty.
                   For Each row In {({Persian(20), "پرداخت نشده"}), ({Persian(50), "پرداخت نشده"}), ({Persian(60), "پرداخت شده"}), ({Persian(-30), "پرداخت نشده"})}
                       Ui.Sql("insert into tbl_daftar_aghsat (tbl_variz_bardasht_id, date_sarresid, ghest_mablagh, vaziyat_pardakht) values (2, @d, 50000, @v)", row(0), row(1))
                   Next
                   ' Reminders ending yesterday, in 5 days and in 2 days: the ended one is
                   ' dropped, the rest are listed sooner end first, and Label9 stays empty.
                   For Each row In {({"گذشته", Persian(1)}), ({"بیمه", Persian(-5)}), ({"جلسه", Persian(-2)})}
                       Ui.Sql("insert into tbl_reminder (mozoo, date_start, date_end) values (@m, '1404/01/01', @e)", row(0), row(1))
                   Next
                   ' Of the two cheques, only the one with vaziyat '-' is listed, leaving Label11
                   ' empty.
                   Ui.Sql("insert into tbl_cheq (noe_cheq, bank, date_cheq, mablagh, vaziyat) values ('دریافتی', 'ملی', '1404/02/01', '500', '-'), ('صادره', 'ملت', '1404/01/01', '700', 'پاس شده')")
                   Ui.LogIn()
                   Dim main2 = Ui.Forms.main2
                   Assert.Equal(FormatNumber(700000, 0), main2.lbl_mande.Text)
                   Assert.Equal(FormatNumber(-300000, 0), main2.lbl_mande_vam.Text)
                   Assert.Equal(FormatNumber(1000000, 0), main2.lbl_sarmaye.Text)
                   Assert.Equal({"جلسه-پایان:" & Persian(-2), "بیمه-پایان:" & Persian(-5), ""}, {main2.lbl_reminder.Text, main2.Label8.Text, main2.Label9.Text})
                   Assert.Equal({"دریافتی-ملی-1404/02/01مبلغ:500", ""}, {main2.Label12.Text, main2.Label11.Text})
                   Assert.Equal({"علیرسید" & Persian(50) & "مبلغ50000", "علیرسید" & Persian(20) & "مبلغ50000", ""}, {main2.Label15.Text, main2.Label14.Text, main2.Label13.Text})
                   Assert.Equal("صندوق آزمون", main2.lbl_name_gharzolhasane.Text)
                   Assert.Equal(Persian(0), main2.lbl_date.Text)
                   Assert.Equal(Persian(0), Ui.Forms.main.lbl_date.Text)
                   ' The clocks update by themselves, so the test waits until main2 shows the
                   ' current HH:mm and main the current HH:mm:ss.
                   Assert.True(Ui.WaitFor(Function() main2.lbl_time.Text = Date.Now.ToString("HH:mm") AndAlso Ui.Forms.main.lbl_time.Text = Date.Now.ToString("HH:mm:ss"), 10000))
                   Assert.Equal("نسخه آزمایشی", main2.lbl_noskhe.Text)
                   Assert.False(main2.Label16.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Corrections_tab_opens_for_user_1_only()
        For Each user In {"1", "2"}
            Ui.Run(Sub()
                       ' A second user with password 2 lets the loop sign in as user 2 as well.
                       Ui.Sql("insert into tbl_users (name, family, semat, pass) values ('کاربر', 'دوم', 'حسابدار', '2')")
                       Ui.LogIn(user, user)
                       ' ToolStrip3 must become enabled for user 1 and stay disabled for user 2
                       ' for the whole wait.
                       Assert.Equal(user = "1", Ui.WaitFor(Function() Ui.Forms.main2.ToolStrip3.Enabled, 1500))
                   End Sub)
        Next
    End Sub

    <Fact>
    Public Sub Trial_counts_down_at_start_and_after_60_days_closes_mains_menu_even_after_a_report()
        Ui.Run(Sub()
                   ' A trial started today must show 60 days left and keep main's menu usable,
                   ' with its activation item disabled.
                   Ui.Settings.user_date = Persian(0)
                   Ui.LogIn()
                   Assert.True(Ui.WaitFor(Function() Ui.Forms.activation.Visible))
                   Assert.StartsWith("60روز دیگر", Ui.Forms.activation.Label8.Text)
                   Assert.False(Ui.Forms.main.فعالسازیToolStripMenuItem.Enabled)
                   Assert.True(Ui.Forms.main.MenuStrip1.Enabled)
               End Sub)
        Ui.Run(Sub()
                   ' A start 70 days ago is past the 60 days; opening a report through
                   ' ToolStripMenuItem9 must still end with main's menu disabled and leave
                   ' user_date unchanged.
                   Ui.Settings.user_date = Persian(70)
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripMenuItem9.PerformClick()
                   Assert.True(Ui.WaitFor(Function() Not Ui.Forms.main.MenuStrip1.Enabled))
                   Assert.Equal(Persian(70), Ui.Settings.user_date)
                   Assert.StartsWith("فرصت استفاده رایگان از برنامه تمام شده", Ui.Forms.activation.Label8.Text)
                   ' Alt+E, which opens send_mail in the Alt-key test, must open nothing once the
                   ' trial has ended.
                   Ui.Raise(Ui.Forms.main, "OnKeyDown", New KeyEventArgs(Keys.Alt Or Keys.E))
                   Assert.False(Ui.Forms.send_mail.Visible)
               End Sub)
    End Sub

    ' An ended trial, a program locked by six wrong codes on a fresh first day, and an empty first day
    ' once the start window has been confirmed: main2's buttons, Alt keys and menus open nothing, the
    ' classic window's picture buttons are off, and only the activation window and leaving remain.
    <Fact>
    Public Sub Ended_or_locked_trial_leaves_only_activation_and_leaving()
        ' The current server_root is kept so Finally can write it back or remove it.
        Dim before = Registry.GetValue(Key, "server_root", Nothing)
        Try
            ' Each case is user_date, user and server_root: 70 days ago with user 2 and 0; today
            ' with user 5, the value six wrong codes leave; and an empty date with user 2 once
            ' server_root is 1.
            For Each trial In {({Persian(70), "2", "0"}), ({Persian(0), "5", "0"}), ({"", "2", "1"})}
                Registry.SetValue(Key, "server_root", trial(2))
                Ui.Run(Sub()
                           Ui.Settings.user_date = trial(0)
                           Ui.Settings.user = trial(1)
                           ' splash is taken before login so its disposal can be checked once
                           ' main2 closes.
                           Dim program = Ui.Forms.splash
                           Ui.LogIn()
                           Dim main2 = Ui.Forms.main2, activation = Ui.Forms.activation
                           ' The wait needs both at once: the activation window shown and main2's
                           ' tab control disabled.
                           Assert.True(Ui.WaitFor(Function() activation.Visible And Not main2.TabControl1.Enabled))
                           Assert.StartsWith("فرصت استفاده رایگان از برنامه تمام شده", activation.Label8.Text)
                           ' Alt+0, Button35 and the about item are tried in turn, and none may
                           ' open a moshtari or about window.
                           Ui.Raise(main2, "OnKeyDown", New KeyEventArgs(Keys.Alt Or Keys.D0))
                           main2.Button35.PerformClick()
                           main2.دربارهToolStripMenuItem.PerformClick()
                           Assert.Empty(Application.OpenForms.OfType(Of Global.gharzolhasane.moshtari)())
                           Assert.Empty(Application.OpenForms.OfType(Of Global.gharzolhasane.about)())
                           Assert.False(main2.CntMenuSetting.Visible)
                           ' A disabled tool strip or picture box takes no click (Mono's PerformClick on an item skips that check).
                           Assert.False(main2.ToolStripButton1.Enabled Or Ui.Forms.main.PictureBox1.Enabled Or Ui.Forms.main.MenuStrip1.Enabled)
                           ' activation's Button1 and main2's activation item must leave the
                           ' activation window open.
                           activation.Button1.PerformClick()
                           main2.فعالسازیToolStripMenuItem.PerformClick()
                           Assert.True(Ui.Forms.activation.Visible)
                           ' Closing main2 is the remaining way out, and it must dispose splash.
                           main2.Close()
                           Assert.True(program.IsDisposed)
                       End Sub)
            Next
        Finally
            ' A value that was missing before the test is removed again; otherwise the saved value
            ' is written back.
            If before Is Nothing Then ClearRegistry() Else Registry.SetValue(Key, "server_root", before)
        End Try
    End Sub

    <Fact>
    Public Sub Activated_program_shows_the_full_edition()
        Ui.Run(Sub()
                   Ui.Settings.user = "1"
                   Ui.LogIn()
                   Dim main2 = Ui.Forms.main2
                   ' With user 1, both main windows must show the full-edition caption, and
                   ' main2's backup and rebuild items must be enabled.
                   Assert.True(Ui.WaitFor(Function() main2.lbl_noskhe.Text = "نسخه اصلی" And Ui.Forms.main.lbl_noskhe.Text = "نسخه اصلی"))
                   Assert.True(main2.ایجادنسخهپشتیبانToolStripMenuItem.Enabled And main2.بازسازیاطلاعاتToolStripMenuItem.Enabled)
                   Assert.False(Ui.Forms.activation.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Main_opens_the_menu_item_whose_caption_shows_the_Alt_key()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Raise(Ui.Forms.main, "OnKeyDown", New KeyEventArgs(Keys.Alt Or Keys.E))
                   Assert.True(Ui.Forms.send_mail.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Wrong_activation_code_is_refused_and_the_sixth_try_locks_the_program()
        Ui.Run(Sub()
                   Ui.Settings.user_date = Persian(0)
                   Ui.LogIn()
                   Dim activation = Ui.Forms.activation, program = Ui.Forms.splash
                   Ui.Forms.main2.فعالسازیToolStripMenuItem1.PerformClick()
                   activation.txt_phone_number.Text = "09120000000"
                   ' The request is made only while the current second is between 1 and 49, at
                   ' least ten seconds before the next minute starts.
                   Ui.WaitFor(Function() Date.Now.Second > 0 AndAlso Date.Now.Second < 50, 12000)
                   activation.btn_request.PerformClick()
                   Assert.True(Ui.WaitFor(Function() activation.btn_active.Enabled, 9000))
                   Assert.True(IsNumeric(activation.txt_request_cod.Text))
                   ' Six wrong codes are each refused with a message, and the sixth also sets user
                   ' to 5 and disposes splash.
                   For i = 1 To 6
                       activation.txt_active.Text = "1"
                       activation.btn_active.PerformClick()
                   Next
                   Assert.Equal(6, Ui.Said.Where(Function(s) s = "کد فعال سازی اشتباه میباشد").Count)
                   Assert.Contains(Ui.Said, Function(s) s.StartsWith("بنا به دلایل امنیتی نرم افزار غیر فعال شد"))
                   Assert.Equal("5", Ui.Settings.user)
                   Assert.True(program.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub Start_records_the_trials_first_day_once_and_is_not_shown_after_it_is_confirmed()
        Dim before = Registry.GetValue(Key, "server_root", Nothing)
        Try
            ' First run: with server_root cleared, a preset user_date is kept as is and the start
            ' window shows.
            ClearRegistry()
            Ui.Run(Sub()
                       Ui.Settings.user_date = "1404/01/01"
                       Ui.LogIn()
                       Assert.True(Ui.Forms.start.Visible)
                       Assert.Equal("1404/01/01", Ui.Settings.user_date)
                   End Sub)
            ' Second run: with no date set beforehand, login records today, start shows it, and
            ' its OK button sets server_root to 1.
            ClearRegistry()
            Ui.Run(Sub()
                       Ui.LogIn()
                       Assert.Equal(Persian(0), Ui.Settings.user_date)
                       Assert.Equal(Persian(0), Ui.Forms.start.lbl_date.Text)
                       Ui.Forms.start.btn_ok.PerformClick()
                       Assert.False(Ui.Forms.start.Visible)
                       Assert.Equal("1", Registry.GetValue(Key, "server_root", Nothing))
                   End Sub)
            ' Third run: with server_root at 1, user_date reads empty and no start form is open.
            Ui.Run(Sub()
                       Ui.LogIn()
                       Assert.Equal("", Ui.Settings.user_date)
                       Assert.Empty(Application.OpenForms.OfType(Of start)())
                   End Sub)
        Finally
            If before Is Nothing Then ClearRegistry() Else Registry.SetValue(Key, "server_root", before)
        End Try
    End Sub

    <Fact>
    Public Sub Log_out_returns_to_login_with_the_password_cleared_and_exit_ends_the_program()
        Ui.Run(Sub()
                   ' splash is kept to check that logging out leaves it alive while closing main2
                   ' disposes it.
                   Dim login = Ui.LogIn(), program = Ui.Forms.splash
                   ' Changing user brings back login with the password emptied, and signing in
                   ' again with password 1 reopens main2.
                   Ui.Forms.main2.تغییرکاربرToolStripMenuItem1.PerformClick()
                   Assert.True(login.Visible)
                   Assert.Equal("", login.txt_pass.Text)
                   Assert.False(program.IsDisposed)
                   login.txt_pass.Text = "1"
                   login.Button1.PerformClick()
                   Dim main2 = Ui.Forms.main2
                   Assert.True(main2.Visible)
                   main2.Close()
                   Assert.True(program.IsDisposed)
                   Assert.True(login.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub Classic_and_new_windows_switch_and_the_classic_one_fades_in()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Dim main = Ui.Forms.main, main2 = Ui.Forms.main2
                   ' The classic-mode item swaps main2 for main, which then fades in until its
                   ' Opacity reaches 1.
                   main2.حالتقدیمیToolStripMenuItem.PerformClick()
                   Assert.True(main.Visible And Not main2.Visible)
                   Assert.True(Ui.WaitFor(Function() main.Opacity >= 1))
                   Assert.False(main.Label16.Visible)
                   ' Label16 stays hidden but holds text ending with the application folder.
                   Assert.EndsWith(My.Application.Info.DirectoryPath, main.Label16.Text)
                   ' pic_max goes back to main2, and pic_close then disposes main and leaves login
                   ' visible.
                   Ui.Click(main.pic_max)
                   Assert.True(main2.Visible And Not main.Visible)
                   Ui.Click(main.pic_close)
                   Assert.True(main.IsDisposed And Ui.Forms.login.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Saved_wallpaper_and_balance_choice_are_restored_at_start()
        ' The panel image is compared by size: 37x23 for this file, and the
        ' Blue_Abstract_Wallpaper1 resource's size when the saved path does not exist.
        Dim picture = Path.Combine(Path.GetTempPath(), "gharzolhasane-wallpaper.png")
        Using image As New Bitmap(37, 23)
            image.Save(picture, Imaging.ImageFormat.Png)
        End Using
        For Each wallpaper In {picture, "/no/such/picture.png"}
            Ui.Run(Sub()
                       Ui.Settings.background = wallpaper
                       ' nemayesh_etelaat "0" must hide main2's three balance labels and main's
                       ' Panel3.
                       Ui.Settings.nemayesh_etelaat = "0"
                       Ui.LogIn()
                       Dim main = Ui.Forms.main, main2 = Ui.Forms.main2
                       Assert.Equal(If(wallpaper = picture, New Size(37, 23), Global.gharzolhasane.My.Resources.Blue_Abstract_Wallpaper1.Size), main2.Panel1.BackgroundImage.Size)
                       ' A cancelled choice of a new wallpaper keeps the saved one.
                       Ui.Pressed.Enqueue("Cancel")
                       main2.Button1.PerformClick()
                       Assert.Equal(wallpaper, Ui.Settings.background)
                       Assert.False(main2.lbl_mande.Visible Or main2.lbl_mande_vam.Visible Or main2.lbl_sarmaye.Visible)
                       main2.حالتقدیمیToolStripMenuItem.PerformClick()
                       Assert.False(main.Panel3.Visible)
                       ' Moving TrackBar1 to 1 and raising OnScroll must show Panel3 and save "1"
                       ' back to nemayesh_etelaat.
                       main.TrackBar1.Value = 1
                       Ui.Raise(main.TrackBar1, "OnScroll", EventArgs.Empty)
                       Assert.True(main.Panel3.Visible)
                       Assert.Equal("1", Ui.Settings.nemayesh_etelaat)
                   End Sub)
        Next
    End Sub

    <Fact>
    Public Sub Backup_and_restore_copy_the_database_through_backup_restore()
        ' DB.mdb and DB.bck are deleted before and after, so each run starts with neither and
        ' leaves neither behind.
        Dim database = Path.Combine(Folder, "DB.mdb"), backup = Path.Combine(Folder, "DB.bck")
        File.Delete(database)
        File.Delete(backup)
        Try
            Ui.Run(Sub()
                       Ui.Settings.constr = database
                       Ui.LogIn()
                       Dim main2 = Ui.Forms.main2
                       ' One reminder row serves as the marker: it is backed up, deleted, and must
                       ' come back with the restore.
                       Ui.Sql("insert into tbl_reminder (mozoo) values ('پشتیبان')")
                       main2.ایجادپشتیبانToolStripMenuItem.PerformClick()
                       ' Press(30) and Press(70) click backup_restore's window at heights 30 and
                       ' 70; the backup counts as done once DB.bck exists with DB.mdb's length.
                       Press(30)
                       Assert.True(Ui.WaitFor(Function() File.Exists(backup) AndAlso New FileInfo(backup).Length = New FileInfo(database).Length, 10000))
                       Ui.Sql("delete from tbl_reminder")
                       main2.بازیابیفایلپشتیبانToolStripMenuItem.PerformClick()
                       Press(70)
                       Assert.True(Ui.WaitFor(Function() Ui.Sql("select * from tbl_reminder").Rows.Count = 1, 10000))
                   End Sub)
        Finally
            File.Delete(database)
            File.Delete(backup)
        End Try
    End Sub

    <Fact>
    Public Sub Backup_folder_chosen_in_the_dialog_is_kept_and_a_cancel_clears_it()
        Ui.Run(Sub()
                   Ui.LogIn()
                   For Each answer In {"OK", "Cancel"}
                       Ui.Pressed.Enqueue(answer)
                       Ui.Forms.main2.ToolStripButton20.PerformClick()
                       ' OK must store the Desktop folder in masir and Cancel must clear it to an
                       ' empty string, each adding its own message.
                       Assert.Equal(If(answer = "OK", Environment.GetFolderPath(Environment.SpecialFolder.Desktop), ""), Ui.Settings.masir)
                   Next
                   Assert.Equal({"مسیر فایل پشتیبان اتوماتیک ذخیره شد", "مسیر فایل پشتیبان اتوماتیک حذف شد"}, Ui.Said)
               End Sub)
    End Sub

    ' Clicks backup_restore's window at the given height, as the user does, once it shows.
    Private Shared Sub Press(y As Integer)
        ' xdotool waits for a visible window named exactly backup_restore, moves it to 0,0, pauses
        ' one second and clicks at x 150 and the given y inside it; UseShellExecute False starts
        ' xdotool directly.
        Dim xdotool = Process.Start(New ProcessStartInfo("xdotool", "search --sync --onlyvisible --name ^backup_restore$ windowmove %1 0 0 sleep 1 mousemove --window %1 150 " & y & " click 1") With {.UseShellExecute = False})
        ' The test fails if xdotool has not finished within the wait, for example when the window
        ' never appears.
        Assert.True(Ui.WaitFor(Function() xdotool.HasExited, 10000))
    End Sub

    <Fact>
    Public Sub Calculator_button_starts_calc_exe_which_starts_xcalc()
        ' Ids of xcalc processes already running are noted so that only ones started by this test
        ' count.
        Dim before = Process.GetProcessesByName("xcalc").Select(Function(p) p.Id).ToList(), directory = Environment.CurrentDirectory
        ' An xcalc started since, on this test's own display.
        Dim started = Function() Process.GetProcessesByName("xcalc").Where(Function(p) Not before.Contains(p.Id) AndAlso File.ReadAllText("/proc/" & p.Id & "/environ").Contains("DISPLAY=" & Environment.GetEnvironmentVariable("DISPLAY") & vbNullChar)).ToList()
        Try
            ' Button34 runs with Folder as the working directory, and the previous directory comes
            ' back in Finally.
            Environment.CurrentDirectory = Folder
            Ui.Run(Sub()
                       Ui.LogIn()
                       Ui.Forms.main2.Button34.PerformClick()
                       Assert.True(Ui.WaitFor(Function() started().Any(), 10000))
                   End Sub)
        Finally
            Environment.CurrentDirectory = directory
            ' Any xcalc started on this display is killed, even when the assertion failed.
            started().ForEach(Sub(p) p.Kill())
        End Try
    End Sub

    <Fact>
    Public Sub Help_support_and_forum_open_their_addresses()
        ' Opened is deleted first so only addresses started by this test are read back.
        File.Delete(Opened)
        Ui.Run(Sub()
                   Ui.LogIn()
                   Dim main2 = Ui.Forms.main2
                   main2.دریافتراهنماینرمافزارToolStripMenuItem1.PerformClick()
                   main2.پشتیبانیآنلاینToolStripMenuItem1.PerformClick()
                   main2.تالارگفتگوToolStripMenuItem1.PerformClick()
                   ' The three programs may write in any order, so the lines are sorted before
                   ' comparing with Addresses.
                   Assert.True(Ui.WaitFor(Function() File.Exists(Opened) AndAlso File.ReadAllLines(Opened).OrderBy(Function(s) s).SequenceEqual(Addresses), 5000))
               End Sub)
    End Sub
End Class
