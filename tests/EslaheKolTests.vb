''' <summary>
''' Drives the eslahe_kol editing form over four seeded ledger rows: search boxes and the type combo
''' narrow the grid, a double-clicked row is loaded into the edit fields and saved back to
''' tbl_variz_bardasht, and rows are deleted singly from the current cell or together from ticked
''' check boxes. All steps share one grid and one table, so each assertion depends on the rows the
''' earlier steps left.
''' </summary>
Public Class EslaheKolTests
    ''' <summary>
    ''' Appended to tozihat when a row is saved from this form, so the edited row's '-' becomes '-'
    ''' followed by this text.
    ''' </summary>
    Const Marker = "*سند اصلاح شده*"

    <Fact>
    Public Sub Ledger_rows_are_found_edited_and_deleted()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ledger("10000100001", "1402/01/05", 1000, Deposit, moshtari:="رضا احمدی")
                   Ledger("20000200002", "1402/02/07", -500, Withdrawal, "کارمزد وام")
                   Ledger("10000100001", "1402/03/09", 3000, Deposit)
                   Ledger("30000300003", "1402/04/11", 700, Instalment)
                   Ui.Forms.main2.ToolStripButton14.PerformClick()
                   Dim form = Ui.Forms.eslahe_kol, grid = form.DataGridView1
                   Assert.Equal(4, grid.RowCount)
                   ' Each value matches exactly one seeded row: id 3, the account ending 200002 of
                   ' row 2, the date 1402/04 of row 4, the 3000 of row 3, the fee note of row 2
                   ' and the customer of row 1.
                   For Each box In {(CType(form.txt_s_id, Control), "3"), (form.txt_s_sh_hesab, "200002"), (form.txt_s_date, "1402/04"),
                                       (form.txt_s_mablagh, "3000"), (form.txt_s_tozih, "کارمزد"), (form.txt_s_moshtari, "احمدی")}
                       box.Item1.Text = box.Item2
                       Assert.Equal(1, grid.RowCount)
                       box.Item1.Text = ""
                   Next
                   form.combo_s_noe_tarakonesh.SelectedIndex = 0
                   ' Only the two deposits share a type, so the index-0 filter that leaves 2 rows
                   ' is the deposit type.
                   Assert.Equal(2, grid.RowCount)
                   form.combo_s_noe_tarakonesh.SelectedIndex = -1
                   Assert.Equal(4, grid.RowCount)

                   ' The grid lists the newest first, so row 3 holds id 1.
                   Ui.OnCell(grid, "OnCellDoubleClick", 3, 1)
                   Assert.Equal({"1", "10000100001", "1402/01/05", "1,000", Deposit, "-"}, {form.lbl_id.Text, form.txt_sh_hesab.Text, form.lbl_date.Text, form.txt_mablagh.Text, form.Combo_noe_tarakonesh.Text, form.txt_tozihat.Text})
                   form.Combo_noe_tarakonesh.SelectedIndex = 1
                   form.txt_mablagh.Text = "2500"
                   form.btn_save.PerformClick()
                   Dim edited = Ui.Sql("select mablagh, noe_variz, tozihat from tbl_variz_bardasht where id=1").Rows(0)
                   Assert.Equal({"-2500", Withdrawal, "-" & Marker}, edited.ItemArray.Select(Function(v) CStr(v)))
                   grid.Sort(grid.Columns(5), ComponentModel.ListSortDirection.Ascending)
                   Assert.Equal({Color.DarkGreen, Color.Red, Color.Red, Color.DarkGreen}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.DefaultCellStyle.ForeColor))
                   grid.Sort(grid.Columns(1), ComponentModel.ListSortDirection.Descending)

                   ' The row deleted is the one selected, not the one double-clicked before.
                   Ui.OnCell(grid, "OnCellDoubleClick", 0, 1)
                   ' After the descending id sort the rows are 4, 3, 2, 1, and the current cell is
                   ' on id 3, which is the row removed.
                   grid.CurrentCell = grid(1, 1)
                   form.Button1.PerformClick()
                   Assert.Equal({4L, 2L, 1L}, Ui.Sql("select id from tbl_variz_bardasht order by id desc").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))

                   grid(0, 0).Value = True
                   grid(0, 2).Value = True
                   Ui.OnCell(grid, "OnCellValidated", 2, 0)
                   Assert.True(form.Button2.Visible)
                   form.Button2.PerformClick()
                   Assert.Equal(2L, CLng(Ui.Sql("select id from tbl_variz_bardasht").Rows.Cast(Of DataRow).Single()(0)))
                   Assert.Equal(1, grid.RowCount)
               End Sub)
    End Sub
End Class
