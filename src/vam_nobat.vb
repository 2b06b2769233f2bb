''' <summary>
''' Keeps the loan-turn queue in tbl_nobat_vam. load_data lists the queue and puts the next free
''' turn in lbl_nobat. btn_save inserts a row for the member shown in lbl_moshtari_id and
''' lbl_moshtari_moshakhasat, using that turn. A grid click puts the row's id in lbl_id and enables
''' btn_del, and a delete then reloads the list.
''' </summary>
Public Class vam_nobat
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    ' Lists the queue in the order the turns were given. A turn is a number, one more than the
    ' largest turn in the queue; the next one shows in lbl_nobat.
    Public Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ' The DataSet is new on each call, so it holds only this load's rows.
            ds.Clear()
            cmd.CommandText = "SELECT id,moshtari_id,moshtari,nobat_vam From tbl_nobat_vam order by id"
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "tbl_nobat_vam")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_nobat_vam"
            With DataGridView1
                ' Column 0 is the row id. It stays hidden but is still read by CellClick for the
                ' delete.
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "شماره عضو"
                .Columns(2).HeaderText = "عضو"
                .Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns(3).HeaderText = "نوبت"
            End With
            Dim nobat As Integer = 0
            ' Turns are stored as text, so Val converts them back to numbers. Text that is not a
            ' number counts as 0.
            For Each row As DataRow In ds.Tables(0).Rows
                nobat = Math.Max(nobat, CInt(Val(row("nobat_vam").ToString)))
            Next
            ' For example, turns 1, 2 and 5 give 6, and an empty queue gives 1. If the top turn is
            ' deleted, its number is handed out again.
            lbl_nobat.Text = nobat + 1
            ' After each reload nothing is selected, so a delete needs a fresh click.
            lbl_id.Text = "-"
            btn_del.Enabled = False
        Catch ex As Exception
            ' A failure is silent here, and lbl_nobat keeps its earlier value.
            con.Close()
        End Try
    End Sub

    Private Sub vam_nobat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
    End Sub

    Private Sub btn_search_Click(sender As Object, e As EventArgs) Handles btn_search.Click
        moshtari_search.Show()
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Try
            Dim cmd As New OleDbCommand
            cmd.CommandText = "INSERT into tbl_nobat_vam (moshtari_id,moshtari,nobat_vam,vaziyat) values (@moshtari_id,@moshtari,@nobat_vam,@vaziyat)"
            cmd.Parameters.Add("@moshtari_id", OleDbType.WChar).Value = lbl_moshtari_id.Text
            cmd.Parameters.Add("@moshtari", OleDbType.WChar).Value = lbl_moshtari_moshakhasat.Text
            ' The turn computed by load_data is saved as text. Val in load_data reads it back.
            cmd.Parameters.Add("@nobat_vam", OleDbType.WChar).Value = lbl_nobat.Text
            cmd.Parameters.Add("@vaziyat", OleDbType.WChar).Value = "-"
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            ' One turn per pick: the next member is picked through moshtari_search again.
            btn_save.Enabled = False
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' This reads the hidden id column of the clicked row. A failure leaves btn_del as it
            ' was.
            lbl_id.Text = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            btn_del.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        Try
            If MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz) = vbOK Then
                Dim cmd As New OleDbCommand
                cmd.CommandText = "DELETE from tbl_nobat_vam where id=@id"
                ' The id comes from the last clicked row; load_data disables btn_del until a row
                ' is clicked.
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
                load_data()
            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub
End Class
