''' <summary>
''' Lists members who have an e-mail address and mails each marked one over SMTP with SSL, one
''' message per member. On load, the sender address, password and SMTP host come from My.Settings,
''' and load_data fills DataGridView1 from a join of tbl_mail and tbl_moshtari with every row marked
''' to send. Button1 and Button4 each walk the marked rows. For each row they put the member id on
''' the rep_taraz_aza form, call its load_data, build a body from that form's text boxes (Button1)
''' or from RichTextBox1 (Button4), and hand it to SendEmail. SendEmail turns SMTP, port and address
''' errors into a status string instead of throwing, and the caller writes that string with the
''' member's name into DataGridView2. Button2 and Button3 clear or set the send mark on every row.
''' </summary>
Public Class send_mail
    ''' <summary>
    ''' Shared by connect and load_data. connect closes it before replacing the connection string,
    ''' because OleDbConnection refuses a new string while open.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    Private Sub connect()
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub load_data()
        Try
            Dim tabl As New DataSet
            Dim com As New OleDb.OleDbCommand
            Dim ad As New OleDb.OleDbDataAdapter
            Dim i As Integer
            Call connect()
            tabl.Clear()
            ' The inner join lists only members with a tbl_mail row, and a member with two
            ' addresses appears, and is mailed, twice.
            com.CommandText = "SELECT tbl_moshtari.id,tbl_moshtari.name, tbl_moshtari.family, tbl_moshtari.pedar, tbl_moshtari.sh_sh, tbl_moshtari.cod_melli, tbl_mail.mail FROM tbl_mail INNER JOIN tbl_moshtari ON tbl_mail.tbl_moshtari_id = tbl_moshtari.id"
            com.Parameters.Clear()
            com.Connection = con
            ad.SelectCommand = com
            ad.SelectCommand.Connection = con
            con.Open()
            ad.Fill(tabl, "tbl_mail")
            con.Close()
            Me.DataGridView1.DataSource = tabl
            Me.DataGridView1.DataMember = "tbl_mail"
            ' The seven selected fields follow the grid's own first column, so id is column 1,
            ' cod_melli column 6 and mail column 7. Hidden column 1 is still read as the member id
            ' when sending.
            With DataGridView1
                .Columns(1).Visible = False
                .Columns(2).Width = 100
                .Columns(3).Width = 110
                .Columns(4).Width = 100
                .Columns(5).Width = 85
                .Columns(6).Visible = False
                .Columns(7).Width = 200
                .Columns(2).HeaderText = "نام"
                .Columns(3).HeaderText = "نام خانوادگی"
                .Columns(4).HeaderText = "نام پدر"
                .Columns(5).HeaderText = "شماره شناسنامه"
                .Columns(6).HeaderText = "کدملی"
                .Columns(7).HeaderText = "ایمیل"
            End With
            ' Column 0 holds the send mark; Button1 and Button4 send only rows whose value equals
            ' this exact text.
            For i = 0 To DataGridView1.RowCount - 1
                DataGridView1.Rows(i).Cells(0).Value = "ارسال شود"
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Settings fill the fields before the grid loads, so a send started right after opening uses
    ''' the stored account.
    ''' </summary>
    Private Sub send_mail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        txt_mail.Text = My.Settings.mail
        txt_pass.Text = My.Settings.mail_pass
        lbl_smtp.Text = My.Settings.mail_smtp
        Call load_data()
    End Sub

    Public Function SendEmail(ByVal Recipients As List(Of String), ByVal FromAddress As String, ByVal Subject As String, ByVal Body As String,
        ByVal UserName As String, ByVal Password As String, ByVal Server As String, Optional ByVal Port As Integer = 587,
        Optional ByVal Attachments As List(Of String) = Nothing) As String
        ' ProgressBar1 is reset for every message, so it shows one send in four steps, while
        ' ProgressBar2 tracks the batch.
        ProgressBar1.Value = 0
        ProgressBar1.PerformStep()
        Dim msg As New System.Net.Mail.MailMessage()
        Try
            Dim client As New System.Net.Mail.SmtpClient()
            ' Attachment files are opened here, before the From address is built.
            For Each Attachment As String In Attachments
                msg.Attachments.Add(New System.Net.Mail.Attachment(Attachment))
            Next
            ProgressBar1.PerformStep()
            msg.From = New System.Net.Mail.MailAddress(FromAddress)
            For Each Email As String In Recipients
                msg.[To].Add(Email)
            Next
            ProgressBar1.PerformStep()
            msg.Subject = Subject
            msg.Body = Body
            client.Host = Server
            client.Port = Port
            client.Credentials = New System.Net.NetworkCredential(UserName, Password)
            client.EnableSsl = True
            client.Send(msg)
            msg.Dispose()
            ProgressBar1.PerformStep()
            Return "ارسال موفقیت آمیز بود"
        Catch ex As System.Net.Mail.SmtpException
            msg.Dispose()
            Return "خطای زیر یافت شد" + Environment.NewLine + ex.Message
        Catch exc As ArgumentOutOfRangeException
            msg.Dispose()
            Return "Sending Email Failed. Check Port Number." + Environment.NewLine + "خطای زیر یافت شد" + exc.Message
        Catch ec As InvalidOperationException
            msg.Dispose()
            Return "Sending Email Failed. Check Port Number." + Environment.NewLine + "خطای زیر یافت شد" + ec.Message
        Catch ea As Exception When TypeOf ea Is ArgumentException OrElse TypeOf ea Is FormatException
            ' An empty or malformed address is logged for its member, and the batch goes on.
            msg.Dispose()
            Return "خطای زیر یافت شد" + Environment.NewLine + ea.Message
        End Try
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Button1.Enabled = False
            Button1.Text = "درحال ارسال..."
            ' per counts marked rows before any send, so ProgressBar2's range is set before it
            ' first steps.
            Dim i As Integer, per As Integer = 0
            'مشخص کردن تعداد کل ایمیل های قابل ارسال
            For i = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(i).Cells(0).Value = "ارسال شود" Then
                    per = per + 1
                End If
            Next
            ' With 3 marked rows, Maximum is 3 and each send adds 1. With none it is 0.
            ProgressBar2.Maximum = per
            'حلقه ارسال 
            For i = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(i).Cells(0).Value = "ارسال شود" Then
                    ' The id must be on rep_taraz_aza before its load_data runs, because the
                    ' totals read next come from that form's text boxes after the call.
                    rep_taraz_aza.lbl_moshtari_id.Text = DataGridView1.Rows(i).Cells(1).Value
                    rep_taraz_aza.load_data()
                    ' Doubles, as rep_taraz_aza adds them, since a loan total can pass Integer's
                    ' range.
                    Dim bes As Double = CDbl(rep_taraz_aza.TextBox4.Text)
                    ' CDbl throws on an empty or non-numeric box. Nothing catches that per row, so
                    ' the outer catch shows it and the remaining rows are not sent.
                    Dim bed As Double = CDbl(rep_taraz_aza.TextBox2.Text)
                    ' Only the remaining-loan line is computed, as bed + bes: 500 and -200 give
                    ' 300. The other figures are copied from the report as text, with the money
                    ' unit from settings appended.
                    TextBox1.Text = "با سلام وضعیت حسابهای شما(" & DataGridView1.Rows(i).Cells(2).Value & " " & DataGridView1.Rows(i).Cells(3).Value & ") در صندوق قرض الحسنه " & main.lbl_name_gharzolhasane.Text & " در تاریخ: " & main.lbl_date.Text & " به شرح زیر میباشد: " & Environment.NewLine & "مانده حساب ها: " & Environment.NewLine & rep_taraz_aza.TextBox1.Text & My.Settings.vahed_pool & Environment.NewLine & Environment.NewLine & "وام های دریافتی: " & Environment.NewLine & rep_taraz_aza.TextBox2.Text & My.Settings.vahed_pool & Environment.NewLine & Environment.NewLine & "اقساط پرداختی: " & Environment.NewLine & rep_taraz_aza.TextBox4.Text & My.Settings.vahed_pool & Environment.NewLine & Environment.NewLine & "مانده وام: " & Environment.NewLine & (bed + bes) & My.Settings.vahed_pool & Environment.NewLine & Environment.NewLine & "تراز مالی: " & Environment.NewLine & rep_taraz_aza.txt_taraz.Text & My.Settings.vahed_pool & Environment.NewLine & Environment.NewLine
                    Dim recip As New List(Of String)
                    recip.Add(DataGridView1.Rows(i).Cells(7).Value)
                    Dim fr_mail As String = txt_mail.Text
                    Dim sujj As String = "  صندوق قرض الحسنه ی " + main.lbl_name_gharzolhasane.Text + main.lbl_date.Text
                    Dim be As String = TextBox1.Text
                    Dim uss As String = txt_mail.Text
                    Dim pss As String = txt_pass.Text
                    Dim pot As Integer = 587
                    Dim smtpp As String = lbl_smtp.Text
                    Dim fi As New List(Of String)
                    ProgressBar1.PerformStep()
                    ProgressBar2.PerformStep()
                    ' k is read before Rows.Add. When the grid keeps its trailing new row, Add
                    ' inserts just above it, so index k is the row just added.
                    Dim k As Integer = DataGridView2.RowCount - 1
                    DataGridView2.Rows.Add()
                    ' Whatever SendEmail returns, success or error text, becomes the status shown
                    ' beside that member's name.
                    DataGridView2.Rows(k).Cells(0).Value = (SendEmail(recip, fr_mail, sujj, be, uss, pss, smtpp, pot, fi))
                    DataGridView2.Rows(k).Cells(1).Value = DataGridView1.Rows(i).Cells(2).Value
                    DataGridView2.Rows(k).Cells(2).Value = DataGridView1.Rows(i).Cells(3).Value
                    recip.Clear()
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Finally restores the button whether the loop finishes or stops on an exception.
            Button1.Text = "ایمیل ها ارسال شود"
            Button1.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Marks every row with the skip text, so a send then finds per = 0 and mails no one until rows
    ''' are marked again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        For i = 0 To DataGridView1.RowCount - 1
            DataGridView1.Rows(i).Cells(0).Value = "ارسال نشود"
        Next
    End Sub

    ''' <summary>
    ''' Restores the send mark on every row, the same state load_data leaves.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i As Integer
        For i = 0 To DataGridView1.RowCount - 1
            DataGridView1.Rows(i).Cells(0).Value = "ارسال شود"
        Next
    End Sub

    ''' <summary>
    ''' Same loop as Button1, but every member gets RichTextBox1's text as the body, and the subject
    ''' prefix differs. Button2 is disabled for the run and re-enabled in Finally.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            Button1.Enabled = False
            Button2.Enabled = False
            Button1.Text = "درحال ارسال..."
            Dim i As Integer, per As Integer = 0
            'مشخص کردن تعداد کل ایمیل های قابل ارسال
            For i = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(i).Cells(0).Value = "ارسال شود" Then
                    per = per + 1
                End If
            Next
            ProgressBar2.Maximum = per
            'حلقه ارسال 
            For i = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(i).Cells(0).Value = "ارسال شود" Then
                    rep_taraz_aza.lbl_moshtari_id.Text = DataGridView1.Rows(i).Cells(1).Value
                    rep_taraz_aza.load_data()
                    ' bes and bed are not used in this text.
                    Dim bes As Double = CDbl(rep_taraz_aza.TextBox4.Text)
                    Dim bed As Double = CDbl(rep_taraz_aza.TextBox2.Text)
                    TextBox1.Text = RichTextBox1.Text
                    ' Address and password are saved to settings on each marked row, before that
                    ' row's send. They therefore persist even when the send then fails.
                    My.Settings.mail = txt_mail.Text
                    My.Settings.mail_pass = txt_pass.Text
                    My.Settings.Save()
                    Dim recip As New List(Of String)
                    recip.Add(CStr(DataGridView1.Rows(i).Cells(7).Value))
                    Dim fr_mail As String = txt_mail.Text
                    Dim sujj As String = "قرض الحسنه " + main.lbl_name_gharzolhasane.Text + main.lbl_date.Text
                    Dim be As String = TextBox1.Text
                    Dim uss As String = txt_mail.Text
                    Dim pss As String = txt_pass.Text
                    Dim pot As Integer = 587
                    Dim smtpp As String = lbl_smtp.Text
                    Dim fi As New List(Of String)
                    ProgressBar1.PerformStep()
                    ProgressBar2.PerformStep()
                    ' Same row-placement rule as in Button1: k is taken before Add.
                    Dim k As Integer = DataGridView2.RowCount - 1
                    DataGridView2.Rows.Add()
                    DataGridView2.Rows(k).Cells(0).Value = SendEmail(recip, fr_mail, sujj, be, uss, pss, smtpp, pot, fi)
                    DataGridView2.Rows(k).Cells(1).Value = DataGridView1.Rows(i).Cells(2).Value
                    DataGridView2.Rows(k).Cells(2).Value = DataGridView1.Rows(i).Cells(3).Value
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Button1.Text = "ایمیل ها ارسال شود"
            Button1.Enabled = True
            Button2.Enabled = True
        End Try
    End Sub
End Class
