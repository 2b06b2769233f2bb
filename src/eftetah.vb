''' <summary>
''' Opens, lists, closes, reopens and deletes the accounts of one member in tbl_eftetah.
''' moshtari_search puts the member id in lbl_moshtari_id, and load_data lists that member's
''' accounts. Saving allocates the next free account number for the member and the chosen type, then
''' inserts the account with status "-". Clicking a row stores its id, number and status in lbl_id,
''' lbl_hesab_no and vaziyat, and enables the delete and status buttons. Those buttons go through
''' run_sql, which binds lbl_id and reloads the list. Every query shares the one connection con, and
''' connect resets its connection string while it is closed before each use.
''' </summary>
Public Class eftetah
    Dim con As New OleDbConnection
    Dim vaziyat As String = "-"
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    ' Lists the accounts of the member moshtari_search put in lbl_moshtari_id.
    Public Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ds.Clear()
            ' Ordering by sh_hesab groups the accounts by type, because the type digit leads the
            ' number.
            cmd.CommandText = "SELECT id,sh_hesab,noe_hesab,date_eftetah,tozihat,vaziyat From tbl_eftetah where moshtari_id=@moshtari_id order by sh_hesab"
            cmd.Parameters.Add("@moshtari_id", OleDbType.WChar).Value = lbl_moshtari_id.Text
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "tbl_eftetah")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_eftetah"
            With DataGridView1
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "شماره حساب"
                .Columns(2).HeaderText = "نوع حساب"
                .Columns(3).HeaderText = "تاریخ افتتاح"
                .Columns(4).HeaderText = "توضیحات"
                .Columns(5).HeaderText = "وضعیت"
            End With
            ' After each reload no row counts as chosen. lbl_id is reset and the delete and status
            ' buttons stay disabled until a row is clicked again.
            lbl_id.Text = "-"
            btn_del.Enabled = False
            btn_vaziyat.Enabled = False
        Catch ex As Exception
            ' Errors are swallowed. Closing here lets the next Open on the shared connection
            ' succeed.
            con.Close()
        End Try
    End Sub

    Private Sub eftetah_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub

    Private Sub btn_search_Click(sender As Object, e As EventArgs) Handles btn_search.Click
        moshtari_search.Show()
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        ' The CLng on the member id below relies on this numeric check, and the type base relies
        ' on a type being chosen.
        If Combo_noe_hesab.SelectedIndex < 0 Or Not IsNumeric(lbl_moshtari_id.Text) Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Return
        End If
        Try
            ' An account number is the type's base (1 to 9, in the list's order) times 100000 plus
            ' the member id, followed by four digits counting that member's accounts of that type:
            ' member 42's first savings account is 1000420001. So rep_taraz_aza finds it by its
            ' prefix, and it stays below 19900000000, where the fund's own accounts begin. Numbers
            ' still in the ledger are not given again after their account is deleted.
            Dim pishvand As Long = ((Combo_noe_hesab.SelectedIndex + 1) * 100000 + CLng(lbl_moshtari_id.Text)) * 10000
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ' Takes the highest number within this member and type range from two places: the
            ' accounts table and the ledger. A deleted account's number can still be in the
            ' ledger. The range is compared as text, which orders like numbers here because every
            ' number in one range has the same digit count.
            cmd.CommandText = "SELECT max(sh_hesab) FROM tbl_eftetah where sh_hesab between @az1 and @ta1 union all SELECT max(sh_hesab) FROM tbl_variz_bardasht where sh_hesab between @az2 and @ta2"
            For Each marz In {"@az1", "@ta1", "@az2", "@ta2"}
                ' Lower bounds get the prefix plus 1 and upper bounds the prefix plus 9999. For
                ' member 42's savings accounts the range is "1000420001" to "1000429999".
                cmd.Parameters.Add(marz, OleDbType.WChar).Value = (pishvand + If(marz.StartsWith("@az"), 1, 9999)).ToString
            Next
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "hesab")
            con.Close()
            ' Starts at the first number in the range. Each non-null maximum from the two UNION
            ' ALL rows raises the result to one past it. For example, an accounts maximum of
            ' 1000420002 and a ledger maximum of 1000420003 give 1000420004.
            Dim sh_hesab As Long = pishvand + 1
            For Each row As DataRow In ds.Tables(0).Rows
                If Not IsDBNull(row(0)) Then sh_hesab = Math.Max(sh_hesab, CLng(row(0)) + 1)
            Next
            cmd = New OleDbCommand
            cmd.CommandText = "INSERT into tbl_eftetah (moshtari_id,sh_hesab,noe_hesab,date_eftetah,tozihat,vaziyat) values (@moshtari_id,@sh_hesab,@noe_hesab,@date_eftetah,@tozihat,@vaziyat)"
            cmd.Parameters.Add("@moshtari_id", OleDbType.WChar).Value = lbl_moshtari_id.Text
            cmd.Parameters.Add("@sh_hesab", OleDbType.WChar).Value = sh_hesab.ToString
            cmd.Parameters.Add("@noe_hesab", OleDbType.WChar).Value = Combo_noe_hesab.Text
            cmd.Parameters.Add("@date_eftetah", OleDbType.WChar).Value = main.lbl_date.Text
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = If(txt_tozihat.Text = "", "-", txt_tozihat.Text)
            ' A new account starts with status "-", which btn_vaziyat_Click treats as open.
            cmd.Parameters.Add("@vaziyat", OleDbType.WChar).Value = "-"
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' Shows the number just allocated, since the user did not type it.
            lbl_hesab_no.Text = sh_hesab
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            txt_tozihat.Text = ""
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' A click with no current row throws, and the error is ignored, so the previous choice
            ' stays.
            Dim row As Integer = DataGridView1.CurrentRow.Index
            lbl_id.Text = DataGridView1.Item(0, row).Value
            lbl_hesab_no.Text = DataGridView1.Item(1, row).Value
            ' ToString turns an empty status (DBNull) into "". The status toggle then treats that
            ' value as open.
            vaziyat = DataGridView1.Item(5, row).Value.ToString
            btn_del.Enabled = True
            btn_vaziyat.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ' Closes the chosen account (vaziyat "بسته"), or opens a closed one again ("-").
    Private Sub btn_vaziyat_Click(sender As Object, e As EventArgs) Handles btn_vaziyat.Click
        ' Any status other than "بسته", including "-" or "", becomes "بسته". Only "بسته" goes back
        ' to "-".
        run_sql("UPDATE tbl_eftetah set vaziyat=@vaziyat where id=@id", If(vaziyat = "بسته", "-", "بسته"), msg_str.edit_msg)
    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        If MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz) = vbOK Then
            ' Passing Nothing leaves out the status parameter, so only @id is bound.
            run_sql("DELETE from tbl_eftetah where id=@id", Nothing, msg_str.del_ok)
            ' Resets the shown number, because the deleted account no longer exists.
            lbl_hesab_no.Text = "00000000000"
        End If
    End Sub

    Private Sub run_sql(sql As String, value As String, msg As String)
        Try
            Dim cmd As New OleDbCommand
            cmd.CommandText = sql
            ' OLE DB binds by position, so @vaziyat must be added before @id to match the UPDATE's
            ' placeholder order.
            If value IsNot Nothing Then cmd.Parameters.Add("@vaziyat", OleDbType.WChar).Value = value
            cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg, msg_str.title_msg_info)
            ' Reloading also clears the choice and disables the buttons again, so the next action
            ' needs a new click.
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub
End Class
