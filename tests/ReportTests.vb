Imports System.Reflection

Friend Module Steps
    Public Const Deposit = "واریز به حساب", Withdrawal = "برداشت از حساب", Instalment = "بازپرداخت قسط", Loan = "پرداخت وام"

    ' Raises a grid's cell event as the user's click on a row does: the row becomes the current one first.
    Sub OnCell(grid As DataGridView, handler As String, row As Integer, Optional column As Integer = 1)
        grid.CurrentCell = grid(column, row)
        GetType(DataGridView).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    ' The grid in which the ReportViewer stand-in shows a report's rows (its data source DataSet1).
    Function Shown(report As Form) As DataGridView
        Return CType(report.Controls.Find("ReportViewer1", True)(0).Controls("DataSet1"), DataGridView)
    End Function

    Sub Ledger(sh_hesab As String, day As String, mablagh As Integer, noe_variz As String, Optional tozihat As String = "-", Optional moshtari As String = "-")
        Ui.Sql("insert into tbl_variz_bardasht (sh_hesab,date_tarakonesh,mablagh,noe_variz,tozihat,tbl_bank_name_id,moshtari) values (?,?,?,?,?,'1',?)", sh_hesab, day, mablagh, noe_variz, tozihat, moshtari)
    End Sub

    ' Two members with their accounts, loans, instalments, the fund's own accounts and two cheques.
    Sub Fund()
        Member("علی", "رضایی", "حسن", "111111", "0011111111", "11111")
        Member("مریم", "کریمی", "احمد", "222222", "0022222222", "22222")
        For Each account In {(1, "10000100001", "پس انداز"), (2, "10000200002", "پس انداز"), (2, "20000200002", "جاری")}
            Ui.Sql("insert into tbl_eftetah (moshtari_id,sh_hesab,noe_hesab,date_eftetah,tozihat,vaziyat) values (?,?,?,'1402/01/01','-','-')", account.Item1, account.Item2, account.Item3)
        Next
        Ledger("10000100001", "1402/01/05", 5000, Deposit)
        Ledger("10000200002", "1402/01/06", 8000, Deposit)
        Ledger("10000100001", "1402/02/01", -1000, Withdrawal)
        Ledger("1", "1402/03/01", -3000, Loan, moshtari:="علی رضایی")
        Ledger("4", "1402/04/01", 1000, Instalment)
        Ledger("2", "1402/03/05", -2000, Loan, "تسویه شده", "مریم کریمی")
        Ledger("6", "1402/04/05", 2000, Instalment)
        Ledger("19900098000", "1402/05/01", 400, Deposit, "کارمزد وام", "علی رضایی")
        Ledger("19900098000", "1402/05/02", -150, Withdrawal)
        Ledger("19900099000", "1402/05/03", 600, Deposit)
        Ledger("20000200002", "1402/05/04", 300, Deposit)
        For Each cheque In {"1111", "2222"}
            Ui.Sql("insert into tbl_cheq (noe_cheq,sh_cheq,bank,date_daryaft,date_cheq,mablagh,tozihat,vaziyat) values ('دریافتی',?,'ملی','1402/05/01','1402/06/01','900','-','-')", cheque)
        Next
    End Sub

    Sub Member(name As String, family As String, pedar As String, sh_sh As String, cod_melli As String, old_hesab_no As String)
        Ui.Sql("insert into tbl_moshtari (name,family,pedar,sh_sh,cod_melli,old_hesab_no) values (?,?,?,?,?,?)", name, family, pedar, sh_sh, cod_melli, old_hesab_no)
    End Sub
End Module
