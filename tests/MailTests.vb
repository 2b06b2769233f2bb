
''' <summary>
''' Sends members' statements from the send_mail window to a real local exim4 server, then reads
''' what the server kept in its spool. StartMailServer writes a config, starts the daemon and waits
''' until port 587 answers. WithMailServer gives each test a fresh spool and a certificate callback
''' that accepts anything, and tears both down in Finally, while MessageText decodes a kept message
''' body. Members must run inside the test's Ui.Run before the window opens, and the spool is read
''' only after Ui.Run returns, while the server is still up.
''' </summary>
Public Class MailTests
    ' Debian's exim4 as the fund's mail server on port 587: STARTTLS with a certificate it makes itself,
    ' LOGIN with the password given, and each message kept in its spool folder.
    Private Shared Function StartMailServer(spool As String, password As String) As Process
        ' The config file sits beside the spool folder rather than inside it, so it needs its own
        ' File.Delete after the folder is removed.
        Dim config = spool & ".conf"
        ' queue_only leaves each accepted message in spool/input undelivered, and the rcpt ACL
        ' accepts recipients only from authenticated clients, so a wrong password produces the 535
        ' reply the tests look for.
        IO.File.WriteAllText(config, String.Join(vbLf, {"daemon_smtp_ports = 587", "local_interfaces = 127.0.0.1", "spool_directory = " & spool,
            "log_file_path = " & spool & "/%slog", "queue_only = true", "tls_advertise_hosts = *", "acl_smtp_rcpt = acl_rcpt", "begin acl", "acl_rcpt:",
            "  accept authenticated = *", "begin authenticators", "login:", "  driver = plaintext", "  public_name = LOGIN",
            "  server_prompts = Username:: : Password::", "  server_condition = ${if eq{$auth2}{" & password & "}}", ""}))
        ' -bdf keeps the daemon in the foreground, so the returned Process is the server itself
        ' and Kill stops it.
        Dim server = Process.Start("/usr/sbin/exim4", "-C " & config & " -bdf")
        ' Readiness is polled by opening and closing a TCP connection; a SocketException means
        ' nothing is listening yet, and if the limit of 10000 passes the assertion fails.
        Assert.True(Ui.WaitFor(Function()
                                   Try
                                       Using client As New Sockets.TcpClient("127.0.0.1", 587)
                                       End Using
                                       Return True
                                   Catch ex As Sockets.SocketException
                                       Return False
                                   End Try
                               End Function, 10000))
        Return server
    End Function

    ' Runs the steps (given the spool folder) against a fresh server that knows the password "secret",
    ' with its self-made certificate accepted.
    Private Shared Sub WithMailServer(steps As Action(Of String))
        ' A GUID in N format (32 hex digits, no dashes) gives each test its own spool and config
        ' path, so runs never share messages.
        Dim spool = "/tmp/gharzolhasane-mail-" & Guid.NewGuid().ToString("N")
        Dim server = StartMailServer(spool, "secret")
        ' The callback is process-wide, so Finally resets it to Nothing; otherwise later code
        ' would also accept any certificate.
        ServicePointManager.ServerCertificateValidationCallback = Function(sender, certificate, chain, errors) True
        Try
            steps(spool)
        Finally
            ServicePointManager.ServerCertificateValidationCallback = Nothing
            ' The server is killed and awaited before its spool folder is deleted.
            server.Kill()
            server.WaitForExit()
            IO.Directory.Delete(spool, True)
            IO.File.Delete(spool & ".conf")
        End Try
    End Sub

    ' The text of a message kept in the spool: its data file holds the base64 body after an id line.
    Private Shared Function MessageText(dataFile As String) As String
        ' Skip(1) drops the id line, and the remaining lines are joined with no separator into one
        ' base64 string that is decoded as UTF-8.
        Return Text.Encoding.UTF8.GetString(Convert.FromBase64String(String.Concat(IO.File.ReadAllLines(dataFile).Skip(1))))
    End Function

    ' Signs in with the fund's two members, Ali's address known, and the fund's mail on the server.
    Private Shared Sub Members()
        Ui.LogIn()
        Fund()
        ' Addresses are keyed by tbl_moshtari_id 1 and 2; a later test replaces row 1's with an
        ' address that has no domain.
        Ui.Sql("insert into tbl_mail (tbl_moshtari_id, mail) values (1, 'ali@members.ir'), (2, 'maryam@members.ir')")
        Ui.Settings.mail = "sandogh@fund.ir"
        Ui.Settings.mail_smtp = "localhost"
    End Sub

    <Fact>
    Public Sub Each_marked_member_gets_the_statement_and_a_failed_send_shows_the_error()
        WithMailServer(Sub(spool)
                           Ui.Run(Sub()
                                      Members()
                                      ' The same steps run twice, first with a password the server
                                      ' rejects and then with the accepted one, so only the second
                                      ' pass leaves a message in the spool.
                                      For Each password In {"wrong", "secret"}
                                          Ui.Settings.mail_pass = password
                                          Ui.Forms.main2.ToolStripMenuItem3.PerformClick()
                                          Dim form = Ui.Forms.send_mail
                                          ' Marking the second member's row (column 0, row 1) as
                                          ' not to be sent leaves one result row, for the first
                                          ' member.
                                          form.DataGridView1(0, 1).Value = "ارسال نشود"
                                          form.Button1.PerformClick()
                                          Assert.Equal(1, form.DataGridView2.RowCount - 1)
                                          Assert.Equal("رضایی", form.DataGridView2(2, 0).Value)
                                          ' With the wrong password the status starts with the
                                          ' error prefix, a newline and the server's 535; with the
                                          ' right one it starts with the success text.
                                          Assert.StartsWith(If(password = "wrong", "خطای زیر یافت شد" & Environment.NewLine & "535", "ارسال موفقیت آمیز بود"), CStr(form.DataGridView2(0, 0).Value))
                                          form.Close()
                                      Next
                                  End Sub)
                           ' Files ending in -D are the spool's data files, and the matching -H
                           ' file lists the recipient on a line of its own, hence the surrounding
                           ' line feeds in the check.
                           Dim kept = IO.Directory.GetFiles(spool & "/input", "*-D")
                           Assert.Single(kept)
                           Assert.Contains(vbLf & "ali@members.ir" & vbLf, IO.File.ReadAllText(kept(0).Replace("-D", "-H")))
                           Dim body = MessageText(kept(0))
                           Assert.Contains("(علی رضایی)", body)
                           ' Each label is followed by Environment.NewLine and then its value, so
                           ' label and amount are matched together.
                           Assert.Contains("مانده حساب ها: " & Environment.NewLine & "4000", body)
                           Assert.Contains("تراز مالی: " & Environment.NewLine & "2,000", body)
                       End Sub)
    End Sub

    <Fact>
    Public Sub A_bad_address_or_a_large_loan_stops_no_other_send_and_sending_to_nobody_leaves_the_buttons_ready()
        WithMailServer(Sub(spool)
                           Ui.Run(Sub()
                                      Members()
                                      ' The domain-less address makes the first send fail, and a
                                      ' loan payout of -3000000000 on account 2, below the Int32
                                      ' minimum of -2147483648, must still reach the second
                                      ' member's statement as -2999998000, 2000 above the payout.
                                      Ui.Sql("update tbl_mail set mail = 'ali' where tbl_moshtari_id = 1")
                                      Ui.Sql("update tbl_variz_bardasht set mablagh = -3000000000 where sh_hesab = 2 and noe_variz = ?", LoanPayout)
                                      Ui.Settings.mail_pass = "secret"
                                      Ui.Forms.main2.ToolStripMenuItem3.PerformClick()
                                      Dim form = Ui.Forms.send_mail
                                      form.Button1.PerformClick()
                                      ' Both rows come back: the failed first send does not stop
                                      ' the second, which succeeds.
                                      Assert.Equal(2, form.DataGridView2.RowCount - 1)
                                      Assert.StartsWith("خطای زیر یافت شد", CStr(form.DataGridView2(0, 0).Value))
                                      Assert.Equal("ارسال موفقیت آمیز بود", form.DataGridView2(0, 1).Value)
                                      ' After Button2, pressing Button1 or Button4 sends to
                                      ' nobody, yet both Button1 and Button2 must end up enabled
                                      ' with Button1's caption back, and Ui.Said must stay empty.
                                      form.Button2.PerformClick()
                                      For Each send In {form.Button1, form.Button4}
                                          send.PerformClick()
                                          Assert.True(form.Button1.Enabled AndAlso form.Button2.Enabled)
                                          Assert.Equal("ایمیل ها ارسال شود", form.Button1.Text)
                                      Next
                                      Assert.Empty(Ui.Said)
                                  End Sub)
                           ' Single() also asserts that exactly one message, the second member's,
                           ' reached the spool.
                           Dim body = MessageText(IO.Directory.GetFiles(spool & "/input", "*-D").Single())
                           Assert.Contains("(مریم کریمی)", body)
                           Assert.Contains("مانده وام: " & Environment.NewLine & "-2999998000", body)
                       End Sub)
    End Sub

    <Fact>
    Public Sub Prepared_text_logs_what_the_send_returned()
        WithMailServer(Sub(spool)
                           Ui.Run(Sub()
                                      Members()
                                      Ui.Settings.mail_pass = "wrong"
                                      Ui.Forms.main2.ToolStripMenuItem3.PerformClick()
                                      Dim form = Ui.Forms.send_mail
                                      ' With only the first member marked and a wrong password,
                                      ' Button4 sends the RichTextBox text, and its status row
                                      ' must carry the same 535 error that a statement send gets.
                                      form.DataGridView1(0, 1).Value = "ارسال نشود"
                                      form.RichTextBox1.Text = "جلسه مجمع جمعه"
                                      form.Button4.PerformClick()
                                      Assert.StartsWith("خطای زیر یافت شد" & Environment.NewLine & "535", CStr(form.DataGridView2(0, 0).Value))
                                  End Sub)
                       End Sub)
    End Sub
End Class
