''' <summary>
''' Two reminders are saved through the reminder form. The grid lists the later-ending one first,
''' coloured GreenYellow, and the other LightSalmon. Clicking the second row and deleting it removes
''' only that reminder, both from tbl_reminder and from the grid.
''' </summary>
Public Class ReminderTests
    <Fact>
    Public Sub Reminders_are_added_coloured_by_whether_still_due_and_deleted()
        Ui.Run(Sub()
                   Ui.LogIn()
                   Ui.Forms.main2.ToolStripButton9.PerformClick()
                   Dim form = Ui.Forms.reminder, grid = form.DataGridView1
                   For Each item In {("تمدید بیمه", "1400/01/01", "1400/02/01"), ("جلسه مجمع", "1400/01/01", "1499/12/29")}
                       form.txt_mozoo.Text = item.Item1
                       form.txt_date_start.Text = item.Item2
                       form.txt_date_end.Text = item.Item3
                       form.btn_save.PerformClick()
                   Next
                   Assert.Equal({"جلسه مجمع", "تمدید بیمه"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value))
                   Assert.Equal({Color.GreenYellow, Color.LightSalmon}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.DefaultCellStyle.BackColor))
                   Ui.OnCell(grid, "OnCellClick", 1, 1)
                   form.btn_del.PerformClick()
                   Assert.Equal("جلسه مجمع", Ui.Sql("select mozoo from tbl_reminder").Rows.Cast(Of DataRow).Single()(0))
                   Assert.Equal(1, grid.RowCount)
               End Sub)
    End Sub
End Class
