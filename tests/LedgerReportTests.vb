
''' <summary>
''' Seeds the database with SQL inserts and checks the report forms opened from main2 against the
''' seeded figures. Steps holds the four transaction-type texts and the row builders: Ledger writes
''' one tbl_variz_bardasht row, NewMember one tbl_moshtari row, and Fund combines them into a fixed
''' fund of two members, three accounts, eleven ledger rows and two cheques. Each report test logs
''' in, seeds Fund, opens a report and reads grid columns by name, so the expected ids and sums rely
''' on Fund inserting its rows in exactly this order.
''' </summary>
Friend Module Steps
    ''' <summary>
    ''' The noe_variz texts the forms store and filter on; in the seeds, withdrawals and loan
    ''' payouts carry negative amounts, while deposits and instalments carry positive ones.
    ''' </summary>
    Public Const Deposit = "واریز به حساب", Withdrawal = "برداشت از حساب", Instalment = "بازپرداخت قسط", LoanPayout = "پرداخت وام"

    ''' <summary>
    ''' Every row gets tbl_bank_name_id '1', and tozihat and moshtari default to '-'; the tests
    ''' expect ids to follow insertion order from 1.
    ''' </summary>
    Sub Ledger(sh_hesab As String, day As String, mablagh As Integer, noe_variz As String, Optional tozihat As String = "-", Optional moshtari As String = "-")
        Ui.Sql("insert into tbl_variz_bardasht (sh_hesab,date_tarakonesh,mablagh,noe_variz,tozihat,tbl_bank_name_id,moshtari) values (?,?,?,?,?,'1',?)", sh_hesab, day, mablagh, noe_variz, tozihat, moshtari)
    End Sub

    ' Two members with their accounts, loans, instalments, the fund's own accounts and two cheques.
    Sub Fund()
        ' The account rows below refer to these two members as moshtari_id 1 and 2.
        NewMember("علی", "رضایی", "حسن", "111111", "0011111111", "11111")
        NewMember("مریم", "کریمی", "احمد", "222222", "0022222222", "22222")
        ' Member 2 gets a second account, the only one of type جاری, which the account-type filter
        ' later isolates.
        For Each account In {(1, "10000100001", "پس انداز"), (2, "10000200002", "پس انداز"), (2, "10000200012", "جاری")}
            Ui.Sql("insert into tbl_eftetah (moshtari_id,sh_hesab,noe_hesab,date_eftetah,tozihat,vaziyat) values (?,?,?,'1402/01/01','-','-')", account.Item1, account.Item2, account.Item3)
        Next
        ' These become ids 1 to 11 in this order. Account sums: 10000100001 is 5000 - 1000 = 4000,
        ' 10000200002 is 8000 and 10000200012 is 300; 19900098000 gets the 400 fee and a 150
        ' withdrawal, and 19900099000 gets a 600 deposit. A payout's sh_hesab is the member id,
        ' and an instalment's sh_hesab is the id of the payout row (4 and 6). All eleven amounts
        ' add up to 11150.
        Ledger("10000100001", "1402/01/05", 5000, Deposit)
        Ledger("10000200002", "1402/01/06", 8000, Deposit)
        Ledger("10000100001", "1402/02/01", -1000, Withdrawal)
        Ledger("1", "1402/03/01", -3000, LoanPayout, moshtari:="علی رضایی")
        Ledger("4", "1402/04/01", 1000, Instalment)
        Ledger("2", "1402/03/05", -2000, LoanPayout, "تسویه شده", "مریم کریمی")
        Ledger("6", "1402/04/05", 2000, Instalment)
        Ledger("19900098000", "1402/05/01", 400, Deposit, "کارمزد وام", "علی رضایی")
        Ledger("19900098000", "1402/05/02", -150, Withdrawal)
        Ledger("19900099000", "1402/05/03", 600, Deposit)
        Ledger("10000200012", "1402/05/04", 300, Deposit)
        ' The two cheques differ only in number; 2222 is inserted last, so it is the latest.
        For Each cheque In {"1111", "2222"}
            Ui.Sql("insert into tbl_cheq (noe_cheq,sh_cheq,bank,date_daryaft,date_cheq,mablagh,tozihat,vaziyat) values ('دریافتی',?,'ملی','1402/05/01','1402/06/01','900','-','-')", cheque)
        Next
    End Sub

    Sub NewMember(name As String, family As String, pedar As String, sh_sh As String, cod_melli As String, old_hesab_no As String)
        Ui.Sql("insert into tbl_moshtari (name,family,pedar,sh_sh,cod_melli,old_hesab_no) values (?,?,?,?,?,?)", name, family, pedar, sh_sh, cod_melli, old_hesab_no)
    End Sub
End Module

Public Class LedgerReportTests
    ' The jobs the machine's printer (CUPS) has finished.
    Private Shared Function PrintedJobs() As Integer
        ' With -W completed -o, lpstat prints one line for each finished job.
        Dim lpstat = Process.Start(New ProcessStartInfo("lpstat", "-W completed -o") With {.RedirectStandardOutput = True, .UseShellExecute = False})
        Dim jobs = lpstat.StandardOutput.ReadToEnd()
        lpstat.WaitForExit()
        ' Empty output gives 0; the count only matters as a difference from an earlier call.
        Return jobs.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
    End Function

    ''' <summary>
    ''' Reads the values in the grid's display order, so reports that sort their rows are compared
    ''' in that order.
    ''' </summary>
    Private Shared Function Column(grid As DataGridView, name As String) As Object()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(name).Value).ToArray()
    End Function

    <Fact>
    Public Sub Members_list_shows_every_member_by_family()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Ui.Forms.main2.ToolStripMenuItem7.PerformClick()
                   Assert.Equal({"رضایی", "کریمی"}, Column(Ui.Report(Ui.Forms.rep_list_aza), "family"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Statements_of_the_special_and_the_cheque_accounts_open_preset()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Dim report = Ui.Forms.rep_aza_tarakonesh
                   Ui.Forms.main2.ریزحسابواریزوبرداشتخاصToolStripMenuItem.PerformClick()
                   ' Ids 9 and 8 of account 19900098000, newest first; the cheque statement below
                   ' shows only id 10.
                   Assert.Equal({-150, 400}, Column(Ui.Report(report), "mablagh").Select(Function(v) CInt(v)))
                   Ui.Forms.main2.ریزحسابچکToolStripMenuItem.PerformClick()
                   Assert.Equal({600}, Column(Ui.Report(report), "mablagh").Select(Function(v) CInt(v)))
                   Assert.False(report.Button1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Fund_statement_shows_the_latest_rows_and_a_range_of_one_type()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Ui.Forms.main2.ToolStripMenuItem9.PerformClick()
                   Dim report = Ui.Forms.rep_sandogh_tarakonesh
                   ' All eleven ids, from 11 down to 1.
                   Assert.Equal(Enumerable.Range(1, 11).Reverse().Select(Function(i) CLng(i)), Column(Ui.Report(report), "id").Select(Function(v) CLng(v)))
                   report.TextBox1.Text = "1402/02/01"
                   report.TextBox2.Text = "1402/05/31"
                   ' Between 1402/02/01 and 1402/05/31 the only withdrawals are ids 3 and 9, so
                   ' combo index 2 is the withdrawal type.
                   report.Combo_noe_tarakonesh.SelectedIndex = 2
                   report.Button5.PerformClick()
                   Assert.Equal({9L, 3L}, Column(Ui.Report(report), "id").Select(Function(v) CLng(v)))
               End Sub)
    End Sub

    <Fact>
    Public Sub Account_balances_are_listed_for_all_or_one_account_type()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Ui.Forms.main2.گزارشریزماندهحسابهاToolStripMenuItem1.PerformClick()
                   Dim report = Ui.Forms.rep_list_hesab
                   report.Button1.PerformClick()
                   ' Only the accounts in tbl_eftetah are listed. The pairs are sorted as text
                   ' because the report's own order is not checked.
                   Assert.Equal({"10000100001:4000", "10000200002:8000", "10000200012:300"}, Ui.Report(report).Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("hesab").Value & ":" & r.Cells("SumOfmablagh").Value).OrderBy(Function(s) s))
                   report.CheckBox1.Checked = True
                   ' Narrows the list to accounts opened as جاری, and 10000200012 is the only one.
                   report.Combo_noe_hesab.Text = "جاری"
                   report.Button1.PerformClick()
                   Assert.Equal({"10000200012"}, Column(Ui.Report(report), "hesab").Select(Function(v) CStr(v)))
               End Sub)
    End Sub

    <Fact>
    Public Sub Fund_balance_sheet_adds_up_the_ledger_and_counts_an_empty_sum_as_0()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Ui.Forms.main2.ToolStripMenuItem13.PerformClick()
                   Dim report = Ui.Forms.rep_taraz_standard
                   report.Button6.PerformClick()
                   ' Worked from Fund: member deposits 5000 + 8000 + 300 = 13300, instalments 1000
                   ' + 2000 = 3000 and fee income 400 give 16700 in; loans 3000 + 2000 = 5000, the
                   ' member withdrawal of 1000 and the 150 taken from 19900098000 give 6150 out;
                   ' 16700 - 6150 = 10550, and adding the 600 on 19900099000 gives the cash total
                   ' 11150.
                   Assert.Equal({"11,150", "5,000", "150", "13,300", "3,000", "1,000", "400", "16,700", "6,150", "10,550"},
                                {report.lbl_naghd.Text, report.lbl_vam.Text, report.lbl_hazine.Text, report.lbl_variz.Text, report.lbl_aghsat.Text,
                                 report.lbl_bardasht.Text, report.lbl_daramad.Text, report.lbl_sd.Text, report.lbll_sb.Text, report.lbl_mande.Text})
                   ' An end date before every seeded row leaves each sum empty; each must show 0,
                   ' and Said must stay empty.
                   report.TextBox2.Text = "1401/12/29"
                   report.Button6.PerformClick()
                   Assert.Equal({"0", "0", "0"}, {report.lbl_naghd.Text, report.lbl_vam.Text, report.lbl_mande.Text})
                   Assert.Empty(Ui.Said)
               End Sub)
    End Sub

    <Fact>
    Public Sub Member_balance_is_printed_through_the_print_dialog()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Ui.Forms.main2.ToolStripMenuItem14.PerformClick()
                   Dim report = Ui.Forms.rep_taraz_aza
                   report.Button1.PerformClick()
                   ' Picks the second member in the search grid.
                   Ui.OnCell(Ui.Forms.moshtari_search.DataGridView1, "OnCellDoubleClick", 1, 1)
                   Dim before = PrintedJobs()
                   report.Button2.PerformClick()
                   ' One more finished job within the wait shows that the report reached the
                   ' printer.
                   Assert.True(Ui.WaitFor(Function() PrintedJobs() = before + 1, 20000))
                   Assert.True(report.Button2.Visible)
                   Assert.True(report.Button2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Loans_paid_in_a_date_range_are_listed()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Ui.Forms.main2.ToolStripMenuItem11.PerformClick()
                   Dim report = Ui.Forms.rep_all_vam
                   ' The start date defaults to the first day of the year in main's date label.
                   Assert.Equal(Mid(Ui.Forms.main.lbl_date.Text, 1, 4) & "/01/01", report.TextBox1.Text)
                   report.TextBox1.Text = "1402/01/01"
                   report.TextBox2.Text = "1402/03/03"
                   report.Button5.PerformClick()
                   ' Only the 1402/03/01 payout to علی رضایی is in range; the 1402/03/05 payout
                   ' falls after the end date.
                   Assert.Equal({"رضایی"}, Column(Ui.Report(report), "family"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Fees_are_listed_with_their_customer_and_summed()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   ' A second fee row, so the fee list holds 400 and 250, which sum to 650.
                   Ledger("19900098000", "1402/06/01", 250, Deposit, "کارمزد وام 6")
                   Ui.Forms.main2.لیستکارمزدهاToolStripMenuItem1.PerformClick()
                   Dim report = Ui.Forms.rep_karmozd
                   Assert.Equal("650", report.TextBox1.Text)
                   Assert.Equal(2, report.DataGridView1.RowCount)
                   Assert.Equal({"مشتری", "True"}, {report.DataGridView1.Columns(7).HeaderText, report.DataGridView1.Columns(7).Visible.ToString()})
                   Assert.False(report.DataGridView1.Columns(6).Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Cheque_receipt_shows_the_latest_or_the_searched_cheque()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Ui.Forms.main2.ToolStripMenuItem15.PerformClick()
                   Dim report = Ui.Forms.rep_cheq
                   ' With no search, the latest cheque is shown.
                   Assert.Equal({"2222"}, Column(Ui.Report(report), "sh_cheq"))
                   report.TextBox1.Text = "1111"
                   report.Button1.PerformClick()
                   Assert.Equal({"1111"}, Column(Ui.Report(report), "sh_cheq"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Fund_cheques_are_listed_newest_first()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Ui.Forms.main2.ToolStripMenuItem16.PerformClick()
                   Assert.Equal({"2222", "1111"}, Column(Ui.Report(Ui.Forms.rep_list_cheq), "sh_cheq"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Resources_chart_gets_the_rows_of_the_four_types()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   ' A row of a fifth type, which the chart leaves out: the count stays at Fund's
                   ' 11 rows, all of which belong to the four types.
                   Ledger("1", "1402/06/01", 5, "نوع دیگر")
                   Ui.Forms.main2.ToolStripButton26.PerformClick()
                   Assert.Equal(11, Ui.Report(Ui.Forms.rep_chart).RowCount)
               End Sub)
    End Sub
End Class
