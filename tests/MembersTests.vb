
' Members and their accounts: moshtari, eftetah, email_aza, mobile_sabt and vam_nobat, each
' opened from main2's own button, with members picked through moshtari_search.
Public Class MembersTests
    ''' <summary>
    ''' Text of the message shown when a form refuses incomplete input, compared against Ui.Said.
    ''' </summary>
    Private Const Incomplete = "لطفا اطلاعات را بصورت کامل وارد نمایید"

    Private Shared Sub AddMember(name As String, family As String, pedar As String, cod_melli As String)
        ' sh_sh is always '1' and old_hesab_no is always '-', so tests pass only the fields they
        ' check.
        Ui.Sql("INSERT into tbl_moshtari (name,family,pedar,sh_sh,cod_melli,old_hesab_no) values (@a,@b,@c,'1',@d,'-')", name, family, pedar, cod_melli)
    End Sub

    Private Shared Sub Deposit(sh_hesab As Long, mablagh As Integer)
        ' Every deposit is dated 1402/01/01 with the deposit type, so it counts toward sums not
        ' limited to another period.
        Ui.Sql("INSERT into tbl_variz_bardasht (sh_hesab,date_tarakonesh,mablagh,noe_variz,tozihat,tbl_bank_name_id,moshtari) values (@a,'1402/01/01',@b,'واریز به حساب','-','1','-')", sh_hesab, mablagh)
    End Sub

    ' Double-clicks the member's row in moshtari_search, which the form under test has opened.
    Private Shared Sub Pick(id As Integer)
        ' The search must already be open and must close on the double-click. First throws if no
        ' row's first cell equals id.
        Dim grid = Ui.Forms.moshtari_search.DataGridView1
        Assert.True(Ui.Forms.moshtari_search.Visible)
        Ui.OnCell(grid, "OnCellDoubleClick", grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(0).Value) = id).Index)
        Assert.False(Ui.Forms.moshtari_search.Visible)
    End Sub

    Private Shared Function Report(form As Form) As DataTable
        ' Takes the whole view behind the report's binding source through its first row, so this
        ' throws on an empty report.
        Return CType(Ui.Report(form).DataSource, BindingSource).List.Cast(Of DataRowView)().First().DataView.ToTable()
    End Function

    <Fact>
    Public Sub Member_is_registered_edited_and_deleted_then_found_and_listed()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton1.PerformClick()
                   Dim form = Ui.Forms.moshtari
                   ' With every field empty the save is refused with Incomplete, as the first Said
                   ' entry shows.
                   form.btn_save.PerformClick()
                   Assert.Equal({Incomplete}, Ui.Said)
                   ' The second member has only a name and family yet is saved, which the two
                   ' save_msg entries confirm.
                   For Each member In {({"علی", "رضایی", "حسن", "123", "0012345678", "55"}), ({"مریم", "احمدی", "", "", "", ""})}
                       form.txt_name.Text = member(0) : form.txt_family.Text = member(1) : form.txt_pedar.Text = member(2)
                       form.txt_sh_sh.Text = member(3) : form.txt_cod_melli.Text = member(4) : form.txt_old_hesab_no.Text = member(5)
                       form.btn_save.PerformClick()
                   Next
                   ' Grid row 1 holds the first member saved, and its cells fill the text boxes.
                   Ui.OnCell(form.DataGridView1, "OnCellClick", 1)
                   Assert.Equal("علی", form.txt_name.Text)
                   form.txt_pedar.Text = "محمد"
                   form.btn_edit.PerformClick()
                   Ui.OnCell(form.DataGridView1, "OnCellClick", 0)
                   ' Deleting row 0 removes the second member, and the deletion records both
                   ' del_msg and del_ok.
                   form.btn_del.PerformClick()
                   Assert.Equal({Incomplete, msg_str.save_msg, msg_str.save_msg, msg_str.edit_msg, msg_str.del_msg, msg_str.del_ok}, Ui.Said)
                   ' Only member 1 survives, with the edited father's name.
                   Assert.Equal({1L, "علی", "رضایی", "محمد", "123", "0012345678", "55"}, Ui.Sql("SELECT * FROM tbl_moshtari").Rows.Cast(Of DataRow).Single().ItemArray)
                   Assert.Equal(1, form.DataGridView1.RowCount)

                   Ui.Forms.moshtari_search.Show()
                   Ui.Forms.moshtari_search.txt_family.Text = "رضایی"
                   ' Typing the family name filters the search grid, where column 3 holds the
                   ' father's name.
                   Assert.Equal("محمد", Ui.Forms.moshtari_search.DataGridView1.Item(3, 0).Value)
                   Ui.Forms.main2.ToolStripMenuItem7.PerformClick()
                   Assert.Equal("0012345678", Report(Ui.Forms.rep_list_aza).Rows.Cast(Of DataRow).Single()("cod_melli"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Account_is_opened_for_a_picked_member_closed_and_deleted_and_then_reported()
        Ui.Run(Sub()
                   AddMember("علی", "رضایی", "حسن", "0012345678")
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton2.PerformClick()
                   Dim form = Ui.Forms.eftetah
                   form.btn_search.PerformClick()
                   Pick(1)
                   Assert.Equal("علی رضایی فرزند حسن - کد ملی : 0012345678", form.lbl_moshtari_moshakhasat.Text)
                   ' The number is the type index plus 1, then the member id in 5 digits, then a
                   ' 4-digit sequence. Index 2 for member 1 gives 3 + 00001 + 0001, and the second
                   ' save gives 3000010002.
                   form.Combo_noe_hesab.SelectedIndex = 2
                   form.btn_save.PerformClick()
                   form.btn_save.PerformClick()
                   Assert.Equal("3000010002", form.lbl_hesab_no.Text)
                   Ui.OnCell(form.DataGridView1, "OnCellClick", 0)
                   ' Closing row 0 counts as an edit and sets its vaziyat to بسته. Row 1, the
                   ' second account, is then deleted.
                   form.btn_vaziyat.PerformClick()
                   Ui.OnCell(form.DataGridView1, "OnCellClick", 1)
                   form.btn_del.PerformClick()
                   Assert.Equal({msg_str.save_msg, msg_str.save_msg, msg_str.edit_msg, msg_str.del_msg, msg_str.del_ok}, Ui.Said)
                   ' Type index 2 is stored as its text, and the opening date is main's date
                   ' label.
                   Assert.Equal({1D, 3000010001D, "پس انداز قرض الحسنه", Ui.Forms.main.lbl_date.Text, "-", "بسته"}, Ui.Sql("SELECT moshtari_id,sh_hesab,noe_hesab,date_eftetah,tozihat,vaziyat FROM tbl_eftetah").Rows.Cast(Of DataRow).Single().ItemArray)
                   Assert.Equal(1, form.DataGridView1.RowCount)

                   ' hesab_search lists tbl_eftetah joined to tbl_moshtari; a deposit (variz_bardasht's job) puts the account in rep_list_hesab.
                   Assert.Equal("رضایی", Ui.Sql("SELECT tbl_eftetah.sh_hesab, tbl_moshtari.family FROM tbl_eftetah INNER JOIN tbl_moshtari ON tbl_eftetah.moshtari_id = tbl_moshtari.id WHERE tbl_eftetah.sh_hesab = 3000010001").Rows(0)(1))
                   ' A deposit is what puts the account into rep_list_hesab, and the report shows
                   ' it with the summed amount.
                   Deposit(3000010001, 500000)
                   Ui.Forms.main2.گزارشریزماندهحسابهاToolStripMenuItem1.PerformClick()
                   Ui.Forms.rep_list_hesab.Button1.PerformClick()
                   Dim row = Report(Ui.Forms.rep_list_hesab).Rows.Cast(Of DataRow).Single()
                   Assert.Equal({3000010001D, 500000D}, {CDec(row("hesab")), CDec(row("SumOfmablagh"))})
               End Sub)
    End Sub

    <Fact>
    Public Sub Email_address_is_saved_for_a_picked_member_and_send_mail_lists_it()
        Ui.Run(Sub()
                   AddMember("علی", "رضایی", "حسن", "0012345678")
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton18.PerformClick()
                   Dim form = Ui.Forms.email_aza
                   form.btn_search.PerformClick()
                   Pick(1)
                   form.txt_mail.Text = "ali@example.com"
                   form.btn_save.PerformClick()
                   Assert.Equal("ali@example.com", form.DataGridView1.Item(1, 0).Value)
                   Ui.Forms.main2.ToolStripMenuItem3.PerformClick()
                   ' In send_mail's grid, column 3 holds the family name and column 7 the address.
                   Assert.Equal({"رضایی", "ali@example.com"}, {Ui.Forms.send_mail.DataGridView1.Item(3, 0).Value, Ui.Forms.send_mail.DataGridView1.Item(7, 0).Value})
               End Sub)
    End Sub

    <Fact>
    Public Sub Mobile_number_is_saved_for_a_picked_member_and_an_empty_one_is_refused()
        Ui.Run(Sub()
                   AddMember("علی", "رضایی", "حسن", "0012345678")
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton17.PerformClick()
                   Dim form = Ui.Forms.mobile_sabt
                   form.btn_search.PerformClick()
                   Pick(1)
                   ' The first save has no mobile number and is refused with Incomplete.
                   form.btn_save.PerformClick()
                   form.txt_mobile.Text = "09121234567"
                   form.btn_save.PerformClick()
                   Assert.Equal({Incomplete, msg_str.save_msg}, Ui.Said)
                   Assert.Equal({1, "09121234567"}, Ui.Sql("SELECT moshtari_id,mobile FROM tbl_moshtari_mobile").Rows.Cast(Of DataRow).Single().ItemArray)
                   Assert.Equal("09121234567", form.DataGridView1.Item(1, 0).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub Picked_members_get_turns_in_the_loan_queue()
        Ui.Run(Sub()
                   AddMember("علی", "رضایی", "حسن", "0012345678")
                   AddMember("مریم", "احمدی", "رضا", "0087654321")
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton12.PerformClick()
                   Dim form = Ui.Forms.vam_nobat
                   ' Member 2 is picked first and so takes turn 1, and member 1 then takes turn 2.
                   For Each id In {2, 1}
                       form.btn_search.PerformClick()
                       Pick(id)
                       form.btn_save.PerformClick()
                   Next
                   ' After the last save the save button is left disabled.
                   Assert.False(form.btn_save.Enabled)
                   Assert.Equal({"مریم احمدی-رضا-0087654321", "1", "علی رضایی-حسن-0012345678", "2"},
                                {form.DataGridView1.Item(2, 0).Value, form.DataGridView1.Item(3, 0).Value, form.DataGridView1.Item(2, 1).Value, form.DataGridView1.Item(3, 1).Value})
                   ' The turn is stored as text, while the status defaults to '-'.
                   Assert.Equal({1, "2", "-"}, Ui.Sql("SELECT moshtari_id,nobat_vam,vaziyat FROM tbl_nobat_vam WHERE moshtari_id = 1").Rows(0).ItemArray)
               End Sub)
    End Sub
    <Fact>
    Public Sub Account_numbers_go_by_type_and_member_are_not_given_twice_and_every_reader_takes_them()
        Ui.Run(Sub()
                   AddMember("علی", "رضایی", "حسن", "0012345678")
                   AddMember("مریم", "احمدی", "رضا", "0087654321")
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton2.PerformClick()
                   Dim form = Ui.Forms.eftetah
                   Dim numbers As New List(Of String)
                   ' Each pair is a member id and a type index, where -1 means no type is chosen.
                   ' That gives "00000000000" and the Incomplete message. Type index 8 for member
                   ' 2 gives 9000020001, then 9000020002.
                   For Each account In {({1, -1}), ({1, 0}), ({2, 8}), ({2, 8})}
                       form.btn_search.PerformClick()
                       Pick(account(0))
                       form.Combo_noe_hesab.SelectedIndex = account(1)
                       form.btn_save.PerformClick()
                       numbers.Add(form.lbl_hesab_no.Text)
                   Next
                   Assert.Equal({"00000000000", "1000010001", "9000020001", "9000020002"}, numbers)
                   Assert.Equal(Incomplete, Ui.Said(0))
                   ' The deleted account's number stays in the ledger, so the next one of its kind goes past it.
                   Deposit(9000020002, 100000)
                   Ui.OnCell(form.DataGridView1, "OnCellClick", 1)
                   form.btn_del.PerformClick()
                   ' The member and type are still those of the last pick, so this save numbers a
                   ' type-9 account for member 2 again.
                   form.btn_save.PerformClick()
                   Assert.Equal("9000020003", form.lbl_hesab_no.Text)

                   Deposit(1000010001, 300000)
                   Deposit(9000020001, 200000)
                   Ui.Forms.main2.ToolStripMenuItem14.PerformClick()
                   ' The member balance report picks its member through moshtari_search as well.
                   Ui.Forms.rep_taraz_aza.Button1.PerformClick()
                   Pick(1)
                   ' Member 1's only deposit is 300000 on 1000010001.
                   Assert.Equal("300000", Ui.Forms.rep_taraz_aza.TextBox1.Text)
                   Ui.Forms.main2.ToolStripMenuItem13.PerformClick()
                   Ui.Forms.rep_taraz_standard.Button6.PerformClick()
                   ' The total is 100000 + 300000 + 200000 = 600000, and both Latin and Arabic
                   ' thousands separators are stripped before parsing.
                   Assert.Equal(600000, CInt(Ui.Forms.rep_taraz_standard.lbl_variz.Text.Replace(",", "").Replace("،", "")))
               End Sub)
    End Sub

    <Fact>
    Public Sub Next_loan_turn_follows_the_largest_turn_and_a_turn_is_taken_out_of_the_queue()
        Ui.Run(Sub()
                   ' The turns are stored as text, so '9' sorts above '10' as a string. The next
                   ' turn of 11 shows that the largest is found by number.
                   Ui.Sql("INSERT into tbl_nobat_vam (moshtari_id,moshtari,nobat_vam,vaziyat) values (1,'-','9','-')")
                   Ui.Sql("INSERT into tbl_nobat_vam (moshtari_id,moshtari,nobat_vam,vaziyat) values (2,'-','10','-')")
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton12.PerformClick()
                   Dim form = Ui.Forms.vam_nobat
                   Assert.Equal("11", form.lbl_nobat.Text)
                   Ui.OnCell(form.DataGridView1, "OnCellClick", 1)
                   ' Row 1 holds turn 10, and removing it makes 9 the largest, so the next turn
                   ' falls back to 10.
                   form.btn_del.PerformClick()
                   Assert.Equal({"9"}, Ui.Sql("SELECT nobat_vam FROM tbl_nobat_vam").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
                   Assert.Equal("10", form.lbl_nobat.Text)
               End Sub)
    End Sub
End Class
