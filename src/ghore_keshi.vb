' Runs a draw over the rows of tbl_ghore_keshi whose vaziat column holds "-", treating those rows
' as the members who have not yet won. Button3 loads those rows into DataGridView1, picks one grid
' row at random and shows it in the labels. It then stamps that row's Vaziat with the main form's
' date and time text, which drops it from the next load, and reloads the grid. Button2 empties the
' table and refills it from tbl_moshtari. Every command shares the con field, so connect() must
' set its connection string before con.Open().
Imports System.Data.OleDb
Public Class ghore_keshi
#Region "MY Coed"

    Dim con As New OleDbConnection
    ''' <summary>
    ''' Only assigns the connection string and does not open; each caller opens and closes con
    ''' around its own command.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub ghore_keshi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Uses the icon of the main form, so this window matches it.
        Me.Icon = main.Icon
    End Sub

    ''' <summary>
    ''' Random.Next excludes its upper bound, so callers pass one past the highest index they want.
    ''' </summary>
    Function get_random(ByVal min As Integer, ByVal max As Integer) As Integer
        Dim str_Rand As New Random
        Return str_Rand.Next(min, max)
    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim ds As New DataSet
            Dim cd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            Dim FIND As String
            FIND = "-"
            connect()
            ds.Clear()
            cd.CommandText = "SELECT * From tbl_ghore_keshi where vaziat=@vaziat"
            cd.Parameters.Clear()
            cd.Parameters.Add("@vaziat", OleDbType.WChar).Value = FIND.ToString
            cd.Connection = con
            da.SelectCommand = cd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "tbl_ghore_keshi")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_ghore_keshi"
        Catch ex As Exception
            con.Close()
        End Try


        ' Zero rows means every member already has a Vaziat stamp, so the else branch reports that
        ' this round of the draw is over.
        If DataGridView1.RowCount > 0 Then


            Dim rowDate As Integer = DataGridView1.RowCount
            Dim min As Integer = 0
            Dim max As Integer = rowDate - 1
            Dim Number_Rand As Integer
            'تولید تصادفی بر اساس زمان سیستم میباشد
            Randomize()
            ' With 5 rows, min is 0 and max is 4, so get_random(0, 5) returns one of the row
            ' indexes 0 to 4.
            Number_Rand = get_random(min, max + 1)

            'مقادیر سطر برگشتی به عنوان برنده قرار داده میشوند
            LBL_ID.Text = DataGridView1.Item(0, Number_Rand).Value
            ' Grid columns are read by position, so this relies on the column order that SELECT *
            ' returns from tbl_ghore_keshi.
            LBL_NAME.Text = DataGridView1.Item(1, Number_Rand).Value & " " & DataGridView1.Item(2, Number_Rand).Value
            LBL_PEDAR.Text = "نام پدر: " & DataGridView1.Item(3, Number_Rand).Value
            LBL_COD_MELLI.Text = "کد ملی:" & DataGridView1.Item(4, Number_Rand).Value
            ' ثبت مشخصات فرد برنده
            Try
                Dim ds_ma As New DataSet
                Dim cd_ma As New OleDbCommand
                Dim da_ma As New OleDbDataAdapter

                ' The winner's Vaziat becomes the concatenated date and time text from main,
                ' replacing the "-" that the load query filters on.
                Dim vaziat As String = (main.lbl_date.Text + main.lbl_time.Text)
                Dim id As String = LBL_ID.Text

                cd_ma.CommandText = "update tbl_ghore_keshi SET Vaziat=@vaziat" & " WHERE ID=@ID"

                ' OleDb binds parameters by position, not by name, so @vaziat must be added before
                ' @ID to match the order of the placeholders in the UPDATE.
                cd_ma.Parameters.Clear()
                cd_ma.Parameters.Add("@vaziat", OleDbType.WChar).Value = vaziat.ToString
                cd_ma.Parameters.Add("@ID", OleDbType.WChar).Value = id.ToString

                connect()
                cd_ma.Connection = con
                con.Open()
                cd_ma.ExecuteNonQuery()
                con.Close()
                MessageBox.Show("اطلاعات فرد برنده ثبت شد", msg_str.title_msg_info)
            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
                con.Close()
            End Try


        Else
            MessageBox.Show("این مرحله قرعه کشی پایان یافته است و همه اعضا برنده شده اند" + Environment.NewLine + " لطفا جهت قرعه کشی جدید کلید ''ایجاد مرحله جدید'' را بزنید" + Environment.NewLine + "برای مشاهده نتیجه این مرحله از قرعه کشی به گزارشات سیستم مراجعه نمایید", msg_str.title_msg_buzz)
        End If
        ' Reloads the remaining candidates so the winner just stamped no longer appears in the
        ' grid.
        Try
            Dim ds As New DataSet
            Dim cd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            Dim FIND As String


            FIND = "-"


            connect()
            ds.Clear()
            cd.CommandText = "SELECT * From tbl_ghore_keshi where vaziat=@vaziat"
            cd.Parameters.Clear()
            cd.Parameters.Add("@vaziat", OleDbType.WChar).Value = FIND.ToString
            cd.Connection = con
            da.SelectCommand = cd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "tbl_ghore_keshi")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_ghore_keshi"
        Catch ex As Exception
            con.Close()
        End Try


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try

            ' MsgBox returns 1 for OK, so any other answer leaves the table untouched.
            Dim pr As Integer = MsgBox("آیا قرعه کشی جدید ایجاد شود؟ با این کار نتیجه قرعه کشی های قبلی پاک میگردد ", MsgBoxStyle.OkCancel, msg_str.title_msg_buzz)
            If pr = 1 Then
                Dim ds As New DataSet
                Dim cd As New OleDbCommand
                Dim da As New OleDbDataAdapter
                ' Deletes every row, including the stamps that record earlier winners, before the
                ' table is refilled.
                cd.CommandText = "DELETE from tbl_ghore_keshi"
                cd.Parameters.Clear()
                connect()
                cd.Connection = con
                con.Open()
                cd.ExecuteNonQuery()
                con.Close()
            Else
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
            ' Leaving here means a failed delete never reaches the insert, so old rows are not
            ' mixed with a fresh copy.
            Exit Sub
        End Try
        Try
            Dim connectionString = connectiondb.con_str
            Dim cmd As OleDbCommand
            Dim connection As New OleDbConnection(connectionString)
            connection.Open()
            cmd = connection.CreateCommand()
            ' Copies only the four personal columns from tbl_moshtari. ID and vaziat are not set
            ' here.
            Dim sqlquery As String = "insert into tbl_ghore_keshi([name],[family],[pedar],[cod_melli]) SELECT name,family,pedar,cod_melli FROM tbl_moshtari"
            cmd.CommandText = sqlquery
            cmd.ExecuteNonQuery()
            MessageBox.Show("قرعه کشی جدید ایجاد شد", msg_str.title_msg_info)
        Catch ex As Exception
            con.Close()
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        rep_ghore.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ghore_keshi_edit.Show()
    End Sub

#End Region


End Class
