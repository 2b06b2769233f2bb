
' The text-message service stand-in (stubs/SmsService, built beside the tests) on a free port of 127.0.0.1,
' knowing the panel user "panel" with password "secret"; stopped after the class's tests.
Public Class SmsStandIn
    Implements IDisposable
    ''' <summary>
    ''' Address is the base URL each test writes into the program's smsserver setting; Outbox is a
    ''' fresh temp-file path handed to the service, and its lines are what the tests read as the
    ''' texts sent.
    ''' </summary>
    Public ReadOnly Address, Outbox As String
    Private ReadOnly service As Process

    Public Sub New()
        ' Binding port 0 lets the operating system pick a free port, and the listener is stopped
        ' at once so the service can bind that port.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Address = "http://127.0.0.1:" & port & "/"
        Outbox = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        Dim exe = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(SmsStandIn).Assembly.Location), "SmsService.exe")
        ' The arguments are the service's path, the port, the user, the password and the outbox
        ' path; the paths are quoted so they stay single arguments even with spaces.
        service = Process.Start(New ProcessStartInfo("mono", $"""{exe}"" {port} panel secret ""{Outbox}""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the service prints its first line, so the constructor returns only once the
        ' service has begun running.
        service.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Waiting for exit means the process is gone before the fixture's disposal returns.
        service.Kill()
        service.WaitForExit()
    End Sub
End Class

''' <summary>
''' Through IClassFixture, xUnit builds one SmsStandIn for every test here and disposes it after the
''' last one, so the outbox file is shared between tests.
''' </summary>
Public Class SmsTests
    Implements IClassFixture(Of SmsStandIn)
    Private ReadOnly service As SmsStandIn

    Public Sub New(service As SmsStandIn)
        Me.service = service
    End Sub

    ''' <summary>
    ''' Ui.Run resets the settings before each test, so the server address must be set again in
    ''' every test.
    ''' </summary>
    Private Sub LogInToTheStandIn(tab As TabPage)
        Ui.LogIn()
        Ui.Settings("gharzolhasane_Webreference_smsserver") = service.Address
        Ui.Forms.main2.TabControl1.SelectedTab = tab
    End Sub

    ' Saves the panel window, opened from main2's button, with the stand-in's user, the password and
    ' "text the member after each transaction" ticked.
    Private Shared Function SavePanel(password As String) As sms_setting
        Ui.Forms.main2.ToolStripButton19.PerformClick()
        Dim form = Ui.Forms.sms_setting
        form.txt_user.Text = "panel"
        form.txt_pass.Text = password
        form.txt_number.Text = "30001234"
        form.txt_mobile.Text = "09120000001"
        form.chk_tarakonesh.Checked = True
        form.btn_save.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub Panel_settings_are_saved_once_the_service_accepts_the_user_and_password()
        Ui.Run(Sub()
                   LogInToTheStandIn(Ui.Forms.main2.TabPage3)
                   Dim form = SavePanel("wrong")
                   ' With the wrong password, the panel row's p_user stays "0", showing that the
                   ' rejected save wrote nothing.
                   Assert.Equal({msg_str.error_msg & Environment.NewLine & "نام کاربری یا رمز عبور پنل پیامک اشتباه است"}, Ui.Said)
                   Assert.Equal("0", Ui.Sql("SELECT p_user FROM tbl_sms_panel").Rows(0)(0))
                   form.txt_pass.Text = "secret"
                   form.btn_save.PerformClick()
                   Assert.Equal(msg_str.save_msg, Ui.Said.Last())
                   ' Single() also checks that the table holds exactly one panel row after the
                   ' save.
                   Assert.Equal({"panel", "secret", "30001234", "09120000001"}, Ui.Sql("SELECT p_user, p_pass, p_number, mobile FROM tbl_sms_panel").Rows.Cast(Of DataRow).Single().ItemArray)
                   Assert.Equal("اعتبار پنل: 1000", form.lbl_credit.Text)
                   ' The ticked box is stored in the setting as "1".
                   Assert.Equal("1", Ui.Settings.send_tarakonesh_sms)
               End Sub)
    End Sub

    <Fact>
    Public Sub With_the_setting_ticked_a_deposit_texts_the_members_mobiles()
        Ui.Run(Sub()
                   Ui.Sql("INSERT INTO tbl_moshtari (name, family, pedar) VALUES ('علی', 'رضایی', 'حسن')")
                   Ui.Sql("INSERT INTO tbl_eftetah (moshtari_id, sh_hesab, noe_hesab, date_eftetah, tozihat, vaziyat) VALUES (1, 10000100001, 'پس انداز', '1403/01/01', '-', '-')")
                   Ui.Sql("INSERT INTO tbl_moshtari_mobile (moshtari_id, mobile) VALUES (1, '09121111111')")
                   LogInToTheStandIn(Ui.Forms.main2.TabPage3)
                   SavePanel("secret")
                   ' Each test counts the service's outbox from empty.
                   IO.File.Delete(service.Outbox)
                   MoneyTests.InVariz(Sub(form)
                                          form.txt_jostoju.Text = "رضایی"
                                          ' Clicking row 0 after the search picks the account of
                                          ' the member found by the family name.
                                          Ui.OnCell(form.DataGridView1, "OnCellClick", 0)
                                          form.txt_mablagh.Text = "7,000,000"
                                          form.btn_save.PerformClick()
                                      End Sub)
                   ' The message contains the date shown on the main form, so the expected line is
                   ' built from it.
                   Dim today = Ui.Forms.main.lbl_date.Text
                   Dim sent = IO.File.ReadAllLines(service.Outbox)
                   ' Deleting after reading keeps the send test's check that no outbox exists
                   ' true, whatever order the tests run in.
                   IO.File.Delete(service.Outbox)
                   ' Each outbox line is tab-separated; the account held nothing before, so a
                   ' 7,000,000 deposit leaves a balance of 7,000,000.
                   Assert.Equal({"1	30001234	09121111111	1	واریز به حساب 7,000,000 " & Ui.Settings.vahed_pool & " - حساب 10000100001 - تاریخ " & today & " - مانده 7,000,000"}, sent)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_text_reaches_the_outbox_for_each_chosen_mobile_and_needs_a_recipient()
        Ui.Run(Sub()
                   Ui.Sql("INSERT INTO tbl_moshtari (name, family, pedar) VALUES ('علی', 'رضایی', 'حسن'), ('مریم', 'احمدی', 'محمد')")
                   Ui.Sql("INSERT INTO tbl_moshtari_mobile (moshtari_id, mobile) VALUES (1, '09121111111'), (2, '09122222222'), (2, '09123333333')")
                   ' The credentials go straight into the table rather than through the panel
                   ' window.
                   Ui.Sql("UPDATE tbl_sms_panel SET p_user = 'panel', p_pass = 'secret', p_number = '30001234'")
                   LogInToTheStandIn(Ui.Forms.main2.TabPage2)
                   Ui.Forms.main2.ToolStripMenuItem4.PerformClick()
                   Dim form = Ui.Forms.send_sms
                   form.RichTextBox1.Text = "جلسه مجمع" & vbLf & "جمعه"
                   form.Button2.PerformClick()
                   form.Button1.PerformClick()
                   ' With no row marked, the form shows one message and the service receives
                   ' nothing.
                   Assert.Equal({"هیچ گیرنده ای برای پیامک انتخاب نشده است"}, Ui.Said)
                   Assert.False(IO.File.Exists(service.Outbox))
                   form.DataGridView1.Rows(1).Cells(0).Value = "ارسال شود"
                   form.DataGridView1.Rows(2).Cells(0).Value = "ارسال شود"
                   form.Button1.PerformClick()
                   ' The line break in the text appears as the two characters \n, keeping each
                   ' message on one outbox line; the first field counts the messages as 1 and 2.
                   Assert.Equal({"1	30001234	09122222222	1	جلسه مجمع\nجمعه", "2	30001234	09123333333	1	جلسه مجمع\nجمعه"}, IO.File.ReadAllLines(service.Outbox))
                   ' The second grid lists what was sent: its row 0 is the second member's first
                   ' mobile.
                   Assert.Equal({"1", "مریم", "احمدی", "09122222222"}, form.DataGridView2.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(cell) cell.Value))
               End Sub)
    End Sub
End Class
