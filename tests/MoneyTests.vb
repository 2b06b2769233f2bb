
' Deposits, withdrawals, transfers and the fund's own accounts, each started from main2.
Public Class MoneyTests
    ''' <summary>
    ''' Variz and Bardasht are the noe_variz values the ledger rows carry: Variz on positive amounts
    ''' and Bardasht on negative ones in every expectation below. Naghes and BishAzMande are message
    ''' texts compared with what Ui.Said recorded. Naghes follows a save with a field left empty,
    ''' and BishAzMande follows a withdrawal larger than the account holds.
    ''' </summary>
    Const Variz = "واریز به حساب", Bardasht = "برداشت از حساب", Naghes = "لطفا اطلاعات را بصورت کامل وارد نمایید", BishAzMande = "مبلغ درخواستی از موجودی حساب بیشتر می باشد"

    ' Two members; Ali has a savings and a special account (500,000 in the first), Reza one savings
    ' account (300,000); a second bank account of the fund, Mellat (id 2).
    Private Shared Sub Seed()
        Ui.Sql("insert into tbl_moshtari (name, family) values ('علی', 'احمدی'), ('رضا', 'کریمی')")
        Ui.Sql("insert into tbl_eftetah (moshtari_id, sh_hesab, noe_hesab, date_eftetah, tozihat, vaziyat) values (1, 10000100001, 'پس انداز', '1403/01/01', '-', '-'), (1, 20000100001, 'پس انداز ویژه', '1403/01/01', '-', '-'), (2, 10000200001, 'پس انداز', '1403/01/01', '-', '-')")
        ' The opening balances are deposit rows on bank id 1, so every seeded test starts from a
        ' fund total of 500,000 + 300,000 = 800,000, and the member's second account starts at
        ' zero. These two rows take ids 1 and 2, which NewRows' default and the correction tests
        ' rely on.
        Ui.Sql("insert into tbl_variz_bardasht (sh_hesab, date_tarakonesh, mablagh, noe_variz, tozihat, tbl_bank_name_id, moshtari) values (10000100001, '1403/01/01', 500000, @a, '-', '1', 'علی احمدی'), (10000200001, '1403/01/01', 300000, @b, '-', '1', 'رضا کریمی')", Variz, Variz)
        ' The bank table already holds a row with id 1, as the bank-account test shows, so this
        ' one takes id 2. Combo_bank index 1 and the bank searches below pick it by that id.
        Ui.Sql("insert into tbl_bank_name (bank_name, bank_hesab_no) values ('ملت', '123')")
    End Sub

    ' The ledger rows written after the seed, as "sh_hesab|mablagh|noe_variz|tozihat|bank|moshtari".
    Private Shared Function NewRows(Optional after As Integer = 2) As String()
        ' Skip(1) drops the id and the index filter drops the column after sh_hesab, which keeps
        ' it out of the expected strings in the format above. The default after = 2 hides the two
        ' seed rows. Tests that insert a third row pass 3, and tests that edit seed rows or skip
        ' Seed pass 0. Ordering by id keeps the array in the order the rows were written.
        Return Ui.Sql("select * from tbl_variz_bardasht where id > @id order by id", after).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Skip(1).Where(Function(v, i) i <> 1))).ToArray()
    End Function


    ' Clicks (or double-clicks) the grid row whose column holds the value, as the user does.
    Private Shared Sub Pick(grid As DataGridView, column As String, value As Object, Optional eventName As String = "OnCellClick")
        ' Matching on ToString lets a Long account number or an Integer id match a cell of any
        ' type. First throws when no row matches, so a missing account fails the test here instead
        ' of clicking some other row.
        Dim row = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(column).Value.ToString = value.ToString)
        ' The event is raised through Ui.OnCell with the row and the column's own index, so the
        ' form's handler reads the same cell a user's click would.
        Ui.OnCell(grid, eventName, row.Index, row.Cells(column).ColumnIndex)
    End Sub

    ' main2 opens variz_bardasht with ShowDialog: the steps run from the test's own timer while the
    ' dialog is up, then the dialog is closed.
    Friend Shared Sub InVariz(steps As Action(Of variz_bardasht))
        ' An exception thrown inside the timer handler would surface within the dialog's message
        ' loop, so it is kept here and rethrown once ShowDialog has returned.
        Dim failure As Exception = Nothing
        ' A Windows Forms timer delivers Tick through the message loop, which during ShowDialog is
        ' the dialog's own loop, so the steps run while the dialog is open.
        Dim drive As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler drive.Tick, Sub()
                                   ' Stopping first makes the steps run only once, even if they
                                   ' pump messages or take longer than the interval.
                                   drive.Stop()
                                   Try
                                       steps(Ui.Forms.variz_bardasht)
                                   Catch ex As Exception
                                       failure = ex
                                   Finally
                                       ' Closing in Finally ends ShowDialog even when a step
                                       ' fails; otherwise the PerformClick below would never
                                       ' return.
                                       Ui.Forms.variz_bardasht.Close()
                                   End Try
                               End Sub
        ' The timer must be started before the click, because the click blocks until the dialog
        ' closes.
        drive.Start()
        Ui.Forms.main2.ToolStripButton24.PerformClick()
        ' A form closed after ShowDialog is hidden, not disposed, so it is disposed here.
        Ui.Forms.variz_bardasht.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub

    <Fact>
    Public Sub Single_deposit_and_withdrawal_on_a_chosen_account_of_the_member()
        Ui.Run(Sub()
                   Seed()
                   Ui.LogIn()
                   Dim listed As String() = Nothing
                   InVariz(Sub(form)
                               ' Typing the family name filters DataGridView1 to that member's
                               ' accounts, which are read back before anything is picked.
                               form.txt_jostoju.Text = "احمدی"
                               listed = form.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("sh_hesab").Value.ToString).ToArray()
                               Pick(form.DataGridView1, "sh_hesab", 20000100001)
                               ' No amount has been typed yet, so this save shows Naghes as
                               ' Said(0) and writes nothing.
                               form.btn_save.PerformClick()
                               form.txt_mablagh.Text = "250000"
                               ' Bank index 1 is the second bank row, id 2, as the first expected
                               ' row shows.
                               form.Combo_bank.SelectedIndex = 1
                               form.btn_save.PerformClick()
                               form.Combo_noe_tarakonesh.SelectedIndex = 1
                               form.txt_mablagh.Text = "1,100,000"
                               ' Leaving the box compares the amount with the fund total, 800,000
                               ' + 250,000 = 1,050,000, and only warns (Said(2)). The save that
                               ' follows is refused with BishAzMande (Said(3)) because the chosen
                               ' account holds just 250,000, and the comma-typed amount writes
                               ' nothing.
                               Ui.Raise(form.txt_mablagh, "OnLeave", EventArgs.Empty)
                               form.btn_save.PerformClick()
                               form.txt_mablagh.Text = "50000"
                               form.txt_tozihat.Text = "نقدی"
                               ' Bank index 0 is bank id 1, which is the bank the second expected
                               ' row carries.
                               form.Combo_bank.SelectedIndex = 0
                               form.btn_save.PerformClick()
                               ' The dialog stays open after saves, so several transactions can be
                               ' entered in one visit.
                               Assert.True(form.Modal)
                               ' Print opens the passbook for the picked account, which is checked
                               ' through its account label.
                               form.btn_print.PerformClick()
                               Assert.True(Ui.Forms.rep_daftarche_hesab.Visible)
                               Assert.Equal("20000100001", Ui.Forms.rep_daftarche_hesab.LBL_HESAB_NO.Text)
                               Ui.Forms.rep_daftarche_hesab.Close()
                           End Sub)
                   ' Only the searched member's two accounts are listed; the other member's
                   ' account is not.
                   Assert.Equal({"10000100001", "20000100001"}, listed)
                   Assert.Equal({"20000100001|250000|" & Variz & "|-|2|علی احمدی", "20000100001|-50000|" & Bardasht & "|نقدی|1|علی احمدی"}, NewRows())
                   Assert.Equal(Naghes, Ui.Said(0))
                   Assert.StartsWith("مبلغ بیشتر از موجودی صندوق میباشد", Ui.Said(2))
                   Assert.Equal(BishAzMande, Ui.Said(3))
                   ' 800,000 + 250,000 − 50,000 = 1,000,000, shown with commas removed on both
                   ' main forms.
                   Assert.Equal("1000000", Ui.Forms.main2.lbl_mande.Text.Replace(",", ""))
                   Assert.Equal("1000000", Ui.Forms.main.lbl_mande.Text.Replace(",", ""))
               End Sub)
    End Sub

    ' Ticks the account's row in a group form's list and types its amount.
    Private Shared Sub Tick(grid As DataGridView, sh_hesab As String, Optional amount As String = "", Optional tick As Boolean = True)
        ' The row is matched on the sh_hesab text, and First throws when the account is not
        ' listed. Ticking sets the entekhab cell. An empty amount leaves mablagh_variz as it was,
        ' which the default-amount form relies on.
        Dim row = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("sh_hesab").Value.ToString = sh_hesab)
        row.Cells("entekhab").Value = tick
        If amount <> "" Then row.Cells("mablagh_variz").Value = amount
    End Sub

    ''' <summary>
    ''' The typed "100,000" is stored as 100000. Each ticked row gets its own amount and the shared
    ''' note, and the fund total becomes 800,000 + 100,000 + 200,000 = 1,100,000.
    ''' </summary>
    <Fact>
    Public Sub Group_deposit_gives_each_ticked_account_its_own_amount()
        Ui.Run(Sub()
                   Seed()
                   Ui.LogIn()
                   Ui.Forms.main2.گروهیToolStripMenuItem.PerformClick()
                   Dim form = Ui.Forms.variz_bardasht_group
                   Tick(form.DataGridView1, "10000100001", "100,000")
                   Tick(form.DataGridView1, "10000200001", "200000")
                   form.txt_tozihat.Text = "شهریه"
                   form.btn_save.PerformClick()
                   Assert.Equal({"10000100001|100000|" & Variz & "|شهریه|1|علی احمدی", "10000200001|200000|" & Variz & "|شهریه|1|رضا کریمی"}, NewRows())
                   Assert.Equal("1100000", Ui.Forms.main2.lbl_mande.Text.Replace(",", ""))
               End Sub)
    End Sub

    ''' <summary>
    ''' Every account is ticked through CheckBox_hame. The first save has no default amount and
    ''' gives Naghes naming the first listed account. The second save, for 100,000, is refused with
    ''' BishAzMande naming the special account, which holds nothing, and writes no row for the other
    ''' accounts either. Once that account is unticked, the save withdraws 100,000 from each
    ''' remaining account.
    ''' </summary>
    <Fact>
    Public Sub Group_withdrawal_with_a_default_amount_is_refused_while_one_account_lacks_it()
        Ui.Run(Sub()
                   Seed()
                   Ui.LogIn()
                   Ui.Forms.main2.گروهیبامبلغپیشفرضToolStripMenuItem.PerformClick()
                   Dim form = Ui.Forms.variz_bardasht_group2
                   ' The per-row amount column is hidden, since the one amount in txt_mablagh
                   ' serves all ticked rows.
                   Assert.False(form.DataGridView1.Columns("mablagh_variz").Visible)
                   form.CheckBox_hame.Checked = True
                   form.Combo_noe_tarakonesh.SelectedIndex = 1
                   form.btn_save.PerformClick()
                   form.txt_mablagh.Text = "100000"
                   form.btn_save.PerformClick()
                   Tick(form.DataGridView1, "20000100001", tick:=False)
                   form.btn_save.PerformClick()
                   Assert.Equal({Naghes & Environment.NewLine & "10000100001", BishAzMande & Environment.NewLine & "20000100001"}, Ui.Said.Take(2))
                   Assert.Equal({"10000100001|-100000|" & Bardasht & "|-|1|علی احمدی", "10000200001|-100000|" & Bardasht & "|-|1|رضا کریمی"}, NewRows())
               End Sub)
    End Sub
    ''' <summary>
    ''' The fund's own transactions land on account 19900098000, with the typed name in moshtari. An
    ''' expense saved without a name gets a fixed one, as the second row shows, and an empty tozihat
    ''' becomes "-". The form's grid lists only these two rows, not the members' rows. The statement
    ''' report opened from main2 shows the same two amounts.
    ''' </summary>
    <Fact>
    Public Sub Fund_income_and_expense_go_to_the_special_account_and_its_statement()
        Ui.Run(Sub()
                   Seed()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton6.PerformClick()
                   Dim form = Ui.Forms.variz_bardasht_sandogh
                   form.txt_mablagh.Text = "400000"
                   form.txt_moshtari.Text = "اجاره"
                   form.btn_save.PerformClick()
                   form.Combo_noe_tarakonesh.SelectedIndex = 1
                   form.txt_mablagh.Text = "150000"
                   form.txt_tozihat.Text = "قبض برق"
                   form.btn_save.PerformClick()
                   Assert.Equal({"19900098000|400000|" & Variz & "|-|1|اجاره", "19900098000|-150000|" & Bardasht & "|قبض برق|1|هزینه"}, NewRows())
                   Assert.Equal(2, form.DataGridView1.RowCount)
                   Ui.Forms.main2.ریزحسابواریزوبرداشتخاصToolStripMenuItem.PerformClick()
                   Dim report = Ui.Report(Ui.Forms.rep_aza_tarakonesh)
                   Assert.Equal({"-150000", "400000"}, report.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("mablagh").Value.ToString).OrderBy(Function(m) m))
               End Sub)
    End Sub
    ''' <summary>
    ''' A pick plus Button1 sets the source, and a second pick plus Button2 sets the destination.
    ''' 600,000 exceeds the source's 500,000 and is refused with BishAzMande. 200,000 then writes a
    ''' withdrawal and a deposit whose tozihat is a fixed prefix followed by the typed note.
    ''' lbl_mande shows what the source keeps: 500,000 − 200,000 = 300,000.
    ''' </summary>
    <Fact>
    Public Sub Transfer_between_members_writes_a_withdrawal_and_a_deposit_of_the_same_amount()
        Ui.Run(Sub()
                   Seed()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripMenuItem6.PerformClick()
                   Dim form = Ui.Forms.aza_transfer
                   Pick(form.DataGridView1, "sh_hesab", 10000100001)
                   form.Button1.PerformClick()
                   Pick(form.DataGridView1, "sh_hesab", 10000200001)
                   form.Button2.PerformClick()
                   form.txt_mablagh.Text = "600000"
                   form.btn_save.PerformClick()
                   form.txt_mablagh.Text = "200000"
                   form.txt_tozihat.Text = "قرض"
                   form.btn_save.PerformClick()
                   Assert.Equal(BishAzMande, Ui.Said(0))
                   Assert.Equal({"10000100001|-200000|" & Bardasht & "|انتقال بین حساب اعضا-قرض|1|علی احمدی", "10000200001|200000|" & Variz & "|انتقال بین حساب اعضا-قرض|1|رضا کریمی"}, NewRows())
                   Assert.Equal("300,000", form.lbl_mande.Text)
               End Sub)
    End Sub
    ''' <summary>
    ''' DataGridView2 lists the picked account's ledger rows, and double-clicking one loads it with
    ''' its amount formatted as 500,000. Saving it as a 450,000 withdrawal on bank id 2 rewrites the
    ''' same row, id 1, with a negative amount and a marker appended to tozihat. Row 2 is then
    ''' deleted, so NewRows(0) returns one row and the fund total is −450,000.
    ''' </summary>
    <Fact>
    Public Sub Correcting_an_account_edits_its_row_with_sign_and_marker_and_deletes_one()
        Ui.Run(Sub()
                   Seed()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton13.PerformClick()
                   Dim form = Ui.Forms.eslahiye
                   Pick(form.DataGridView1, "sh_hesab", 10000100001)
                   Assert.Equal(1, form.DataGridView2.RowCount)
                   Pick(form.DataGridView2, "id", 1, "OnCellDoubleClick")
                   Assert.Equal("500,000", form.txt_mablagh.Text)
                   form.Combo_noe_tarakonesh.SelectedIndex = 1
                   form.txt_mablagh.Text = "450000"
                   form.Combo_bank.SelectedIndex = 1
                   form.btn_save.PerformClick()
                   Pick(form.DataGridView1, "sh_hesab", 10000200001)
                   Pick(form.DataGridView2, "id", 2, "OnCellDoubleClick")
                   form.btn_del.PerformClick()
                   Assert.Equal({"10000100001|-450000|" & Bardasht & "|-*سند اصلاح شده*|2|علی احمدی"}, NewRows(0))
                   Assert.Equal("-450000", Ui.Forms.main2.lbl_mande.Text.Replace(",", ""))
               End Sub)
    End Sub
    ''' <summary>
    ''' The extra −100,000 row leaves the special account negative, so only the two savings accounts
    ''' share the profit. 100,001 × 500,000 / 800,000 = 62,500.625 and 100,001 × 300,000 / 800,000 =
    ''' 37,500.375, stored as 62,500 and 37,500. The fund pays their sum, −100,000, not the typed
    ''' 100,001, so the total stays at 500,000 + 300,000 − 100,000 = 700,000.
    ''' </summary>
    <Fact>
    Public Sub Profit_is_shared_in_proportion_to_positive_balances_and_paid_from_the_fund()
        Ui.Run(Sub()
                   Seed()
                   Ui.Sql("insert into tbl_variz_bardasht (sh_hesab, date_tarakonesh, mablagh, noe_variz, tozihat, tbl_bank_name_id, moshtari) values (20000100001, '1403/01/02', -100000, @a, '-', '1', 'علی احمدی')", Bardasht)
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton8.PerformClick()
                   Dim form = Ui.Forms.sood
                   ' A save with no amount shows Naghes and nothing else, as the single-message
                   ' assertion checks.
                   form.btn_save.PerformClick()
                   Assert.Equal({Naghes}, Ui.Said)
                   form.txt_mablagh.Text = "100001"
                   form.btn_save.PerformClick()
                   Dim note = "تسهیم سود-"
                   Assert.Equal({"10000100001|62500|" & Variz & "|" & note & "|1|علی احمدی", "10000200001|37500|" & Variz & "|" & note & "|1|رضا کریمی", "19900098000|-100000|" & Bardasht & "|" & note & "|1|تسهیم سود"}, NewRows(3))
                   Assert.Equal("700000", Ui.Forms.main2.lbl_mande.Text.Replace(",", ""))
               End Sub)
    End Sub
    ''' <summary>
    ''' This test runs without Seed and on the form's own table. A 90,000 deposit comes first. A
    ''' 100,000 withdrawal is then refused with BishAzMande, and 30,000 is withdrawn, leaving
    ''' 60,000. Deleting the −30,000 row restores 90,000, and stored withdrawals keep their minus
    ''' sign in mablagh.
    ''' </summary>
    <Fact>
    Public Sub Miscellaneous_box_keeps_signed_rows_refuses_overdraw_and_deletes()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton7.PerformClick()
                   Dim form = Ui.Forms.motofareghe
                   form.txt_mablagh.Text = "90000"
                   form.btn_save.PerformClick()
                   form.Combo_noe_tarakonesh.SelectedIndex = 1
                   form.txt_mablagh.Text = "100000"
                   form.btn_save.PerformClick()
                   form.txt_mablagh.Text = "30000"
                   form.txt_tozihat.Text = "پذیرایی"
                   form.btn_save.PerformClick()
                   Assert.Equal("60,000", form.lbl_mande.Text)
                   Assert.Equal(BishAzMande, Ui.Said(1))
                   Pick(form.DataGridView1, "mablagh", "-30000")
                   form.btn_del.PerformClick()
                   Assert.Equal({"1|90000|" & Variz & "|-"}, Ui.Sql("select id, mablagh, noe_tarakonesh, tozihat from tbl_sandoogh_motofareghe").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
                   Assert.Equal("90,000", form.lbl_mande.Text)
               End Sub)
    End Sub
    ''' <summary>
    ''' Bank id 1 exists before the seed, with number 0, so the new bank takes id 3. Renaming id 2
    ''' keeps its number. Id 1 stays because the seed's ledger rows use it, while id 3 has no rows
    ''' and is deleted.
    ''' </summary>
    <Fact>
    Public Sub Bank_accounts_are_added_edited_and_deleted_unless_the_ledger_uses_them()
        Ui.Run(Sub()
                   Seed()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton16.PerformClick()
                   Dim form = Ui.Forms.banks
                   form.txt_bank_name.Text = "صادرات"
                   form.txt_bank_hesab_no.Text = "456"
                   form.btn_save.PerformClick()
                   Pick(form.DataGridView1, "id", 2)
                   form.txt_bank_name.Text = "ملت مرکزی"
                   form.btn_save.PerformClick()
                   Pick(form.DataGridView1, "id", 1)
                   form.btn_del.PerformClick()
                   Pick(form.DataGridView1, "id", 3)
                   form.btn_del.PerformClick()
                   Assert.Equal("این حساب دارای تراکنش میباشد و قادر به حذف آن نمیباشید", Ui.Said(3))
                   Assert.Equal({"1|حساب اصلي|0", "2|ملت مرکزی|123"}, Ui.Sql("select * from tbl_bank_name").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
               End Sub)
    End Sub

    ''' <summary>
    ''' Bank 1 holds the seed's 500,000 + 300,000 = 800,000, and bank 2 only the inserted 70,000.
    ''' lbl_jam sums them to 870,000, formatted with commas.
    ''' </summary>
    <Fact>
    Public Sub Bank_balances_sum_the_ledger_per_bank_account()
        Ui.Run(Sub()
                   Seed()
                   Ui.Sql("insert into tbl_variz_bardasht (sh_hesab, date_tarakonesh, mablagh, noe_variz, tozihat, tbl_bank_name_id, moshtari) values (19900098000, '1403/01/02', 70000, @a, '-', '2', '-')", Variz)
                   Ui.LogIn()
                   Ui.Forms.main2.ماندهحسابهایبانکیToolStripMenuItem.PerformClick()
                   Dim form = Ui.Forms.mande_bank
                   Assert.Equal({800000.0, 70000.0}, form.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDbl(r.Cells("mande").Value)))
                   Assert.Equal("870,000", form.lbl_jam.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Button2 pressed before a source is chosen leaves the search closed. Picking bank 1 as the
    ''' source shows its 800,000 in lbl_mande. 900,000 exceeds that balance, −300,000 draws the same
    ''' message, and an empty box gives the incomplete-data text. 300,000 then writes a withdrawal
    ''' and a deposit on two fixed account numbers, each carrying its bank id and the bank's name in
    ''' moshtari.
    ''' </summary>
    <Fact>
    Public Sub Bank_transfer_picks_both_accounts_through_bank_search_and_refuses_more_than_the_source_holds()
        Ui.Run(Sub()
                   Seed()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripMenuItem5.PerformClick()
                   Dim form = Ui.Forms.bank_transfer, search = Ui.Forms.bank_search
                   form.Button2.PerformClick()
                   Assert.False(search.Visible)
                   form.Button1.PerformClick()
                   Pick(search.DataGridView1, "id", 1, "OnCellDoubleClick")
                   form.Button2.PerformClick()
                   Pick(search.DataGridView1, "id", 2, "OnCellDoubleClick")
                   Assert.False(search.Visible)
                   Assert.Equal({"حساب اصلي", "1", "800000", "ملت", "2", "به حساب:"}, {form.lbl_hesab_1.Text, form.lbl_hesab_id_1.Text, form.lbl_mande.Text, form.lbl_hesab_2.Text, form.lbl_hesab_id2.Text, form.Label3.Text})
                   form.CheckBox1.Checked = True
                   For Each refused In {"900000", "-300000", ""}
                       form.txt_mablagh.Text = refused
                       form.Button3.PerformClick()
                   Next
                   form.txt_mablagh.Text = "300000"
                   form.Button3.PerformClick()
                   Assert.Equal({"مبلغ درخواستی از موجودی حساب بانک بیشتر می باشد", "مبلغ درخواستی از موجودی حساب بانک بیشتر می باشد", "لطفا اطلاعات  را بصورت کامل وارد نمایید"}, Ui.Said.Take(3))
                   Assert.Equal({"9090909090|-300000|" & Bardasht & "|انتقال بین حساب های صندوق-|1|حساب اصلي", "9090909091|300000|" & Variz & "|انتقال بین حساب های صندوق-|2|ملت"}, NewRows())
               End Sub)
    End Sub

    ''' <summary>
    ''' Double-clicking ledger row 1 loads it into the form. btn_bank opens bank_search, whose
    ''' double-click fills the bank id and name labels, and saving moves row 1 to bank id 2.
    ''' </summary>
    <Fact>
    Public Sub Eslahe_kols_bank_button_picks_through_bank_search()
        Ui.Run(Sub()
                   Seed()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton14.PerformClick()
                   Dim form = Ui.Forms.eslahe_kol
                   Pick(form.DataGridView1, "id", 1, "OnCellDoubleClick")
                   form.btn_bank.PerformClick()
                   Pick(Ui.Forms.bank_search.DataGridView1, "id", 2, "OnCellDoubleClick")
                   Assert.Equal({"2", "ملت"}, {form.lbl_bank_id.Text, form.lbl_bank_name.Text})
                   form.btn_save.PerformClick()
                   Assert.Equal("2", Ui.Sql("select tbl_bank_name_id from tbl_variz_bardasht where id = 1").Rows(0)(0))
               End Sub)
    End Sub
    ' Faults in the rules the jobs rest on: signs, balance checks.
    <Fact>
    Public Sub A_typed_minus_sign_does_not_change_the_sign_the_type_gives()
        ' A −40,000 income is stored as +40,000 and a −10,000 expense as −10,000, so the sign
        ' comes only from Combo_noe_tarakonesh. Without Seed, NewRows(0) returns both rows, and
        ' each empty name becomes a fixed default.
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton6.PerformClick()
                   Dim form = Ui.Forms.variz_bardasht_sandogh
                   form.txt_mablagh.Text = "-40000"
                   form.btn_save.PerformClick()
                   form.Combo_noe_tarakonesh.SelectedIndex = 1
                   form.txt_mablagh.Text = "-10000"
                   form.btn_save.PerformClick()
                   Assert.Equal({"19900098000|40000|" & Variz & "|-|1|درآمد", "19900098000|-10000|" & Bardasht & "|-|1|هزینه"}, NewRows(0))
               End Sub)
    End Sub

    ''' <summary>
    ''' The inserted −450,000 row on account 2 brings the fund total to 800,000 − 450,000 = 350,000.
    ''' Withdrawing 400,000 from an account holding 500,000 passes the account check. Leaving the
    ''' box warns that it exceeds the fund (Said(0)), yet the save still writes the row, which
    ''' NewRows(3) shows after the inserted id 3.
    ''' </summary>
    <Fact>
    Public Sub Member_withdrawal_is_refused_above_its_account_but_only_warned_above_the_fund()
        Ui.Run(Sub()
                   Seed()
                   Ui.Sql("insert into tbl_variz_bardasht (sh_hesab, date_tarakonesh, mablagh, noe_variz, tozihat, tbl_bank_name_id, moshtari) values (2, '1403/01/02', -450000, 'پرداخت وام', '-', '1', 'رضا کریمی')")
                   Ui.LogIn()
                   InVariz(Sub(form)
                               Pick(form.DataGridView1, "sh_hesab", 10000100001)
                               form.Combo_noe_tarakonesh.SelectedIndex = 1
                               form.txt_mablagh.Text = "400000"
                               Ui.Raise(form.txt_mablagh, "OnLeave", EventArgs.Empty)
                               form.btn_save.PerformClick()
                           End Sub)
                   Assert.StartsWith("مبلغ بیشتر از موجودی صندوق میباشد", Ui.Said(0))
                   Assert.Equal({"10000100001|-400000|" & Bardasht & "|-|1|علی احمدی"}, NewRows(3))
               End Sub)
    End Sub

    ''' <summary>
    ''' The source is picked twice, bank 1 and then bank 2, and bank 1 becomes the destination.
    ''' lbl_mande shows 0, the balance of bank 2, which has no ledger rows. The 100,000 transfer is
    ''' therefore refused with the single bank-balance message, and no row is written.
    ''' </summary>
    <Fact>
    Public Sub Bank_transfer_checks_the_balance_of_a_source_picked_again()
        Ui.Run(Sub()
                   Seed()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripMenuItem5.PerformClick()
                   Dim form = Ui.Forms.bank_transfer, search = Ui.Forms.bank_search
                   form.Button1.PerformClick()
                   Pick(search.DataGridView1, "id", 1, "OnCellDoubleClick")
                   form.Button1.PerformClick()
                   Pick(search.DataGridView1, "id", 2, "OnCellDoubleClick")
                   form.Button2.PerformClick()
                   Pick(search.DataGridView1, "id", 1, "OnCellDoubleClick")
                   form.CheckBox1.Checked = True
                   form.txt_mablagh.Text = "100000"
                   form.Button3.PerformClick()
                   Assert.Equal("0", form.lbl_mande.Text)
                   Assert.Equal("مبلغ درخواستی از موجودی حساب بانک بیشتر می باشد", Ui.Said.Single())
                   Assert.Empty(NewRows())
               End Sub)
    End Sub
End Class
