''' <summary>
''' Runs the trial-and-activation window for the program. On load it either shows the activated
''' state or counts days since the saved first-use date; at 60 or more days it disables main's menu
''' strip and panel and nearly all of main2. Clicking btn_request starts a countdown in that
''' button's text, stepped down by each clock change through Label7, and at the end MAKE_REQUEST
''' builds a numeric request code from the phone number, date and current second. MAKE_ACTIVE_COD
''' derives the expected activation number from that code and compares it with the typed one,
''' storing the outcome in My.Settings.user (1 activated, 5 locked).
''' </summary>
Public Class activation
    ''' <summary>
    ''' Counts wrong activation codes only while this form instance lives; it is never saved, so
    ''' reopening the form starts again at zero.
    ''' </summary>
    Dim active_not_valid As Integer = 0
    ''' <summary>
    ''' Both branches clear CheckBox2 and show GroupBox1.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            CheckBox2.Checked = False
            GroupBox1.Visible = True
        Else
            CheckBox2.Checked = False
            GroupBox1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Setting CheckBox1 to False runs its handler, which shows GroupBox1 again; the next line runs
    ''' afterwards, so GroupBox1 ends hidden.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            CheckBox1.Checked = False
            GroupBox1.Visible = False
            MessageBox.Show("این نسخه از نرم افزار به دلیل دانلود از اینترنت قفل سخت افزاری را پشتیبانی نمی کند،لطفا سی دی نرم افزار را تهیه نمایید", msg_str.title_msg_info)
        Else
        End If
    End Sub

    ''' <summary>
    ''' Only 8 characters are checked here, but txt_phone_number_TextChanged keeps this button
    ''' disabled below 11.
    ''' </summary>
    Private Sub btn_request_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_request.Click
        If txt_phone_number.TextLength < 8 Then
            MessageBox.Show("ابتدا شماره موبایل خود را وارد نمایید", msg_str.title_msg_buzz)
            txt_phone_number.Focus()
            Exit Sub
        End If
        ' "5" starts the countdown that Label7_TextChanged steps down, and disabling the button
        ' blocks repeat clicks meanwhile.
        btn_request.Text = 5
        btn_request.Enabled = False
    End Sub
    Private Sub mohasebe_modat_nasb()
        ' Years count as 365 days and months as 30, so the result is approximate; for example, a
        ' first day of 1402/01/05 and a current date of 1402/03/10 give 0 + (90 - 30) + (10 - 5) =
        ' 65 days. The String variables hold the products and convert back for the subtraction.
        Dim sale, mah, rooz, nasb_now As Double
        Dim sale_now, mah_now, rooz_now, sale_install, mah_install, rooz_install As String
        ' The date label is read as yyyy/mm/dd, taking characters 1–4, 6–7 and 9–10.
        sale_now = (Mid(main.lbl_date.Text, 1, 4) * 365) ' تبدیل سال به شماره روز 
        mah_now = (Mid(main.lbl_date.Text, 6, 2) * 30) ' تبدیل ماه به شماره روز 
        rooz_now = (Mid(main.lbl_date.Text, 9, 2)) ' شماره روز 
        '--------------------------------------------------------
        ' A program locked after six wrong codes (user 5), or a first day left empty or unreadable once
        ' the start window has recorded it, counts as a trial that is over.
        If My.Settings.user = 5 Or Not lbl_active_time.Text Like "####/##/##" Then
            ' Sixty leaves zero days, which sends the code into the expired branch below.
            nasb_now = 60
        Else
            sale_install = (Mid(lbl_active_time.Text, 1, 4) * 365) ' تبدیل سال به شماره روز 
            mah_install = (Mid(lbl_active_time.Text, 6, 2) * 30) ' تبدیل ماه به شماره روز 
            rooz_install = (Mid(lbl_active_time.Text, 9, 2)) ' شماره روز 
            '-----------------------------------------------------------------
            sale = sale_now - sale_install
            mah = mah_now - mah_install
            rooz = rooz_now - rooz_install
            nasb_now = sale + mah + rooz
        End If
        Label8.Text = (60 - nasb_now) & "روز دیگر میتوانید بصورت رایگان از این نرم افزار استفاده نمایید"
        ' While at least 45 days remain, that is 15 or fewer used, main's activation item is
        ' disabled and this form is minimized.
        If 60 - nasb_now >= 45 Then
            main.فعالسازیToolStripMenuItem.Enabled = False
            Me.WindowState = FormWindowState.Minimized
        End If
        ' A negative count means the saved first day is later than today, so today is saved as the
        ' new first day.
        If nasb_now < 0 Then
            My.Settings.user_date = main.lbl_date.Text
            My.Settings.Save()
        End If
        If nasb_now < 60 Then
        Else
            Label8.Text = "فرصت استفاده رایگان از برنامه تمام شده است،نسبت به فعال سازی اقدام کنید"
            main.MenuStrip1.Enabled = False
            ' The classic window's picture buttons, and every button, tab and dashboard part of main2;
            ' of main2's menu only the activation item stays, and the window still closes.
            main.Panel1.Enabled = False
            For Each control As Control In main2.Controls
                control.Enabled = control Is main2.MenuStrip1
            Next
            ' Menu items are not in the Controls collection, so the reports menu is switched off
            ' separately.
            main2.گزارشاتToolStripMenuItem.Enabled = False
            For Each item As ToolStripItem In main2.شروعToolStripMenuItem.DropDownItems
                item.Enabled = item Is main2.فعالسازیToolStripMenuItem
            Next
            Me.BackColor = Color.Orange
        End If
        ' The orange warning begins after 50 used days, before the lock at 60.
        If nasb_now < 50 Then
        Else
            Me.BackColor = Color.Orange
        End If
    End Sub

    Private Sub activation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Timer1.Start()
        CheckBox1.Checked = True
        ' Any value other than 1 goes through the trial count, including 2 from Label2 and 5 after
        ' a lock.
        If My.Settings.user <> 1 Then
            lbl_active_time.Text = My.Settings.user_date
            mohasebe_modat_nasb()
        Else
            txt_phone_number.Enabled = False
            Label3.Text = "نرم افزار فعال شده است"
            CheckBox1.Enabled = False
            CheckBox2.Enabled = False
            Me.BackColor = Color.GreenYellow

        End If
    End Sub

    ''' <summary>
    ''' Label7 changes only when main's time text changes, so the countdown moves once per clock
    ''' change, not once per tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label7.Text = main.lbl_time.Text
    End Sub

    ''' <summary>
    ''' The checks run from "1" up to "5", so each event lowers the text by one step; in the reverse
    ''' order a single event would fall straight from 5 to 1. At "1", MAKE_REQUEST replaces the text
    ''' with a caption, so no check matches again.
    ''' </summary>
    Private Sub Label7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.TextChanged
        If btn_request.Text = "1" Then
            MAKE_REQUEST()
            btn_request.Enabled = True
        End If
        If btn_request.Text = "2" Then
            btn_request.Text = 1
            txt_request_cod.Text = "****"
        End If
        If btn_request.Text = "3" Then
            btn_request.Text = 2
            txt_request_cod.Text = "***"
        End If
        If btn_request.Text = "4" Then
            btn_request.Text = 3
            txt_request_cod.Text = "**"
        End If
        If btn_request.Text = "5" Then
            btn_request.Text = 4
            btn_request.Enabled = False
            txt_request_cod.Text = "*"
        End If
    End Sub
    Private Sub MAKE_REQUEST()
        Dim pass2 As Integer

        Try
            ' Takes characters 3–7 of the phone number and the year and month from the date with
            ' its slashes removed. Non-numeric text throws here and is swallowed by the Catch.
            Dim phone As Integer = Mid(txt_phone_number.Text, 3, 5)
            Dim Date1 As Integer = Mid((Replace(main.lbl_date.Text, "/", "", 1, -1, CompareMethod.Binary)), 1, 4)
            Dim Date2 As Integer = Mid((Replace(main.lbl_date.Text, "/", "", 1, -1, CompareMethod.Binary)), 5, 2)
            Dim day As Integer = Mid((Replace(main.lbl_date.Text, "/", "", 1, -1, CompareMethod.Binary)), 8, 2)
            Dim minute As Integer = Now.Second
            ' When Now.Second is 0, 17536 / 0 gives Infinity, and converting it to Integer throws.
            ' The button text then stays "1", so the next clock change tries again.
            pass2 = phone - minute + (Date1 + day) + ((phone + (minute * Date2)) / 2.7) + (17536 / minute)
            btn_request.Text = "ایجادرمز پرسشی جدید"
            btn_active.Enabled = True
            txt_active.Focus()
            Dim ActiveDirectoryPath As String
            Dim fso As Object
            Dim filestream As Object
            Dim filestream2 As Object
            ActiveDirectoryPath = My.Application.Info.DirectoryPath
            fso = CreateObject("Scripting.FileSystemObject")
            ' The code is written to config.BAT and read back, so the field shows the file's
            ' contents.
            filestream = fso.CreateTextFile(ActiveDirectoryPath & "\config.BAT", True)
            filestream.write(pass2)
            filestream2 = fso.OpenTextFile(ActiveDirectoryPath & "\config.BAT", 1)
            txt_request_cod.Text = filestream2.ReadAll
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txt_phone_number_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_phone_number.TextChanged
        ' A phone number needs at least 11 characters before a request can be made.
        If txt_phone_number.TextLength < 11 Then
            btn_request.Enabled = False
        Else
            btn_request.Enabled = True
            btn_request.Focus()
        End If
    End Sub
    Private Sub MAKE_ACTIVE_COD()
        Dim pass1, pass2, temp, active_cod As Integer
        Dim active_cod2 As String
        Try
            ' For a request code of 12345, pass1 is 12345, temp is 234 (digits 2–4) and pass2 is
            ' 12 (the first two digits). Phone digits 2–5 join the formula.
            pass1 = txt_request_cod.Text
            temp = Mid(pass1, 2, 3)
            pass2 = Mid(pass1, 1, 2)
            Dim phone As Integer = Mid(txt_phone_number.Text, 2, 4)
            active_cod = 6 * ((pass1 * pass2) + (phone / temp) + (pass1 * temp) - 17536) / pass2 + (phone + (pass2 * 3))
            Dim ActiveDirectoryPath As String
            Dim fso As Object
            Dim filestream As Object
            Dim filestream2 As Object
            ActiveDirectoryPath = My.Application.Info.DirectoryPath
            fso = CreateObject("Scripting.FileSystemObject")
            filestream = fso.CreateTextFile(ActiveDirectoryPath & "\ACTIVE.TXT", True)
            filestream.write(active_cod)
            filestream2 = fso.OpenTextFile(ActiveDirectoryPath & "\ACTIVE.TXT", 1)
            active_cod2 = filestream2.ReadAll
            ' The expected code is the value read from ACTIVE.TXT multiplied by pass2, then
            ' compared as text, so extra spaces or leading zeros in the typed code fail the match.
            active_cod2 = active_cod2 * pass2
            If active_cod2 = txt_active.Text Then
                MessageBox.Show("نرم افزار فعال شد", msg_str.title_msg_info)
                My.Settings.user = 1
                ' Save must come before End, which stops the program at once so the next start
                ' reads user 1.
                My.Settings.Save()
                End
            Else
                MessageBox.Show("کد فعال سازی اشتباه میباشد", msg_str.title_msg_buzz)
                ' Only a failed comparison is counted; an exception inside the Try adds nothing.
                active_not_valid = active_not_valid + 1
                If active_not_valid = 6 Then
                    MessageBox.Show("بنا به دلایل امنیتی نرم افزار غیر فعال شد-برای راه اندازی مجدد باید ویندوز خود را تعویض نمایید", msg_str.title_msg_buzz)
                    My.Settings.user = 5
                    My.Settings.Save()
                    login.Close()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btn_active_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_active.Click
        MAKE_ACTIVE_COD()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Puts the settings back to trial state 2 with an empty first-use date and saves them at
        ' once.
        My.Settings.user = 2
        My.Settings.user_date = ""
        My.Settings.Save()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes only this form.
        Me.Close()
    End Sub
End Class
