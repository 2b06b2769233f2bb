' Loans and cheques: each job started from main2's own button or menu item.
Public Class LoanTests
    ' A member (id 1), signed in; a loan of `amount` in `count` instalments dated `day`, paid out from main2's button.
    Private Shared Function PayLoan(day As String, amount As String, count As String, Optional fee As String = "0") As vam_pardakht
        ' This is the only member, so row 0 of moshtari_search below is this member.
        Ui.Sql("insert into tbl_moshtari (name,family,pedar,sh_sh,cod_melli,old_hesab_no) values ('علی','رضایی','حسن','12','0012345678','-')")
        Ui.LogIn()
        Ui.Forms.main2.ToolStripButton3.PerformClick()
        Dim form = Ui.Forms.vam_pardakht
        form.btn_moshtari.PerformClick()
        Ui.OnCell(Ui.Forms.moshtari_search.DataGridView1, "OnCellDoubleClick", 0)
        form.txt_date.Text = day
        form.txt_mablagh.Text = amount
        form.txt_tedad.Text = count
        form.txt_karmozd.Text = fee
        ' The fields take thousands separators as a user types them; the stored amounts have none.
        form.btn_save.PerformClick()
        Return form
    End Function

    ' Picks loan `row` of vam_search for the form whose search button is given.
    Private Shared Sub PickLoan(search As Button, Optional row As Integer = 0)
        search.PerformClick()
        Ui.OnCell(Ui.Forms.vam_search.DataGridView1, "OnCellDoubleClick", row)
    End Sub

    ' Repays `amount` on loan `row` of vam_search through main2's "normal repayment" item.
    Private Shared Function Repay(amount As String, Optional row As Integer = 0) As baz_pardakht
        Ui.Forms.main2.بازپرداختعادیToolStripMenuItem.PerformClick()
        Dim form = Ui.Forms.baz_pardakht
        PickLoan(form.btn_search, row)
        form.txt_mablagh.Text = amount
        form.btn_save.PerformClick()
        Return form
    End Function

    ' Registers a cheque on the cheq form (kind 0 received, 1 issued).
    Private Shared Sub Register(kind As Integer, number As String, bank As String, day As String, amount As String, note As String)
        Dim form = Ui.Forms.cheq
        form.combo_noe_cheq.SelectedIndex = kind
        form.txt_sh_cheq.Text = number
        form.txt_bank.Text = bank
        form.txt_date_cheq.Text = day
        form.txt_mablagh.Text = amount
        form.txt_tozihat.Text = note
        form.btn_save.PerformClick()
    End Sub

    ' Sets the state (0 collected, 1 passed) of the cheque found by its number on cheq_pass.
    Private Shared Sub SetState(number As String, state As Integer)
        Dim form = Ui.Forms.cheq_pass
        form.txt_sh_cheq.Text = number
        Ui.OnCell(form.DataGridView1, "OnCellDoubleClick", 0)
        form.combo_vaziyat.SelectedIndex = state
        form.btn_save.PerformClick()
    End Sub

    Private Shared Function Rows(sql As String, ParamArray values() As Object) As String()
        ' Joins each row's column values with '|', so a whole row is compared as one string.
        Return Ui.Sql(sql, values).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    ' The dashboard as the next start of main2 shows it.
    Private Shared Function Dashboard() As main2
        ' main2 is disposed and shown again, so its labels are loaded afresh rather than carried
        ' over from before.
        Ui.Forms.main2.Dispose()
        Ui.Forms.main2.Show()
        Return Ui.Forms.main2
    End Function

    <Fact>
    Public Sub Paying_out_a_loan_writes_loan_instalments_guarantor_and_fee_and_lists_it()
        Ui.Run(Sub()
                   ' 1,200,000 in 3 instalments with a 50,000 fee; the guarantor is added after
                   ' the payout is saved.
                   Dim form = PayLoan("1400/01/15", "1,200,000", "3", "50,000")
                   form.txt_zamen_name.Text = "محمد کریمی"
                   form.txt_zamen_hesab.Text = "10000100001"
                   form.btn_zamen.PerformClick()
                   ' The payout is stored as a negative amount without separators, and moshtari
                   ' joins name, family, ' - ', father's name, '-' and the national code.
                   Assert.Equal({"1|1|1400/01/15|-1200000|-|1|علی رضایی - حسن-0012345678"}, Rows("select id, sh_hesab, date_tarakonesh, mablagh, tozihat, tbl_bank_name_id, moshtari from tbl_variz_bardasht where noe_variz='پرداخت وام'"))
                   ' 1,200,000 / 3 = 400,000 each, due monthly on the 15th starting one month
                   ' after the payout, and all unpaid.
                   Assert.Equal({"1400/02/15|400000|پرداخت نشده", "1400/03/15|400000|پرداخت نشده", "1400/04/15|400000|پرداخت نشده"}, Rows("select date_sarresid, ghest_mablagh, vaziyat_pardakht from tbl_daftar_aghsat where tbl_variz_bardasht_id=1 order by id"))
                   ' The guarantor row carries the loan amount, negative as in the ledger.
                   Assert.Equal({"محمد کریمی|10000100001|-1200000"}, Rows("select zamen_name, sh_hesab_zamen, mablagh from zamenin"))
                   Ui.Forms.main2.لیستکارمزدهاToolStripMenuItem1.PerformClick()
                   ' The fee reaches the fee list's total and is booked to account 19900098000.
                   Assert.Equal("50000", Ui.Forms.rep_karmozd.TextBox1.Text)
                   Assert.Equal("19900098000", Ui.Forms.rep_karmozd.DataGridView1.Item(1, 0).Value.ToString)
                   Ui.Forms.main2.ToolStripMenuItem11.PerformClick()
                   Ui.Forms.rep_all_vam.TextBox1.Text = "1400/01/01"
                   Ui.Forms.rep_all_vam.Button5.PerformClick()
                   Assert.Equal(1, Ui.Report(Ui.Forms.rep_all_vam).RowCount)
                   Ui.Forms.main2.بازپرداختعادیToolStripMenuItem.PerformClick()
                   Ui.Forms.baz_pardakht.btn_search.PerformClick()
                   Assert.Equal(1, Ui.Forms.vam_search.DataGridView1.Item(0, 0).Value)
                   ' The dashboard names the member, the first due date 1400/02/15 and its 400000.
                   Assert.StartsWith("علی رضایی - حسن-0012345678رسید1400/02/15مبلغ400000", Dashboard().Label15.Text)
               End Sub)
    End Sub
    <Fact>
    Public Sub Repaying_shows_the_balance_and_a_fully_repaid_loan_is_settled_and_leaves_vam_search()
        Ui.Run(Sub()
                   ' 1,000,000 in 2 instalments of 500,000.
                   PayLoan("1400/01/15", "1,000,000", "2")
                   Dim form = Repay("400,000")
                   ' The repayment is dated with main's date, not the loan date, and its sh_hesab
                   ' holds the loan's row id 1, as an instalment does in Fund's seeds.
                   Assert.Equal({"1|" & Ui.Forms.main.lbl_date.Text & "|400000|بازپرداخت قسط|-|1"}, Rows("select sh_hesab, date_tarakonesh, mablagh, noe_variz, tozihat, tbl_bank_name_id from tbl_variz_bardasht where noe_variz='بازپرداخت قسط'"))
                   Assert.Equal("400,000", form.lbl_ghest_sum.Text)
                   ' 1,000,000 - 400,000 = 600,000 still owed.
                   Assert.Equal("600,000", form.lbl_mande.Text)
                   form.txt_mablagh.Text = "600,000"
                   form.btn_save.PerformClick()
                   Assert.Equal("0", form.lbl_mande.Text)
                   Assert.Equal("تسویه شده", form.lbl_vaziyat.Text)
                   ' Settling writes تسویه شده into the loan row's tozihat, and a settled loan
                   ' drops out of vam_search.
                   Assert.Equal({"تسویه شده"}, Rows("select tozihat from tbl_variz_bardasht where id=1"))
                   form.btn_search.PerformClick()
                   Assert.Equal(0, Ui.Forms.vam_search.DataGridView1.RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub Eslahe_kol_refuses_to_delete_a_loan_with_repayments_and_deletes_one_without()
        Ui.Run(Sub()
                   ' Two loans for the same member: id 1 of 1,000,000, then id 2 of 500,000 saved
                   ' from the same form after the member is picked again.
                   Dim payout = PayLoan("1400/01/15", "1,000,000", "2")
                   payout.btn_moshtari.PerformClick()
                   Ui.OnCell(Ui.Forms.moshtari_search.DataGridView1, "OnCellDoubleClick", 0)
                   payout.txt_mablagh.Text = "500,000"
                   payout.btn_save.PerformClick()
                   ' Row 0 of vam_search is loan 1, the loan kept at the end, so only loan 1 has a
                   ' repayment.
                   Repay("100,000", 0)
                   ' Waits until main2's ToolStrip3 is enabled again before using main2's buttons.
                   Assert.True(Ui.WaitFor(Function() Ui.Forms.main2.ToolStrip3.Enabled))
                   Ui.Forms.main2.ToolStripButton14.PerformClick()
                   Dim form = Ui.Forms.eslahe_kol
                   For Each loan In {1, 2}
                       ' Rows are found by the id in column 1, so the grid's order does not
                       ' matter.
                       Ui.OnCell(form.DataGridView1, "OnCellDoubleClick", form.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value = loan).Index)
                       form.Button1.PerformClick()
                   Next
                   ' Loan 1 is refused with a message and loan 2 is deleted, leaving only the
                   ' payout with id 1.
                   Assert.Contains(Ui.Said, Function(m) m.StartsWith("این وام دارای اقساط پرداخت شده میباشد"))
                   Assert.Contains(msg_str.del_ok, Ui.Said)
                   Assert.Equal({"1"}, Rows("select id from tbl_variz_bardasht where noe_variz='پرداخت وام'"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Instalment_book_pays_the_chosen_instalment_and_prints_the_book()
        Ui.Run(Sub()
                   PayLoan("1400/01/15", "900,000", "3")
                   Ui.Forms.main2.بازپرداختبادفترچهاقساطToolStripMenuItem.PerformClick()
                   Dim form = Ui.Forms.daftarche_aghsat
                   PickLoan(form.btn_search)
                   ' 900,000 in 3, so each instalment is 300,000.
                   Assert.Equal("900000", form.lbl_mablagh.Text)
                   ' Row 1 is the second instalment, due 1400/03/15.
                   form.DataGridView1.CurrentCell = form.DataGridView1.Item(2, 1)
                   form.btn_pardakht.PerformClick()
                   Assert.Equal({"پرداخت نشده", "پرداخت شده", "پرداخت نشده"}, Rows("select vaziyat_pardakht from tbl_daftar_aghsat order by id"))
                   ' The repayment puts the paid instalment's due date into tozihat.
                   Assert.Equal({"1|300000|قسط سررسید 1400/03/15"}, Rows("select sh_hesab, mablagh, tozihat from tbl_variz_bardasht where noe_variz='بازپرداخت قسط'"))
                   form.btn_chap.PerformClick()
                   Assert.Equal(3, Ui.Report(Ui.Forms.rep_daftarche_ghest).RowCount)
                   Assert.Equal(300000.0, Ui.Settings.mande_hesab)
               End Sub)
    End Sub

    <Fact>
    Public Sub Instalment_book_pays_at_most_what_is_still_owed()
        Ui.Run(Sub()
                   ' 300,000 in 3 instalments of 100,000; after repaying 250,000, only 50,000 is
                   ' still owed.
                   PayLoan("1400/01/15", "300,000", "3")
                   Repay("250,000")
                   Ui.Forms.main2.بازپرداختبادفترچهاقساطToolStripMenuItem.PerformClick()
                   Dim book = Ui.Forms.daftarche_aghsat
                   PickLoan(book.btn_search)
                   ' The third instalment is 100,000 but only 50,000 is owed, so 50,000 is written
                   ' and the loan is settled.
                   book.DataGridView1.CurrentCell = book.DataGridView1.Item(2, 2)
                   book.btn_pardakht.PerformClick()
                   Assert.Equal({"250000", "50000"}, Rows("select mablagh from tbl_variz_bardasht where noe_variz='بازپرداخت قسط' order by id"))
                   Assert.Equal("تسویه شده", book.lbl_vaziyat.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Dashboard_loan_figures_follow_a_payout_and_a_repayment()
        Ui.Run(Sub()
                   PayLoan("1400/01/15", "1,000,000", "2")
                   Dim main2 = Ui.Forms.main2
                   ' The loan balance follows the ledger: -1,000,000 after the payout and -600,000
                   ' after repaying 400,000. FormatNumber keeps the expected text in the current
                   ' culture's digit grouping.
                   Assert.Equal({FormatNumber(-1000000, 0), "0"}, {main2.lbl_mande_vam.Text, main2.lbl_sarmaye.Text})
                   Repay("400,000")
                   Assert.Equal({FormatNumber(-600000, 0), "0"}, {main2.lbl_mande_vam.Text, main2.lbl_sarmaye.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub Received_and_issued_cheques_are_open_and_show_on_the_dashboard_and_in_the_cheque_list()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton4.PerformClick()
                   ' Kind 0 is received and kind 1 is issued; the issued cheque is given an empty
                   ' note.
                   Register(0, "123456", "ملت", "1402/05/01", "5,000,000", "از علی رضایی")
                   Register(1, "654321", "ملی", "1402/04/01", "2,000,000", "")
                   Dim today = Ui.Forms.main.lbl_date.Text
                   ' The receipt date is main's date, an empty note is stored as '-', a new
                   ' cheque's state is '-', and amounts lose their separators.
                   Assert.Equal({"دریافتی|123456|ملت|" & today & "|1402/05/01|5000000|از علی رضایی|-", "صادره|654321|ملی|" & today & "|1402/04/01|2000000|-|-"},
                                Rows("select noe_cheq, sh_cheq, bank, date_daryaft, date_cheq, mablagh, tozihat, vaziyat from tbl_cheq order by id"))
                   Ui.Forms.main2.ToolStripMenuItem16.PerformClick()
                   Assert.Equal(2, Ui.Report(Ui.Forms.rep_list_cheq).RowCount)
                   Dim main2 = Dashboard()
                   ' Label12 shows the issued cheque and Label11 the received one, each as
                   ' kind-bank-cheque date followed by the amount.
                   Assert.Equal("صادره-ملی-1402/04/01مبلغ:2000000", main2.Label12.Text)
                   Assert.Equal("دریافتی-ملت-1402/05/01مبلغ:5000000", main2.Label11.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_passed_cheque_lands_on_the_cheque_account_and_a_collected_one_does_not()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton4.PerformClick()
                   Register(0, "111", "ملت", "1402/05/01", "5,000,000", "از علی")
                   Register(1, "222", "ملی", "1402/04/01", "2,000,000", "")
                   Register(0, "333", "سپه", "1402/06/01", "1,000,000", "")
                   Ui.Forms.main2.ToolStripButton5.PerformClick()
                   ' 111 (received) and 222 (issued) are passed, and 333 is only collected.
                   SetState("111", 1)
                   SetState("222", 1)
                   SetState("333", 0)
                   Assert.Equal({"پاس شده", "پاس شده", "وصول شده"}, Rows("select vaziyat from tbl_cheq order by id"))
                   ' Passed cheques post to account 19900099000: a received cheque as a deposit
                   ' and an issued cheque as a negative withdrawal, with the number and bank in
                   ' tozihat and the cheque's note in moshtari. The collected cheque posts
                   ' nothing.
                   Assert.Equal({"5000000|واریز به حساب|چک دریافتی شماره 111 بانک ملت|از علی", "-2000000|برداشت از حساب|چک صادره شماره 222 بانک ملی|-"},
                                Rows("select mablagh, noe_variz, tozihat, moshtari from tbl_variz_bardasht where sh_hesab=19900099000 order by id"))
                   ' 5,000,000 - 2,000,000 = 3,000,000 on the dashboard; separators are stripped
                   ' before comparing.
                   Assert.Equal("3000000", Ui.Forms.main2.lbl_mande.Text.Replace(",", ""))
                   Ui.Forms.cheq_pass.txt_sh_cheq.Text = ""
                   Assert.Equal(1, Ui.Forms.cheq_pass.DataGridView1.RowCount)
                   Ui.Forms.main2.ریزحسابچکToolStripMenuItem.PerformClick()
                   Assert.Equal(2, Ui.Report(Ui.Forms.rep_aza_tarakonesh).RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub Instalments_sum_to_the_loan_fall_monthly_on_the_month_end_and_an_incomplete_payout_writes_nothing()
        Ui.Run(Sub()
                   ' The loan starts on a 30th; Esfand 1402 has 29 days, so the first due date
                   ' falls on 1402/12/29 and the later ones return to the 30th.
                   Dim form = PayLoan("1402/11/30", "1,000,000", "3")
                   ' 1,000,000 / 3 = 333,333 with a remainder of 1, which is added to the last
                   ' instalment.
                   Assert.Equal({"1402/12/29|333333", "1403/01/30|333333", "1403/02/30|333334"}, Rows("select date_sarresid, ghest_mablagh from tbl_daftar_aghsat order by id"))
                   form.btn_moshtari.PerformClick()
                   Ui.OnCell(Ui.Forms.moshtari_search.DataGridView1, "OnCellDoubleClick", 0)
                   ' Amount 0 with 3 instalments, then amount 100 with 0 instalments: each is
                   ' refused as incomplete and writes no row.
                   For Each amount In {"0", "100"}
                       form.txt_mablagh.Text = amount
                       form.txt_tedad.Text = If(amount = "0", "3", "0")
                       form.btn_save.PerformClick()
                   Next
                   Assert.Equal(2, Ui.Said.Where(Function(m) m = "لطفا اطلاعات را بصورت کامل وارد نمایید").Count)
                   Assert.Equal(1, Ui.Sql("select * from tbl_variz_bardasht").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub Repayments_mark_instalments_in_due_order_refuse_overpaying_and_settle_only_when_all_is_repaid()
        Ui.Run(Sub()
                   ' 900,000 in 3 instalments of 300,000.
                   PayLoan("1400/01/15", "900,000", "3")
                   ' 450,000 marks the first instalment paid; the 150,000 beyond it leaves the
                   ' second unpaid, and 450,000 is still owed.
                   Dim form = Repay("450,000")
                   ' 500,000 is more than the 450,000 still owed, so it is refused.
                   form.txt_mablagh.Text = "500,000"
                   form.btn_save.PerformClick()
                   Assert.StartsWith("مبلغ بیشتر از مانده وام میباشد", Ui.Said.Last())
                   Ui.Forms.main2.بازپرداختبادفترچهاقساطToolStripMenuItem.PerformClick()
                   Dim book = Ui.Forms.daftarche_aghsat
                   PickLoan(book.btn_search)
                   ' Pays the third instalment, leaving 150,000 owed, then tries the first, which
                   ' is already paid.
                   For Each row In {2, 0}
                       book.DataGridView1.CurrentCell = book.DataGridView1.Item(2, row)
                       book.btn_pardakht.PerformClick()
                   Next
                   Assert.Equal("این قسط قبلا پرداخت شده است", Ui.Said.Last())
                   Assert.Equal({"پرداخت شده", "پرداخت نشده", "پرداخت شده"}, Rows("select vaziyat_pardakht from tbl_daftar_aghsat order by id"))
                   ' Still '-' with 150,000 owed: paying instalments out of order does not settle
                   ' the loan.
                   Assert.Equal("-", book.lbl_vaziyat.Text)
                   ' 150,000 covers the second instalment, which brings repayments to 450,000 +
                   ' 300,000 + 150,000 = 900,000 and settles the loan.
                   Repay("150,000")
                   Assert.Equal({"پرداخت شده", "پرداخت شده", "پرداخت شده"}, Rows("select vaziyat_pardakht from tbl_daftar_aghsat order by id"))
                   Assert.Equal({"900000|تسویه شده"}, Rows("select sum(v.mablagh), l.tozihat from tbl_variz_bardasht v, tbl_variz_bardasht l where v.noe_variz='بازپرداخت قسط' and l.id=1"))
                   ' With no instalment left unpaid, the label that showed the next due instalment
                   ' is empty.
                   Assert.Equal("", Dashboard().Label15.Text)
               End Sub)
    End Sub
End Class
