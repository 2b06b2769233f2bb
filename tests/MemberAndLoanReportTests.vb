' Reports, each opened from main2's own menu item over a few members, accounts, loans
' and instalments put into the fresh database.
Public Class MemberAndLoanReportTests
    ''' <summary>
    ''' Logs in and then seeds the fresh database. Later rows refer to members by 1 to 3 and to
    ''' ledger rows by 6 and 7, so they rely on the ids counting up from 1 in insertion order.
    ''' </summary>
    Private Shared Sub LogInWithData()
        Ui.LogIn()
        ' Each string is the values list of one member, spliced into the insert as it stands.
        For Each member In {"'علی','رضایی','حسین','11','001'", "'مریم','احمدی','محمد','22','002'", "'حسن','کریمی','رضا','33','003'"}
            Ui.Sql("insert into tbl_moshtari (name, family, pedar, sh_sh, cod_melli) values (" & member & ")")
        Next
        ' Member 2 gets both a savings and a جاری account, while members 1 and 3 get one savings
        ' account each, so per-member reports have to group several accounts.
        For Each account In {"1, 10000100001, 'پس انداز'", "2, 10000200001, 'پس انداز'", "2, 40000200001, 'جاری'", "3, 10000300001, 'پس انداز'"}
            Ui.Sql("insert into tbl_eftetah (moshtari_id, sh_hesab, noe_hesab, date_eftetah, tozihat, vaziyat) values (" & account & ", '1402/01/01', '-', '-')")
        Next
        ' Rows 6 and 7 are loans to members 1 and 2 (7 settled); 8 and 9 their instalments.
        For Each row In {"10000100001, '1403/02/01', 1000, 'واریز به حساب', '-'", "10000100001, '1403/03/01', -200, 'برداشت از حساب', '-'",
                         "10000200001, '1402/05/01', 700, 'واریز به حساب', '-'", "40000200001, '1403/04/01', 300, 'واریز به حساب', '-'",
                         "19900098000, '1403/01/05', 5000, 'واریز به حساب', '-'", "1, '1403/01/10', -5000, 'پرداخت وام', 'وام ضروری'",
                         "2, '1402/01/10', -3000, 'پرداخت وام', 'وام - تسویه شده'", "6, '1403/02/10', 1000, 'بازپرداخت قسط', '-'",
                         "7, '1402/02/10', 3000, 'بازپرداخت قسط', '-'"}
            ' Every ledger row gets bank id 1 and the type 'عضو'. The fifth row deposits to an
            ' account number that has no tbl_eftetah row. For the loan rows sh_hesab holds the
            ' member id, and for the instalment rows it holds the loan's row id.
            Ui.Sql("insert into tbl_variz_bardasht (sh_hesab, date_tarakonesh, mablagh, noe_variz, tozihat, tbl_bank_name_id, moshtari) values (" & row & ", '1', 'عضو')")
        Next
        ' The Replace puts the amount, payment date and note between due date and status. For
        ' example, "'1403/03/10', 'پرداخت نشده'" becomes "'1403/03/10', 1000, '-', '-', 'پرداخت
        ' نشده'". All three instalments belong to loan 6: one paid, one unpaid and already past,
        ' one unpaid and far in the future.
        For Each ghest In {"'1403/02/10', 'پرداخت شده'", "'1403/03/10', 'پرداخت نشده'", "'1499/01/10', 'پرداخت نشده'"}
            Ui.Sql("insert into tbl_daftar_aghsat (tbl_variz_bardasht_id, date_sarresid, ghest_mablagh, date_pardakht, tozihat, vaziyat_pardakht) values (6, " & ghest.Replace(", ", ", 1000, '-', '-', ") & ")")
        Next
        ' Member 3 stands as guarantor for loan 6 only, so loan 7 has no guarantor.
        Ui.Sql("insert into tbl_zamen (tbl_variz_bardasht_id, zamen_name, sh_hesab_zamen, tozihat) values (6, 'حسن کریمی', 10000300001, 'ضامن')")
        ' One row falls inside the 1403 period used below and one falls outside it.
        Ui.Sql("insert into tbl_sandoogh_motofareghe (date_variz, mablagh, noe_tarakonesh, tozihat) values ('1403/05/01', '2500', 'واریز', 'هدیه'), ('1402/05/01', '900', 'برداشت', 'خرید')")
    End Sub

    ' The rows the report shows in its DataSet1 grid, each as "column=value" joined by "|".
    Private Shared Function Shown(report As Form, ParamArray columns() As String) As String()
        ' Rows come back in grid order, so the assertions also fix the order. Convert.ToString
        ' turns a DBNull cell into "", which is why an account with no deposits in the period
        ' shows as "10000200001|".
        Return Ui.Report(report).Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", columns.Select(Function(c) Convert.ToString(r.Cells(c).Value)))).ToArray()
    End Function

    <Fact>
    Public Sub Guarantors_are_listed_with_their_loans()
        Ui.Run(Sub()
                   LogInWithData()
                   Ui.Forms.main2.لیستضامنینوامهاToolStripMenuItem1.PerformClick()
                   ' Loan 6 is the only loan with a guarantor, so exactly one row appears,
                   ' carrying that loan's -5000.
                   Assert.Equal({"حسن کریمی|پس انداز|عضو|-5000"}, Shown(Ui.Forms.rep_zamen, "zamen_name", "noe_hesab", "moshtari", "mablagh"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Settled_loans_only_are_listed()
        Ui.Run(Sub()
                   LogInWithData()
                   Ui.Forms.main2.لیستوامهایتسویهشدهToolStripMenuItem1.PerformClick()
                   ' Only ledger row 7 carries the settled note, and it belongs to member 2, so
                   ' the row shows that member's family name.
                   Assert.Equal({"7|احمدی"}, Shown(Ui.Forms.rep_vam_tasvie, "id", "family"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Current_loans_show_paid_and_remaining()
        Ui.Run(Sub()
                   LogInWithData()
                   Ui.Forms.main2.لیستوامهایجاریپToolStripMenuItem.PerformClick()
                   ' Loan 6 is 5000, and instalment row 8 repaid 1000, leaving 5000 - 1000 = 4000.
                   ' Loan 7 is settled and absent.
                   Assert.Equal({"1|علی رضایی|1403/01/10|5000|1000|4000"}, Shown(Ui.Forms.rep_vam_jari, "radif", "moshtari", "tarikh", "mablagh", "baz", "mande"))
                   ' Opening the report also writes its rows into tbl_rep_vam_jari, one per
                   ' current loan.
                   Assert.Single(Ui.Sql("select * from tbl_rep_vam_jari").Rows)
               End Sub)
    End Sub

    <Fact>
    Public Sub Members_without_a_loan_are_listed()
        Ui.Run(Sub()
                   LogInWithData()
                   Ui.Forms.main2.لیستافرادوامنگرفتهToolStripMenuItem.PerformClick()
                   ' Members 1 and 2 each have a loan row, which leaves only member 3.
                   Assert.Equal({"کریمی"}, Shown(Ui.Forms.rep_null_vam, "family"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Deposit_status_sums_each_accounts_deposits_in_the_period()
        Ui.Run(Sub()
                   LogInWithData()
                   Ui.Forms.main2.وضعیتواریزیاعضاToolStripMenuItem.PerformClick()
                   Dim report = Ui.Forms.rep_variz_vaziyat
                   report.TextBox1.Text = "1403/01/01"
                   report.TextBox2.Text = "1403/12/29"
                   report.Button5.PerformClick()
                   ' The 700 deposit to 10000200001 is dated 1402, so that account's sum is empty.
                   ' The -200 on 10000100001 is a withdrawal, leaving 1000. The account without a
                   ' tbl_eftetah row is not listed.
                   Assert.Equal({"10000200001|", "40000200001|300", "10000100001|1000", "10000300001|"}, Shown(report, "sh_hesab", "mablagh"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Miscellaneous_money_statement_keeps_to_the_period()
        Ui.Run(Sub()
                   LogInWithData()
                   Ui.Forms.main2.ریزخسلبپئلعلینافرقعToolStripMenuItem.PerformClick()
                   Dim report = Ui.Forms.rep_pool_motofareghe
                   report.TextBox1.Text = "1403/01/01"
                   report.TextBox2.Text = "1403/12/29"
                   report.Button5.PerformClick()
                   ' The 1402 row lies before the period and is dropped.
                   Assert.Equal({"1403/05/01|2500|هدیه"}, Shown(report, "date_variz", "mablagh", "tozihat"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Overdue_instalments_are_the_unpaid_ones_due_by_today()
        Ui.Run(Sub()
                   LogInWithData()
                   Ui.Forms.main2.لیستاقساطمعوقToolStripMenuItem1.PerformClick()
                   ' Of loan 6's instalments, the first is paid and the third is not yet due, so
                   ' only the second remains.
                   Assert.Equal({"1403/03/10|1000|6"}, Shown(Ui.Forms.rep_aghsat_moavagh, "date_sarresid", "ghest_mablagh", "id"))
               End Sub)
    End Sub

    <Fact>
    Public Sub All_members_balance_sums_accounts_loans_and_instalments()
        Ui.Run(Sub()
                   LogInWithData()
                   Ui.Forms.main2.ترازمالیهمهاعضاToolStripMenuItem1.PerformClick()
                   ' Member 2 has 700 + 300 = 1000 and owes nothing, because loan 7 was repaid in
                   ' full. Member 1 has 1000 - 200 = 800 and owes -5000 + 1000 = -4000.
                   Assert.Equal({"مریم احمدی|1000|0", "علی رضایی|800|-4000", "حسن کریمی|0|0"}, Shown(Ui.Forms.rep_taraz_all, "moshtari", "daraey", "bedehi"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Passbook_summary_shows_the_chosen_members_accounts()
        Ui.Run(Sub()
                   LogInWithData()
                   Ui.Forms.main2.خلاصهدفترچهحسابToolStripMenuItem1.PerformClick()
                   Dim report = Ui.Forms.rep_kholase_daftarche
                   report.txt_moshtari_id.Text = "2"
                   report.Button1.PerformClick()
                   ' The sums group member 2's ledger rows by account, one row per account.
                   Assert.Equal({"10000200001|پس انداز|700", "40000200001|جاری|300"}, Shown(report, "sh_hesab", "noe_hesab", "SumOfmablagh"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Membership_card_shows_the_chosen_member()
        Ui.Run(Sub()
                   LogInWithData()
                   Ui.Forms.main2.ToolStripMenuItem8.PerformClick()
                   Dim report = Ui.Forms.rep_kart_ozviyat
                   report.txt_moshtari_id.Text = "2"
                   report.Button1.PerformClick()
                   Assert.Equal({"مریم|احمدی|002"}, Shown(report, "name", "family", "cod_melli"))
                   ' Beside the card, the settings value for the fund's name is checked.
                   Assert.Equal("صندوق قرض الحسنه", Ui.Settings.name_gharzolhasane)
               End Sub)
    End Sub
End Class
