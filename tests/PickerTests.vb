''' <summary>
''' Each test opens a report from main2 over the data Fund() writes after login, and the report's
''' Button1 opens a search window. Typing into each filter box, then clearing it, must narrow the
''' search grid to the expected row. Double-clicking a grid row hides the search and fills the
''' report's labels and text boxes, the shared Ui.Settings values and the grid read through
''' Ui.Report. The loan search widens from one loan to two once CheckBox1 is ticked. The statement
''' filters by a date range through Button6, and the passbook first shows one row, then both after
''' Button2.
''' </summary>
Public Class PickerTests
    <Fact>
    Public Sub Member_search_filters_by_each_box_and_fills_the_member_balance()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Ui.Forms.main2.ToolStripMenuItem14.PerformClick()
                   Dim report = Ui.Forms.rep_taraz_aza
                   report.Button1.PerformClick()
                   Dim search = Ui.Forms.moshtari_search, grid = search.DataGridView1
                   Assert.Equal(2, grid.RowCount)
                   For Each box In {(search.txt_sh_moshtari, "1"), (search.txt_name, "علی"), (search.txt_family, "رضایی"), (search.txt_father, "حسن"),
                                    (search.txt_shsh, "1111"), (search.txt_cod_melli, "00111"), (search.txt_old_hesab_no, "11111")}
                       box.Item1.Text = box.Item2
                       Assert.Equal("رضایی", grid(2, 0).Value)
                       Assert.Equal(1, grid.RowCount)
                       box.Item1.Text = ""
                   Next
                   Ui.OnCell(grid, "OnCellDoubleClick", 0, 1)
                   Assert.False(search.Visible)
                   Assert.Equal({"1", "4000", "-3000", "1000", "2,000", "-2000"}, {report.lbl_moshtari_id.Text, report.TextBox1.Text, report.TextBox2.Text, report.TextBox4.Text, report.txt_taraz.Text, report.txt_mande_vam.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub Loan_search_filters_by_each_box_and_fills_the_loan_report()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Ui.Forms.main2.ToolStripMenuItem12.PerformClick()
                   Dim report = Ui.Forms.rep_vam
                   report.Button1.PerformClick()
                   Dim search = Ui.Forms.vam_search, grid = search.DataGridView1
                   Assert.Equal(4, CInt(grid(0, 0).Value))
                   Assert.Equal(1, grid.RowCount)
                   search.CheckBox1.Checked = True
                   Assert.Equal(2, grid.RowCount)
                   For Each box In {(search.txt_id, "6"), (search.txt_sh_hesab, "2"), (search.txt_name, "مریم"), (search.txt_family, "کریمی")}
                       box.Item1.Text = box.Item2
                       Assert.Equal(6, CInt(grid(0, 0).Value))
                       Assert.Equal(1, grid.RowCount)
                       box.Item1.Text = ""
                   Next
                   Ui.OnCell(grid, "OnCellDoubleClick", 1, 1)
                   Assert.False(search.Visible)
                   Assert.Equal("6", report.LBL_HESAB_NO.Text)
                   Assert.Equal("-2000", Ui.Settings.mande_hesab)
                   Assert.Equal(2000, CInt(Ui.Report(report)("mablagh", 0).Value))
                   Assert.Equal(1, Ui.Report(report).RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub Account_search_fills_the_member_statement()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Ui.Forms.main2.ToolStripMenuItem10.PerformClick()
                   Dim report = Ui.Forms.rep_aza_tarakonesh
                   report.Button1.PerformClick()
                   Dim search = Ui.Forms.hesab_search, grid = search.DataGridView1
                   Assert.True(search.TopMost)
                   Assert.Equal(3, grid.RowCount)
                   For Each box In {(search.txt_sh_hesab, "000200", 2), (search.txt_name, "علی", 1), (search.txt_family, "کریمی", 2)}
                       box.Item1.Text = box.Item2
                       Assert.Equal(box.Item3, grid.RowCount)
                       box.Item1.Text = ""
                   Next
                   Ui.OnCell(grid, "OnCellDoubleClick", 0, 1)
                   Assert.False(search.Visible)
                   Assert.Equal("10000100001", report.LBL_HESAB_NO.Text)
                   Assert.Equal("علی رضایی فرزند حسن - پس انداز", report.lbl_moshtari.Text)
                   Assert.Equal("10000100001-علی رضایی فرزند حسن - پس انداز", Ui.Settings.name_header)
                   report.Button5.PerformClick()
                   Assert.Equal({-1000, 5000}, Ui.Report(report).Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells("mablagh").Value)))
                   report.TextBox1.Text = "1402/01/01"
                   report.TextBox2.Text = "1402/01/31"
                   report.Button6.PerformClick()
                   Assert.Equal(5000, CInt(Ui.Report(report)("mablagh", 0).Value))
                   Assert.Equal(1, Ui.Report(report).RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub Account_search_fills_the_passbook()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Fund()
                   Ui.Forms.main2.چاپدفترچهحسابToolStripMenuItem.PerformClick()
                   Dim report = Ui.Forms.rep_daftarche_hesab
                   report.Button1.PerformClick()
                   Ui.OnCell(Ui.Forms.hesab_search.DataGridView1, "OnCellDoubleClick", 0, 1)
                   Assert.Equal("10000100001", report.LBL_HESAB_NO.Text)
                   Assert.Equal("4000", Ui.Settings.mande_hesab)
                   Assert.Equal(-1000, CInt(Ui.Report(report)("mablagh", 0).Value))
                   Assert.Equal(1, Ui.Report(report).RowCount)
                   report.Button2.PerformClick()
                   Assert.Equal({5000, -1000}, Ui.Report(report).Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells("mablagh").Value)))
               End Sub)
    End Sub
End Class
