''' <summary>
''' Exercises the lottery window opened from main2's ToolStripButton11, treating rows of
''' tbl_ghore_keshi whose vaziat is '-' as members still waiting to be drawn. Button2 fills that
''' list for a new round, Button3 draws one waiting member and shows the name in LBL_NAME, Button1
''' opens the rep_ghore report, and Button4 leads to an edit form where members are added through
''' moshtari_search or removed. Each test signs in and adds its members before opening the window,
''' so every count below depends on that order.
''' </summary>
Public Class LotteryTests
    Private Shared Function Waiting() As Integer
        ' Counts waiting rows in the table itself, so each draw is checked in the database rather
        ' than on screen.
        Return Ui.Sql("select id from tbl_ghore_keshi where vaziat='-'").Rows.Count
    End Function

    <Fact>
    Public Sub A_round_draws_each_member_once_and_lists_the_winners()
        Ui.Run(Sub()
                   Ui.LogIn()
                   NewMember("علی", "رضایی", "حسن", "11", "0011111111", "1")
                   NewMember("مریم", "کریمی", "احمد", "22", "0022222222", "2")
                   Ui.Forms.main2.ToolStripButton11.PerformClick()
                   Dim form = Ui.Forms.ghore_keshi
                   form.Button2.PerformClick()
                   Assert.Equal(2, Waiting())
                   Dim winners As New List(Of String)
                   ' With two members, after draw n the waiting count is 2 - n: 1 after the first
                   ' draw and 0 after the second.
                   For draw = 1 To 2
                       form.Button3.PerformClick()
                       winners.Add(form.LBL_NAME.Text)
                       Assert.Equal(2 - draw, Waiting())
                   Next
                   ' Sorting the collected names makes the check hold whatever order the draws
                   ' came in.
                   Assert.Equal({"علی رضایی", "مریم کریمی"}, winners.OrderBy(Function(w) w))
                   ' A third draw with nobody waiting must add a message rather than a name.
                   form.Button3.PerformClick()
                   Assert.StartsWith("این مرحله قرعه کشی پایان یافته است", Ui.Said.Last())
                   form.Button1.PerformClick()
                   Assert.Equal(2, Ui.Report(Ui.Forms.rep_ghore).RowCount)
                   ' A new round after the report refills the list with both members.
                   form.Button2.PerformClick()
                   Assert.Equal(2, Waiting())
               End Sub)
    End Sub

    <Fact>
    Public Sub Cancelling_or_a_refused_new_round_keeps_the_current_one_and_a_refused_winner_says_so()
        Ui.Run(Sub()
                   Ui.LogIn()
                   NewMember("علی", "رضایی", "حسن", "11", "0011111111", "1")
                   Ui.Forms.main2.ToolStripButton11.PerformClick()
                   Dim form = Ui.Forms.ghore_keshi
                   form.Button2.PerformClick()
                   form.Button3.PerformClick()
                   ' With Cancel queued, the second Button2 must leave the single drawn row in
                   ' place, so nothing waits and the new-round message still appears only once.
                   Ui.Pressed.Enqueue("Cancel")
                   form.Button2.PerformClick()
                   Assert.Equal(0, Waiting())
                   Assert.Equal(1, Ui.Sql("select id from tbl_ghore_keshi").Rows.Count)
                   Assert.Equal(1, Ui.Said.Where(Function(m) m = "قرعه کشی جدید ایجاد شد").Count)

                   ' The row is set back to waiting, then SQLite triggers that raise an abort on
                   ' every update and delete make the next draw and the next new round fail inside
                   ' the database.
                   Ui.Sql("update tbl_ghore_keshi set vaziat = '-'")
                   For Each change In {"update", "delete"}
                       Ui.Sql("create trigger refuse_" & change & " before " & change & " on tbl_ghore_keshi begin select raise(abort, 'locked'); end")
                   Next
                   form.Button3.PerformClick()
                   form.Button2.PerformClick()
                   Assert.Equal(1, Waiting())
                   Assert.Equal(1, Ui.Sql("select id from tbl_ghore_keshi").Rows.Count)
                   ' Those two failures add two error messages, while the winner and new-round
                   ' messages keep their earlier count of one each.
                   Assert.Equal(2, Ui.Said.Where(Function(m) m.StartsWith("متاسفانه در انجام عملیات مورد نظر خطایی رخ داده است")).Count)
                   Assert.Equal(1, Ui.Said.Where(Function(m) m = "اطلاعات فرد برنده ثبت شد").Count)
                   Assert.Equal(1, Ui.Said.Where(Function(m) m = "قرعه کشی جدید ایجاد شد").Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_list_gains_a_member_through_moshtari_search_and_loses_one()
        Ui.Run(Sub()
                   Ui.LogIn()
                   NewMember("علی", "رضایی", "حسن", "11", "0011111111", "1")
                   NewMember("مریم", "کریمی", "احمد", "22", "0022222222", "2")
                   Ui.Forms.main2.ToolStripButton11.PerformClick()
                   Ui.Forms.ghore_keshi.Button4.PerformClick()
                   Dim edit = Ui.Forms.ghore_keshi_edit
                   edit.Button1.PerformClick()
                   ' Double-clicking row 1, column 1 of the search grid picks the second member,
                   ' so the only list row holds that member's details with vaziat '-'.
                   Ui.OnCell(Ui.Forms.moshtari_search.DataGridView1, "OnCellDoubleClick", 1, 1)
                   Assert.False(Ui.Forms.moshtari_search.Visible)
                   Assert.Equal({"مریم", "کریمی", "احمد", "0022222222", "-"}, Ui.Sql("select name, family, pedar, cod_melli, vaziat from tbl_ghore_keshi").Rows(0).ItemArray)
                   Assert.Equal("کریمی", edit.DataGridView1(3, 0).Value)
                   ' A content click in Column1 of the first row removes that member, emptying
                   ' both the waiting count and the grid.
                   Ui.OnCell(edit.DataGridView1, "OnCellContentClick", 0, edit.Column1.Index)
                   Assert.Equal(0, Waiting())
                   Assert.Equal(0, edit.DataGridView1.RowCount)
               End Sub)
    End Sub
End Class
