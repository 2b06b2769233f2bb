' Windows form that keeps reminders in the OLE DB table tbl_reminder, each with a subject, a start
' value and an end value. load_data reads every row into the grid, sorted by date_end descending,
' and colours each row against the date shown on the main form; it runs on load and after each
' save or delete. Clicking a row copies its id and fields into lbl_id and the text boxes, and
' btn_del deletes by that id. All database work shares one connection object, which is opened and
' closed around each command.
Imports System.Data.OleDb
Public Class reminder
    Private hesab_number As String
    Private con As New OleDbConnection
    Private Sub connect()
        ' Only sets the connection string; callers must Open and Close con themselves, so each
        ' catch block closes it again.
        con.ConnectionString = connectiondb.con_str
    End Sub

    Public Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            Dim aRow As Integer
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT * From tbl_reminder order by date_end desc"
            cmd.Parameters.Clear()
            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            ' The table name given here must match the DataMember set below, or the grid binds to
            ' nothing.
            da.Fill(ds, "tbl_reminder")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_reminder"
            With DataGridView1
                ' Column positions follow the table's column order: 0 is the id, which is hidden
                ' but read back on cell click for deletes, then subject, start and end.
                .Columns(0).Visible() = False

                .Columns(1).Width() = 455


                .Columns(2).Width() = 107
                .Columns(3).Width() = 160

                .Columns(1).HeaderText = "موضوع"
                .Columns(2).HeaderText = "تاریخ شروع"
                .Columns(3).HeaderText = "تاریخ پایان"
            End With
            For aRow = 0 To DataGridView1.Rows.Count - 1
                ' The end value is compared with the main form's date label, not with the system
                ' clock; rows below it are tinted salmon, all others green.
                If DataGridView1.Rows(aRow).Cells(3).Value < main.lbl_date.Text Then
                    DataGridView1.Rows(aRow).DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DataGridView1.Rows(aRow).DefaultCellStyle.BackColor = Color.GreenYellow
                End If
            Next
        Catch ex As Exception
            ' On any failure a message is shown and the grid keeps whatever it showed before.
            con.Close()
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub
    Private Sub reminder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = main.Icon
        load_data()
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        ' All three fields are required; Or evaluates every operand, which is harmless here since
        ' they are plain text checks.
        If (txt_mozoo.Text = "" Or txt_date_start.Text = "" Or txt_date_end.Text = "") Then
            MessageBox.Show("لطفا اطلاعات را بصورت کامل وارد نمایید", msg_str.title_msg_buzz)
        Else
            Try
                Dim mozoo As String = txt_mozoo.Text
                Dim date_start As String = txt_date_start.Text
                Dim date_end As String = txt_date_end.Text
                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim da As New OleDbDataAdapter
                cmd.CommandText = "INSERT into tbl_reminder (mozoo,date_start,date_end) values (@mozoo,@date_start,@date_end)"
                cmd.Parameters.Clear()
                ' The OLE DB provider binds parameters by position, not by name, so these Add
                ' calls must stay in the same order as the placeholders in the INSERT.
                cmd.Parameters.Add("@mozoo", OleDbType.WChar).Value = mozoo.ToString
                cmd.Parameters.Add("@date_start", OleDbType.WChar).Value = date_start.ToString
                cmd.Parameters.Add("@date_end", OleDbType.WChar).Value = date_end.ToString
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
                txt_mozoo.Text = ""
                txt_date_start.Text = ""
                txt_date_end.Text = ""
                ' Reloading shows the new row in its sorted place and recolours the grid.
                load_data()
            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
                con.Close()
            End Try
        End If

    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            Dim the_row As Integer
            the_row = DataGridView1.CurrentRow.Index
            ' lbl_id holds the selected row's id until the next click; btn_del relies on it, and
            ' any conversion error here is silently ignored.
            lbl_id.Text = DataGridView1.Item(0, the_row).Value
            txt_mozoo.Text = DataGridView1.Item(1, the_row).Value
            txt_date_start.Text = DataGridView1.Item(2, the_row).Value
            txt_date_end.Text = DataGridView1.Item(3, the_row).Value

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        Try
            Dim a As Integer
            ' Cancel skips the delete, but the clearing and reload after the Try still run.
            a = MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz)
            If a = vbOK Then
                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim da As New OleDbDataAdapter
                Dim id As String = lbl_id.Text
                cmd.CommandText = "DELETE from tbl_reminder where id=@id"
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = id.ToString
                connect()
                cmd.Connection = con
                con.Open()
                Dim deleted As Integer = cmd.ExecuteNonQuery()
                con.Close()
                ' Zero affected rows means no reminder had that id, for example when no row was
                ' clicked.
                If deleted > 0 Then
                    MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
                Else
                    MessageBox.Show(msg_str.error_msg, msg_str.title_msg_buzz)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
        txt_mozoo.Text = ""
        txt_date_start.Text = ""
        txt_date_end.Text = ""
        load_data()
    End Sub

    Private Sub txt_date_end_Leave(sender As Object, e As EventArgs) Handles txt_date_end.Leave
        ' This is a text comparison, so start and end must be typed in the same fixed-width
        ' format; it only refocuses the field and does not block saving.
        If txt_date_end.Text < txt_date_start.Text Then
            MessageBox.Show("تاریخ پایان یادآوری کوچکتر از تاریخ شروع است", msg_str.title_msg_buzz, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txt_date_end.Focus()
        End If
    End Sub
End Class
