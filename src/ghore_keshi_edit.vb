' Lists the rows of tbl_ghore_keshi in a grid, sorted by family and then name, and deletes a row
' once the user confirms. load_data runs when the form loads and again after every delete attempt,
' each time filling a new DataSet through the shared connection. The delete handler takes the
' hidden column 1 value of the current row and sends it as the id parameter. connect must run
' before each Open, because it is what sets con's connection string.
Imports System.Data.OleDb

Public Class ghore_keshi_edit
    ''' <summary>
    ''' Both queries use this one connection, and each opens and closes it. The Catch blocks also
    ''' close it, so a failed query does not leave it open for the next call.
    ''' </summary>
    Dim con As New OleDbConnection

    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Sub load_data()
        Try

            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT * From tbl_ghore_keshi order by family,name"
            cmd.Parameters.Clear()

            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con

            con.Open()
            da.Fill(ds, "tbl_ghore_keshi")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_ghore_keshi"
            ' The column indices assume the table's column order. Hidden column 1 supplies the id
            ' that the delete handler reads.
            With DataGridView1
                .Columns(1).Visible = False
                .Columns(2).HeaderText = "نام"
                .Columns(3).HeaderText = "نام خانوادگی"
                .Columns(4).HeaderText = "نام پدر"
                .Columns(5).HeaderText = "کدملی"
                .Columns(6).Visible = False
            End With
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try

    End Sub
    Private Sub ghore_keshi_edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Call load_data()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Skips clicks outside Column1 and clicks on the header row, whose RowIndex is -1.
        If e.ColumnIndex <> Column1.Index OrElse e.RowIndex < 0 Then Exit Sub
        Try

            Dim i As Integer = DataGridView1.CurrentRow.Index
            Dim x As String = CStr(DataGridView1.Item(1, i).Value)


            ' MsgBox returns 1 for OK and 2 for Cancel, so only OK deletes.
            Dim a As Integer = MsgBox("آیا " & DataGridView1.Item(2, i).Value & " " & DataGridView1.Item(3, i).Value & " از لیست حذف شود؟ ", MsgBoxStyle.OkCancel, msg_str.title_msg_buzz)
            If a = 1 Then

                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim da As New OleDbDataAdapter
                cmd.CommandText = "DELETE from tbl_ghore_keshi where id=@id"
                cmd.Parameters.Clear()
                ' OleDb binds parameters by position, so this name only labels the single value,
                ' which is sent as text.
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = x.ToString
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
            End If

        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
        ' Runs even after a cancel or an error, so the grid is rebuilt from the table each time.
        Call load_data()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        moshtari_search.Show()
    End Sub
End Class
