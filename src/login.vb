Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Data.OleDb

''' <summary>
''' Login form: it checks a typed id and password against tbl_users and opens the main screens on a
''' match. It also backs up the database file when it closes and keeps the server_root registry
''' value in step with main's activation menu text.
''' </summary>
Public Class login
    ''' <summary>
    ''' Form-wide connection shared by both login routines and the recovery handler; connect()
    ''' resets it before each use.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Disposing first closes whatever the previous attempt left open, so each query starts from a
    ''' closed connection with the current con_str.
    ''' </summary>
    Private Sub connect()
        con.Dispose()
        con.ConnectionString = con_str

    End Sub
    ''' <summary>
    ''' Runs on load, on close and on panel2 clicks, so its three independent Try blocks must
    ''' tolerate the registry being unwritable; each failure is swallowed and the next block still
    ''' runs.
    ''' </summary>
    Private Sub tarikh_shamsi()
        Try
            ' When main's activation menu item shows that exact text, server_root is forced to 2
            ' before it is read below.
            If main.فعالسازیToolStripMenuItem.Text = "فعال شده با قفل سخت افزاری" Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\jallemex\gharzolhasane", "server_root", "2")

            End If

        Catch ex As Exception

        End Try
        Try
            ' The start form is shown unless the stored value equals 1, so a value of 2 written
            ' above (or 0) leads to start.Show(); only 1 suppresses it.
            If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\jallemex\gharzolhasane", "server_root", "0") <> 1 Then
                Try

                    start.Show()
                Catch ex As Exception

                End Try


            Else


            End If
        Catch ex As Exception
            ' Reading or comparing failed, so the value is reset to 0 to give the next run a
            ' readable value.
            Try
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\jallemex\gharzolhasane", "server_root", "0")
            Catch ex2 As Exception

            End Try


        End Try
        Try
            If main.فعالسازیToolStripMenuItem.Text = "فعال شده با قفل سخت افزاری" Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\jallemex\gharzolhasane", "server_root", "2")
                ' Repeats the write from the first block and also persists My.Settings, so
                ' settings changed elsewhere are saved whenever this runs.
                My.Settings.Save()

            Else
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Closing the form triggers login_FormClosing, so this button also makes the backup.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only stops when both boxes are empty; one filled box is enough to run the query.
        If txt_pass.Text = "" And txt_user.Text = "" Then
            Exit Sub
        End If
        ' The bar is stepped between stages as a rough progress display; its step size and maximum
        ' come from the designer.
        ProgressBar1.Value = 1
        Dim id_msg As String = txt_user.Text
        Dim pass_msg As String = txt_pass.Text
        ProgressBar1.PerformStep()

        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ProgressBar1.PerformStep()
            ds.Clear()
            ' OleDb binds parameters by position, not by name, so the Add calls below must stay in
            ' the same order as id then pass in this text.
            cmd.CommandText = "SELECT * From tbl_users WHERE ID=@id and pass=@pass"
            cmd.Parameters.Clear()
            ProgressBar1.PerformStep()
            cmd.Parameters.Add("@id", OleDbType.WChar).Value = id_msg.ToString
            cmd.Parameters.Add("@pass", OleDbType.WChar).Value = pass_msg.ToString
            cmd.Connection = con
            da.SelectCommand = cmd
            ProgressBar1.PerformStep()
            da.SelectCommand.Connection = con
            con.Open()
            ProgressBar1.PerformStep()
            ' With no match the table has zero rows, which the id/pass comparison further down
            ' treats as a failed login.
            da.Fill(ds, "tbl_users")
            con.Close()
            ProgressBar1.PerformStep()
            BindingSource1.DataSource = ds
            BindingSource1.DataMember = "tbl_users"
            ProgressBar1.PerformStep()

            id_read.DataBindings.Clear()
            pass_read.DataBindings.Clear()
            semat_read.DataBindings.Clear()
            name_read.DataBindings.Clear()
            family_read.DataBindings.Clear()
            ' With no matching row the bindings leave these as they were, so the last user's id and
            ' password must not stay to be matched.
            id_read.Text = ""
            pass_read.Text = ""
            ' Each reader control shows the BindingSource's current row, which is the first
            ' returned row after a fresh fill.
            id_read.DataBindings.Add(New Binding("TEXT", BindingSource1, "id"))
            pass_read.DataBindings.Add(New Binding("TEXT", BindingSource1, "pass"))
            semat_read.DataBindings.Add(New Binding("TEXT", BindingSource1, "semat"))
            name_read.DataBindings.Add(New Binding("TEXT", BindingSource1, "name"))
            family_read.DataBindings.Add(New Binding("TEXT", BindingSource1, "family"))
            ProgressBar1.PerformStep()

            ' Re-checks in code the values the row returned against what was typed, so a login
            ' passes only when both strings match here as well as in the query.
            If txt_user.Text = id_read.Text And txt_pass.Text = pass_read.Text Then

                ' The user's full name and role are copied to both main and main2 before either is
                ' shown, so their labels are set on first display.
                main.lbl_user.Text = name_read.Text + " " + family_read.Text
                main.lbl_semat.Text = semat_read.Text
                main2.lbl_user.Text = name_read.Text + " " + family_read.Text
                main2.lbl_semat.Text = semat_read.Text

                ' Showing then hiding main makes sure that form is loaded, while main2 is the
                ' window the user actually sees.
                main.Show()
                main.Hide()
                main2.Show()
                Me.Hide()
                ProgressBar1.PerformStep()
                ProgressBar1.PerformStep()
            Else
                MessageBox.Show("شناسه و رمز ورود نامعتبر می باشد", "ورودی ها را کنترل نمایید")
                txt_pass.Focus()
                ' A failed login marks the password box red and clears it so the user retypes it;
                ' nothing here restores the normal colours.
                txt_pass.BackColor = Color.Red
                txt_pass.ForeColor = Color.White
                txt_pass.BorderStyle = BorderStyle.FixedSingle
                txt_pass.Text = ""
            End If

        Catch ex As Exception
            ' Any failure in connecting, opening or filling lands here; the constring form is
            ' opened so the connection settings can be changed.
            MessageBox.Show("ارتباط با مرکز داده برقرار نشد،ایراد زیر وجود دارد" & Environment.NewLine & ex.Message)
            constring.Show()
            constring.Focus()

            con.Close()

        End Try
        ProgressBar1.PerformStep()


    End Sub

    Private Sub login_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try


            ' An empty masir setting means no backup folder was chosen, so the auto backup folder
            ' created in login_Load is used.
            If My.Settings.masir = "" Then
                ' The file name is main's date label with slashes removed, so a label reading
                ' a/b/c gives abc.bck; True overwrites an earlier backup of the same name.
                File.Copy(My.Settings.constr, My.Application.Info.DirectoryPath & "\auto backup\" & Replace(main.lbl_date.Text, "/", "") & ".bck", True)
                MessageBox.Show("فایل پشتیبان با موفقیت ایجاد شد" & Environment.NewLine & "مسیر: " & My.Application.Info.DirectoryPath & "\auto backup\" & Replace(main.lbl_date.Text, "/", ""), title_msg_info)
            Else
                File.Copy(My.Settings.constr, My.Settings.masir & "\" & Replace(main.lbl_date.Text, "/", "") + ".bck", True)
                MessageBox.Show("فایل پشتیبان با موفقیت ایجاد شد" & Environment.NewLine & "مسیر: " & My.Settings.masir, title_msg_info)
            End If


            ' Any exception in the copy skips everything after it, including tarikh_shamsi and
            ' closing the splash, but the close itself is not cancelled.
            Dim shamsi As Date = Now
            ' Only on days 1 to 6 of the month is the web search opened in the default browser.
            If shamsi.Day < 7 Then
                System.Diagnostics.Process.Start("https://www.google.com/search?q=" + "نرم+افزار+قرض+الحسنه+نمونه")
            End If
            tarikh_shamsi()
            splash.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
  

    ''' <summary>
    ''' Must run before any close, since FormClosing copies into the auto backup folder this
    ''' creates.
    ''' </summary>
    Private Sub login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
     

        If Directory.Exists(My.Application.Info.DirectoryPath & "\auto backup") Then
        Else
            Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\auto backup")
        End If

        ' Starts the fade-in handled by Timer1_Tick.
        Timer1.Start()
        Icon = main.Icon
        tarikh_shamsi()

        ' An empty constr falls back to DB.mdb in the program folder; this is the path FormClosing
        ' copies.
        If My.Settings.constr.Length < 1 Then
            My.Settings.constr = My.Application.Info.DirectoryPath & "\DB.mdb"


        End If

    End Sub

    ''' <summary>
    ''' Enter moves from the id box to the password box and selects its text for overtyping.
    ''' </summary>
    Private Sub txt_user_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_user.KeyDown
        If e.KeyCode = Keys.Enter Then
            txt_pass.Focus()
            txt_pass.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Enter in the password box runs the Button1 login path.
    ''' </summary>
    Private Sub txt_pass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_pass.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Same lookup and comparison as Button1_Click; it differs only in its error handling.
    ''' </summary>
    Private Sub ورود_به_برنامه()
        If txt_pass.Text = "" And txt_user.Text = "" Then
            Exit Sub
        End If
        ProgressBar1.Value = 1
        Dim id_msg As String = txt_user.Text
        Dim pass_msg As String = txt_pass.Text
        ProgressBar1.PerformStep()

        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ProgressBar1.PerformStep()
            ds.Clear()
            cmd.CommandText = "SELECT * From tbl_users WHERE ID=@id and pass=@pass"
            cmd.Parameters.Clear()
            ProgressBar1.PerformStep()
            cmd.Parameters.Add("@id", OleDbType.WChar).Value = id_msg.ToString
            cmd.Parameters.Add("@pass", OleDbType.WChar).Value = pass_msg.ToString
            cmd.Connection = con
            da.SelectCommand = cmd
            ProgressBar1.PerformStep()
            da.SelectCommand.Connection = con
            con.Open()
            ProgressBar1.PerformStep()
            da.Fill(ds, "tbl_users")
            con.Close()
            ProgressBar1.PerformStep()
            BindingSource1.DataSource = ds
            BindingSource1.DataMember = "tbl_users"
            ProgressBar1.PerformStep()

            id_read.DataBindings.Clear()
            pass_read.DataBindings.Clear()
            semat_read.DataBindings.Clear()
            name_read.DataBindings.Clear()
            family_read.DataBindings.Clear()
            ' With no matching row the bindings leave these as they were, so the last user's id and
            ' password must not stay to be matched.
            id_read.Text = ""
            pass_read.Text = ""
            id_read.DataBindings.Add(New Binding("TEXT", BindingSource1, "id"))
            pass_read.DataBindings.Add(New Binding("TEXT", BindingSource1, "pass"))
            semat_read.DataBindings.Add(New Binding("TEXT", BindingSource1, "semat"))
            name_read.DataBindings.Add(New Binding("TEXT", BindingSource1, "name"))
            family_read.DataBindings.Add(New Binding("TEXT", BindingSource1, "family"))
            ProgressBar1.PerformStep()

            If txt_user.Text = id_read.Text And txt_pass.Text = pass_read.Text Then

                main.lbl_user.Text = name_read.Text + " " + family_read.Text
                main.lbl_semat.Text = semat_read.Text
                main2.lbl_user.Text = name_read.Text + " " + family_read.Text
                main2.lbl_semat.Text = semat_read.Text

                main.Show()
                main.Hide()
                main2.Show()
                Me.Hide()
                ProgressBar1.PerformStep()
                ProgressBar1.PerformStep()
            Else
                MessageBox.Show("شناسه و رمز ورود نامعتبر می باشد", "ورودی ها را کنترل نمایید")
                txt_pass.Focus()
                txt_pass.BackColor = Color.Red
                txt_pass.ForeColor = Color.White
                txt_pass.BorderStyle = BorderStyle.FixedSingle
                txt_pass.Text = ""
            End If

        Catch ex As Exception

            ' This message asks the user to check the install and that db.mdb is present in the
            ' program folder.
            MessageBox.Show("ارتباط با مرکز داده برقرار نشد،ممکن است ایراد از نصب برنامه یا پیش نیاز های آن باشد" & Environment.NewLine & "خطای زیر یافت شد:" & Environment.NewLine & ex.Message & Environment.NewLine & "بهتر است از سیستم عامل ویندوز 7 یا 8 استفاده نموده و قبل از نصب نرم افزار از سلامت کامل سیستم عامل خود مطمئن شوید" & Environment.NewLine & "همچنین از وجود فایل db.mdb در مسیر نصب مطمئن شوید", "متن اصلی خطا")
            con.Close()

            Try
                ' Tries to delete the application's folder under the user's local AppData; if that
                ' throws, the folder is opened so the user can clear it by hand, and the splash
                ' form is closed.
                File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\AppData\Local\jallemex")
            Catch ex1 As Exception
                MessageBox.Show("به منظور رفع مشکل ،لطفا محتویات پوشه ای که باز میشود را حذف نمایید")
                Process.Start(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\AppData\Local\jallemex")

                splash.Close()

            End Try
        End Try

        ProgressBar1.PerformStep()
    End Sub
  

    ''' <summary>
    ''' Runs the registry check and closes the splash form without closing this form.
    ''' </summary>
    Private Sub panel2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles panel2.Click
        tarikh_shamsi()
        splash.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Only the exact code typed into the InputBox runs the recovery lookup; any other input,
        ' including Cancel, does nothing.
        If InputBox("کد امنیتی را از گروه نرم افزاری نمونه دریافت و وارد نمایید . شماره تماس 09120000000 " + Environment.NewLine + "شناسه و رمز پیشفرض برنامه عدد 1 می باشد", "کد امنیتی").ToString = "17536" Then


            Try
                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim da As New OleDbDataAdapter
                connect()
                ds.Clear()
                ' Reads every user, unfiltered, because only the first row is wanted.
                cmd.CommandText = "SELECT * From tbl_users"
                cmd.Parameters.Clear()
                cmd.Connection = con
                da.SelectCommand = cmd
                da.SelectCommand.Connection = con
                con.Open()
                da.Fill(ds, "tbl_users")
                con.Close()
                ' Shows column index 4 of the first row as the password; with an empty table
                ' Rows(0) throws and the catch below handles it.
                MessageBox.Show("شناسه کاریری شما:  1 و رمز عبور شما:  " & ds.Tables(0).Rows(0).Item(4))
            Catch ex As Exception
                MessageBox.Show("ارتباط با مرکز داده برقرار نشد،ممکن است ایراد از نصب برنامه یا پیش نیاز های آن باشد" & Environment.NewLine & "خطای زیر یافت شد:" & Environment.NewLine & ex.Message & Environment.NewLine & "بهتر است از سیستم عامل ویندوز 7 یا 8 استفاده نموده و قبل از نصب نرم افزار از سلامت کامل سیستم عامل خود مطمئن شوید" & Environment.NewLine & "همچنین از وجود فایل db.mdb در مسیر نصب مطمئن شوید", "متن اصلی خطا")
                con.Close()

                Try
                    File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\AppData\Local\jallemex")
                Catch ex1 As Exception
                    MessageBox.Show("به منظور رفع مشکل ،لطفا محتویات پوشه ای که باز میشود را حذف نمایید")
                    Process.Start(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\AppData\Local\jallemex")

                    splash.Close()

                End Try
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Opens the connection settings form directly, the same form shown after a failed connection.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        constring.Show()
        constring.Focus()
    End Sub

    ''' <summary>
    ''' Multiplies opacity by 1.05 per tick, so starting from 0.5 it reaches 1 after 15 ticks (0.5
    ''' times 1.05 to the 15th is about 1.04, held at 1). It needs a nonzero starting opacity, since
    ''' 0 times 1.05 stays 0 and the timer would never stop.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Me.Opacity < 1 Then
            Me.Opacity *= 1.05
        Else
            Timer1.Stop()

        End If
    End Sub

    ''' <summary>
    ''' This button uses ورود_به_برنامه, which shows the longer install message and the AppData
    ''' cleanup on failure.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ورود_به_برنامه()
    End Sub

    ''' <summary>
    ''' Opens the vendor's website in the default browser.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        System.Diagnostics.Process.Start("https://www.software-vendor.example")

    End Sub
End Class
