''' <summary>
''' Lists, adds, edits and deletes members in tbl_moshtari. load_data fills the grid with the
''' largest id first. Clicking a row copies its seven cells into lbl_id and the text boxes and turns
''' on edit and delete. Save and edit both go through save_data, which binds the six text boxes and,
''' for UPDATE only, the id. After a save, edit or delete, clear_data empties the form, disables
''' both buttons and reloads the grid.
''' </summary>
Public Class moshtari
    ''' <summary>
    ''' Shared by every method; each catch closes it so that the next connect can set the string and
    ''' open it again.
    ''' </summary>
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Public Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT * From tbl_moshtari order by id desc"
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "tbl_moshtari")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_moshtari"
            ' The table's own order, as moshtari_search reads it: id, name, family, pedar, sh_sh,
            ' cod_melli, old_hesab_no.
            With DataGridView1
                ' Headers are set by position, so adding or reordering columns in tbl_moshtari
                ' would mislabel them.
                .Columns(0).HeaderText = "شماره مشتری"
                .Columns(1).HeaderText = "نام"
                .Columns(2).HeaderText = "نام خانوادگی"
                .Columns(3).HeaderText = "نام پدر"
                .Columns(4).HeaderText = "شماره شناسنامه"
                .Columns(5).HeaderText = "کد ملی"
                .Columns(6).HeaderText = "شماره حساب قدیم"
            End With
        Catch ex As Exception
            ' Unlike mobile_sabt, a load failure is shown to the user here.
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    Private Sub moshtari_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        ' The INSERT has no @id placeholder, and save_data adds no id because this text does not
        ' start with "UPDATE".
        save_data("INSERT into tbl_moshtari (name,family,pedar,sh_sh,cod_melli,old_hesab_no) values (@name,@family,@pedar,@sh_sh,@cod_melli,@old_hesab_no)", msg_str.save_msg)
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        save_data("UPDATE tbl_moshtari set name=@name,family=@family,pedar=@pedar,sh_sh=@sh_sh,cod_melli=@cod_melli,old_hesab_no=@old_hesab_no where id=@id", msg_str.edit_msg)
    End Sub

    Private Sub save_data(sql As String, msg As String)
        ' Only name and family are required; the other four boxes may be empty and are stored as
        ' empty strings.
        If txt_name.Text = "" Or txt_family.Text = "" Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Return
        End If
        Try
            Dim cmd As New OleDbCommand
            cmd.CommandText = sql
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@name", OleDbType.WChar).Value = txt_name.Text
            cmd.Parameters.Add("@family", OleDbType.WChar).Value = txt_family.Text
            cmd.Parameters.Add("@pedar", OleDbType.WChar).Value = txt_pedar.Text
            cmd.Parameters.Add("@sh_sh", OleDbType.WChar).Value = txt_sh_sh.Text
            cmd.Parameters.Add("@cod_melli", OleDbType.WChar).Value = txt_cod_melli.Text
            cmd.Parameters.Add("@old_hesab_no", OleDbType.WChar).Value = txt_old_hesab_no.Text
            ' OleDb binds by position, so @id must be added last to match its place at the end of
            ' the WHERE clause. StartsWith is case-sensitive, so an "update" written in lowercase
            ' would get no id value.
            If sql.StartsWith("UPDATE") Then cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg, msg_str.title_msg_info)
            ' clear_data also reloads the grid, so the saved row appears without a separate
            ' refresh.
            clear_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        Try
            ' Choosing Cancel leaves the table unchanged.
            If MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz) = vbOK Then
                Dim cmd As New OleDbCommand
                cmd.CommandText = "DELETE from tbl_moshtari where id=@id"
                ' btn_del is only enabled after a row click, so lbl_id normally holds a real id
                ' rather than "-".
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
                clear_data()
            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    Private Sub clear_data()
        For Each txt In {txt_name, txt_family, txt_pedar, txt_sh_sh, txt_cod_melli, txt_old_hesab_no}
            txt.Text = ""
        Next
        lbl_id.Text = "-"
        ' Both buttons stay off until the next row click fills lbl_id again.
        btn_edit.Enabled = False
        btn_del.Enabled = False
        load_data()
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' With no current row, this throws and the empty catch keeps the form as it was.
            Dim row As Integer = DataGridView1.CurrentRow.Index
            lbl_id.Text = DataGridView1.Item(0, row).Value
            ' ToString turns a DBNull cell into an empty string, so empty database fields show as
            ' blank boxes.
            txt_name.Text = DataGridView1.Item(1, row).Value.ToString
            txt_family.Text = DataGridView1.Item(2, row).Value.ToString
            txt_pedar.Text = DataGridView1.Item(3, row).Value.ToString
            txt_sh_sh.Text = DataGridView1.Item(4, row).Value.ToString
            txt_cod_melli.Text = DataGridView1.Item(5, row).Value.ToString
            txt_old_hesab_no.Text = DataGridView1.Item(6, row).Value.ToString
            btn_edit.Enabled = True
            btn_del.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
End Class
