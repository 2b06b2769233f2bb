''' <summary>
''' SignsIn clears Ui.Said and disposes the login form, then shows a fresh one, so each sign-in is
''' judged only by its own messages, with the Refused text meaning failure. Each test changes stored
''' data through one of main2's settings forms. It then checks the change by reloading Ui.Settings,
''' by querying the table, or by signing in again. Base data is checked on both main forms after
''' every open form is disposed and each Ui.Forms property is reset to Nothing.
''' </summary>
Public Class SettingsTests
    Private Const Refused = "شناسه و رمز ورود نامعتبر می باشد"

    ' Signs in again through a new login window, as at the next start; False when refused.
    Private Shared Function SignsIn(user As String, pass As String) As Boolean
        Ui.Said.Clear()
        Ui.Forms.login.Dispose()
        Ui.Forms.login = Nothing
        Ui.Forms.login.Show()
        Ui.Forms.login.txt_user.Text = user
        Ui.Forms.login.txt_pass.Text = pass
        Ui.Forms.login.Button1.PerformClick()
        Return Not Ui.Said.Contains(Refused)
    End Function

    <Fact>
    Public Sub Base_data_edits_the_fund_row_and_the_next_start_shows_the_new_name()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton15.PerformClick()
                   Dim form = Ui.Forms.base_data
                   Assert.Equal("صندوق قرض الحسنه", form.txt_name.Text)
                   form.txt_name.Text = "صندوق خانواده"
                   form.txt_tel.Text = "02100000000"
                   form.txt_address.Text = "تهران"
                   form.btn_save.PerformClick()
                   Assert.Equal({"صندوق خانواده", "02100000000", "تهران", "False"}, Ui.Sql("select name, tel, address, activate from tbl_base_data").Rows.Cast(Of DataRow).Single().ItemArray)
                   For Each open In Application.OpenForms.Cast(Of Form).ToArray()
                       open.Dispose()
                   Next
                   For Each instance In Ui.Forms.GetType().GetProperties()
                       instance.SetValue(Ui.Forms, Nothing)
                   Next
                   Ui.LogIn()
                   Assert.Equal("صندوق خانواده", Ui.Forms.main2.lbl_name_gharzolhasane.Text)
                   Assert.Equal("صندوق خانواده", Ui.Forms.main.lbl_name_gharzolhasane.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub User_accounts_adds_edits_and_deletes_users_and_keeps_user_1()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.مدیریتکاربرانToolStripMenuItem1.PerformClick()
                   Dim form = Ui.Forms.user_accounts
                   form.txt_name.Text = "علی"
                   form.txt_family.Text = "رضایی"
                   form.txt_semat.Text = "صندوقدار"
                   form.txt_pass.Text = "5"
                   form.btn_save.PerformClick()
                   Assert.Equal(2, form.DataGridView1.Rows.Count)
                   Dim id = CStr(form.DataGridView1(0, 1).Value)
                   Assert.True(SignsIn(id, "5"))
                   Assert.Equal("علی رضایی", Ui.Forms.main2.lbl_user.Text)
                   Assert.Equal("صندوقدار", Ui.Forms.main2.lbl_semat.Text)
                   Ui.OnCell(form.DataGridView1, "OnCellClick", 1, 1)
                   form.txt_pass.Text = "6"
                   form.btn_edit.PerformClick()
                   Assert.False(SignsIn(id, "5"))
                   Assert.True(SignsIn(id, "6"))
                   Ui.OnCell(form.DataGridView1, "OnCellClick", 1, 1)
                   form.btn_del.PerformClick()
                   Assert.False(SignsIn(id, "6"))
                   Ui.OnCell(form.DataGridView1, "OnCellClick", 0, 1)
                   form.btn_del.PerformClick()
                   Assert.True(SignsIn("1", "1"))
                   Assert.Equal(1, form.DataGridView1.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub Change_pass_changes_the_signed_in_users_password_only_with_the_current_one()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.کاربرانToolStripMenuItem.PerformClick()
                   Dim form = Ui.Forms.change_pass
                   form.txt_pass_old.Text = "9"
                   form.txt_pass_new.Text = "7"
                   form.txt_pass_new2.Text = "7"
                   form.btn_save.PerformClick()
                   Assert.Equal("رمز فعلی نادرست است", Ui.Said.Last())
                   form.txt_pass_old.Text = "1"
                   form.btn_save.PerformClick()
                   Assert.True(form.IsDisposed)
                   Ui.Forms.main2.تغییرکاربرToolStripMenuItem1.PerformClick()
                   Dim login = Ui.Forms.login
                   login.txt_pass.Text = "1"
                   login.Button1.PerformClick()
                   Assert.Equal(Refused, Ui.Said.Last())
                   login.txt_pass.Text = "7"
                   login.Button1.PerformClick()
                   Assert.True(Ui.Forms.main2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Constring_from_main2_stores_the_chosen_file_and_the_next_login_uses_it()
        Ui.Run(Sub()
                   Dim chosen = Ui.Settings.constr
                   Ui.Sql("update tbl_users set pass='8'")
                   Ui.Settings.constr = chosen & ".first.mdb"
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton21.PerformClick()
                   Ui.Forms.constring.txt_constr.Text = chosen
                   Ui.Forms.constring.btn_save.PerformClick()
                   Ui.Settings.Reload()
                   Assert.Equal(chosen, Ui.Settings.constr)
                   Assert.False(SignsIn("1", "1"))
                   Assert.True(SignsIn("1", "8"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Failed_login_opens_constring_which_refuses_a_missing_file()
        Ui.Run(Sub()
                   Dim good = Ui.Settings.constr
                   Ui.Sql("select 1")
                   Ui.Settings.constr = good & ".bad"
                   IO.File.WriteAllText(Ui.Settings.constr, "not a database")
                   Ui.LogIn()
                   Assert.StartsWith("ارتباط با مرکز داده برقرار نشد", Ui.Said.Single())
                   Dim form = Ui.Forms.constring
                   Assert.True(form.Visible)
                   form.txt_constr.Text = good & ".missing"
                   form.btn_save.PerformClick()
                   Assert.Equal("فایل انتخاب شده وجود ندارد", Ui.Said.Last())
                   form.txt_constr.Text = good
                   form.btn_save.PerformClick()
                   Ui.Forms.login.Button1.PerformClick()
                   Assert.True(Ui.Forms.main2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Font_set_saves_the_report_font_and_size()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton22.PerformClick()
                   Dim form = Ui.Forms.font_set
                   Assert.Equal("b mitra", form.cmb_font.Text)
                   form.cmb_font.Text = "Tahoma"
                   form.txt_font_size.Text = "x"
                   form.btn_save.PerformClick()
                   Assert.Equal("13", Ui.Settings.font_size)
                   form.txt_font_size.Text = "11"
                   form.btn_save.PerformClick()
                   Ui.Settings.Reload()
                   Assert.Equal({"Tahoma", "11"}, {Ui.Settings.font, Ui.Settings.font_size})
               End Sub)
    End Sub

    <Fact>
    Public Sub Mail_setup_saves_the_funds_account_which_send_mail_then_shows()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton23.PerformClick()
                   Dim form = Ui.Forms.mail_setup
                   form.txt_mail.Text = "fund@example.com"
                   form.txt_mail_pass.Text = "secret"
                   form.txt_mail_smtp.Text = "smtp.example.com"
                   form.btn_save.PerformClick()
                   Ui.Settings.Reload()
                   Ui.Forms.main2.ToolStripMenuItem3.PerformClick()
                   Dim mail = Ui.Forms.send_mail
                   Assert.Equal({"fund@example.com", "secret", "smtp.example.com"}, {mail.txt_mail.Text, mail.txt_pass.Text, mail.lbl_smtp.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub Contact_adds_edits_searches_and_deletes_entries()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton10.PerformClick()
                   Dim form = Ui.Forms.contact
                   For Each entry In {({"حسن", "0911"}), ({"مریم", "0935"})}
                       form.txt_name.Text = entry(0)
                       form.txt_tel.Text = entry(1)
                       form.btn_save.PerformClick()
                   Next
                   Assert.Equal(2, form.DataGridView1.Rows.Count)
                   form.txt_search.Text = "093"
                   Assert.Equal("مریم", form.DataGridView1(1, 0).Value)
                   Assert.Equal(1, form.DataGridView1.Rows.Count)
                   Ui.OnCell(form.DataGridView1, "OnCellClick", 0, 1)
                   form.txt_tozihat.Text = "خواهر"
                   form.btn_edit.PerformClick()
                   Assert.Equal("خواهر", form.DataGridView1(3, 0).Value)
                   Ui.OnCell(form.DataGridView1, "OnCellClick", 0, 1)
                   form.btn_del.PerformClick()
                   Assert.Equal({"حسن"}, Ui.Sql("select name from tbl_contact").Rows.Cast(Of DataRow).Select(Function(row) row(0)))
               End Sub)
    End Sub

    <Fact>
    Public Sub About_shows_the_version_and_update_software_the_update_number_and_address()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.دربارهToolStripMenuItem1.PerformClick()
                   Assert.Equal("نسخه: " & Reflection.Assembly.GetEntryAssembly().GetName().Version.ToString(), Ui.Forms.about.lbl_version.Text)
                   Assert.Equal("شماره آپدیت: 20", Ui.Forms.about.lbl_update.Text)
                   Ui.Click(Ui.Forms.main2.lbl_up)
                   Assert.Equal("20", Ui.Forms.update_software.lbl_update.Text)
                   Ui.Forms.update_software.btn_update.PerformClick()
                   Assert.EndsWith("http://software-vendor.example/updates/", Ui.Said.Last())
               End Sub)
    End Sub
End Class
