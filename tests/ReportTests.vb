Imports System.Reflection

Friend Module Steps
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

    Sub Member(name As String, family As String, pedar As String, sh_sh As String, cod_melli As String, old_hesab_no As String)
        Ui.Sql("insert into tbl_moshtari (name,family,pedar,sh_sh,cod_melli,old_hesab_no) values (?,?,?,?,?,?)", name, family, pedar, sh_sh, cod_melli, old_hesab_no)
    End Sub
End Module
