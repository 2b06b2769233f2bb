' Searches the customer table by seven text filters and lists up to 500 matches in a grid.
' Double-clicking a row copies that customer's number, name details and photo into every listed
' form that is visible at that moment, then hides the search form. load_data runs when the form
' loads and again whenever a filter box changes and its text passes that box's length threshold.
' The class field con is used only by the lottery-list insert; the search opens its own
' connection.
Imports System.Data.OleDb
Public Class moshtari_search
    ''' <summary>
    ''' Gets its connection string from connect and is opened and closed only inside the
    ''' double-click handler's insert block.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Only sets the connection string; the caller must open and close con itself.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    ''' <summary>
    ''' Reads every filter box on each call, so one box's change reruns the query with the current
    ''' text of all seven boxes, and then rebinds the grid to a fresh DataSet.
    ''' </summary>
    Private Sub load_data()
        Try
            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet
            Dim sh_moshtari As String = txt_sh_moshtari.Text
            Dim name As String = txt_name.Text
            Dim family As String = txt_family.Text
            Dim pedar As String = txt_father.Text
            Dim sh_sh As String = txt_shsh.Text
            Dim cod_melli As String = txt_cod_melli.Text
            Dim old_hesab_no As String = txt_old_hesab_no.Text
            ' Each criterion becomes '%'+value+'%', so typing 12 in the customer number box
            ' matches ids 12, 112 or 1203. An empty box gives '%%', which matches any non-null
            ' value, so rows with NULL in any of these seven columns never appear.
            Dim sql As String = "SELECT top 500 * FROM tbl_moshtari where " _
                                     & "(((tbl_moshtari.id) Like '%'+ @id +'%') " _
                                     & "And ((tbl_moshtari.name) Like '%'+ @name +'%') " _
                                     & "And ((tbl_moshtari.family) Like '%'+ @family +'%') " _
                                     & "And ((tbl_moshtari.pedar) Like '%'+ @pedar +'%') " _
                                     & "And ((tbl_moshtari.sh_sh) Like '%'+ @sh_sh +'%') " _
                                     & "And ((tbl_moshtari.cod_melli) Like '%'+ @cod_melli +'%') " _
                                     & "And ((tbl_moshtari.old_hesab_no) Like '%'+ @old_hesab_no +'%')) "
            ' OleDb binds parameters by position, not by name, so the Add calls below must stay in
            ' the same order as the placeholders in sql.
            Using conn As New OleDbConnection(connectiondb.con_str)
                Dim cmd As New OleDbCommand(sql, conn)
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = sh_moshtari.ToString
                cmd.Parameters.Add("@name", OleDbType.WChar).Value = name.ToString
                cmd.Parameters.Add("@family", OleDbType.WChar).Value = family.ToString
                cmd.Parameters.Add("@pedar", OleDbType.WChar).Value = pedar.ToString
                cmd.Parameters.Add("@sh_sh", OleDbType.WChar).Value = sh_sh.ToString
                cmd.Parameters.Add("@cod_melli", OleDbType.WChar).Value = cod_melli.ToString
                cmd.Parameters.Add("@old_hesab_no", OleDbType.WChar).Value = old_hesab_no.ToString
                da.SelectCommand = cmd
                da.SelectCommand.Connection = conn
                conn.Open()
                ds.Clear()
                ' The grid's DataMember below must use this same table name to find the filled
                ' rows.
                da.Fill(ds, "tbl_bime_list")
                DataGridView1.DataSource = ds
                DataGridView1.DataMember = "tbl_bime_list"
                conn.Close()

                ' Columns are addressed by index, so this relies on SELECT * returning id, name,
                ' family, pedar, sh_sh, cod_melli and old_hesab_no in that order. Any further
                ' columns keep their default width and header.
                With DataGridView1
                    'تنظیم عرض ستون ها
                    .Columns(0).Width = 100
                    .Columns(1).Width = 106
                    .Columns(2).Width = 129
                    .Columns(3).Width = 108
                    .Columns(4).Width = 112
                    .Columns(5).Width = 125
                    .Columns(6).Width = 107
                    'تغیر نام نمایشی ستون ها
                    .Columns(0).HeaderText = "شماره مشتری"
                    .Columns(1).HeaderText = "نام"
                    .Columns(2).HeaderText = "نام خانوادگی"
                    .Columns(3).HeaderText = "نام پدر"
                    .Columns(4).HeaderText = "شماره شناسنامه"
                    .Columns(5).HeaderText = "کد ملی"
                    .Columns(6).HeaderText = "شماره حساب قدیم"
                End With
            End Using
        Catch ex As Exception
            ' On a connection or SQL error the grid keeps whatever it showed before.
            MessageBox.Show(ex.Message, msg_str.title_msg_info)
        End Try
    End Sub

    ''' <summary>
    ''' Every filter box is empty at this point, so the first query returns up to 500 customers
    ''' unfiltered.
    ''' </summary>
    Private Sub moshtari_search_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Call load_data()
    End Sub

    ''' <summary>
    ''' The customer number filter has no minimum length and requeries on every keystroke.
    ''' </summary>
    Private Sub txt_sh_moshtari_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_sh_moshtari.TextChanged
        Call load_data()
    End Sub

    ''' <summary>
    ''' Name needs at least three characters: ali triggers a query, al does not. Deleting back below
    ''' the threshold does not requery, so the grid keeps the results of the longer text.
    ''' </summary>
    Private Sub txt_name_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_name.TextChanged
        If txt_name.Text.Length > 2 Then
            Call load_data()
        End If
    End Sub

    Private Sub txt_family_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_family.TextChanged
        If txt_family.Text.Length > 2 Then
            Call load_data()
        End If
    End Sub

    Private Sub txt_father_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_father.TextChanged
        If txt_father.Text.Length > 2 Then
            Call load_data()
        End If
    End Sub

    ''' <summary>
    ''' The ID number needs at least four characters; the national code and old account number boxes
    ''' below need at least five.
    ''' </summary>
    Private Sub txt_shsh_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_shsh.TextChanged
        If txt_shsh.Text.Length > 3 Then
            Call load_data()
        End If
    End Sub

    Private Sub txt_cod_melli_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_cod_melli.TextChanged
        If txt_cod_melli.Text.Length > 4 Then
            Call load_data()
        End If
    End Sub

    Private Sub txt_old_hesab_no_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_old_hesab_no.TextChanged
        If txt_old_hesab_no.Text.Length > 4 Then
            Call load_data()
        End If
    End Sub

    ''' <summary>
    ''' Runs on double-click. A double-click on the header row gives RowIndex -1 and is ignored.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Try
            Dim row As Integer
            row = DataGridView1.CurrentRow.Index
            ' Each target form is checked separately, so one double-click can fill several open
            ' forms.
            If eftetah.Visible = True Then
                eftetah.lbl_hesab_no.Text = "00000000000"
                eftetah.lbl_moshtari_id.Text = DataGridView1.Item(0, row).Value
                ' The label joins name, family and father's name with the national code from
                ' column 5.
                eftetah.lbl_moshtari_moshakhasat.Text = (DataGridView1.Item(1, row).Value & " " & DataGridView1.Item(2, row).Value & " فرزند " & DataGridView1.Item(3, row).Value) & " - کد ملی : " & DataGridView1.Item(5, row).Value
                eftetah.btn_del.Enabled = False
                eftetah.btn_save.Enabled = True
                eftetah.load_data()
                Try
                    ' The photo file is named after the national code in column 5. The resized
                    ' Bitmap is a separate copy, so disposing the loaded image releases the file
                    ' while the picture box keeps the copy.
                    Using i As Image = Image.FromFile(My.Application.Info.DirectoryPath & "\pic\" & DataGridView1.Item(5, row).Value & ".jpg")
                        Dim b As New Bitmap(i, 250, 280)
                        eftetah.PictureBox1.BackgroundImage = b
                    End Using
                Catch ex As Exception
                    ' If the photo is missing or unreadable, the background falls back to the
                    ' picture box's own Image.
                    eftetah.PictureBox1.BackgroundImage = eftetah.PictureBox1.Image
                End Try
            End If
            If vam_pardakht.Visible = True Then
                vam_pardakht.lbl_moshtari_id.Text = DataGridView1.Item(0, row).Value
                vam_pardakht.lbl_moshtari_moshakhasat.Text = (DataGridView1.Item(1, row).Value & " " & DataGridView1.Item(2, row).Value & " - " & DataGridView1.Item(3, row).Value & "-" & DataGridView1.Item(5, row).Value)
                vam_pardakht.btn_zamen.Enabled = False
                vam_pardakht.btn_save.Enabled = True
                vam_pardakht.load_data()
                ' These fields are cleared after load_data, so they start empty whatever load_data
                ' left in them.
                vam_pardakht.txt_mablagh.Text = "0"
                vam_pardakht.txt_tozihat.Text = ""
                vam_pardakht.btn_save.Enabled = True
                Try
                    Using i As Image = Image.FromFile(My.Application.Info.DirectoryPath & "\pic\" & DataGridView1.Item(5, row).Value & ".jpg")
                        Dim b As New Bitmap(i, 250, 280)
                        vam_pardakht.PictureBox1.BackgroundImage = b
                    End Using
                Catch ex As Exception
                    vam_pardakht.PictureBox1.BackgroundImage = vam_pardakht.PictureBox1.Image
                End Try
            End If
            If rep_taraz_aza.Visible = True Then
                rep_taraz_aza.lbl_moshtari_id.Text = DataGridView1.Item(0, row).Value
                rep_taraz_aza.lbl_moshtari_moshakhasat.Text = (DataGridView1.Item(1, row).Value & " " & DataGridView1.Item(2, row).Value & " فرزند " & DataGridView1.Item(3, row).Value) & " - کد ملی : " & DataGridView1.Item(5, row).Value
                rep_taraz_aza.load_data()
            End If
            If email_aza.Visible = True Then
                email_aza.lbl_moshtari_id.Text = DataGridView1.Item(0, row).Value
                email_aza.lbl_moshtari_moshakhasat.Text = (DataGridView1.Item(1, row).Value & " " & DataGridView1.Item(2, row).Value & "-" & DataGridView1.Item(3, row).Value & "-" & DataGridView1.Item(5, row).Value)
                email_aza.btn_save.Enabled = True
                email_aza.load_data()
            End If
            ' Has its own Try so a failed insert shows its message and the forms after it are
            ' still filled.
            Try
                If ghore_keshi_edit.Visible = True Then
                    Dim name As String = DataGridView1.Item(1, row).Value
                    Dim family As String = DataGridView1.Item(2, row).Value
                    Dim pedar As String = DataGridView1.Item(3, row).Value
                    Dim cod_melli As String = DataGridView1.Item(5, row).Value
                    Dim ds As New DataSet
                    Dim cmd As New OleDbCommand
                    Dim da As New OleDbDataAdapter
                    ' Every double-click while the lottery form is visible inserts another row for
                    ' this person.
                    cmd.CommandText = "INSERT into tbl_ghore_keshi (name,family,pedar,cod_melli) values (@name,@family,@pedar,@cod_melli)"
                    cmd.Parameters.Clear()
                    cmd.Parameters.Add("@name", OleDbType.WChar).Value = name.ToString
                    cmd.Parameters.Add("@family", OleDbType.WChar).Value = family.ToString
                    cmd.Parameters.Add("@pedar", OleDbType.WChar).Value = pedar.ToString
                    cmd.Parameters.Add("@cod_melli", OleDbType.WChar).Value = cod_melli.ToString
                    ' connect must run before Open because con has no connection string until
                    ' then.
                    Call connect()
                    cmd.Connection = con
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    ghore_keshi_edit.load_data()
                    MessageBox.Show("فرد مورد نظر به لیست قرعه کشی افزوده شد", msg_str.title_msg_info)
                End If
            Catch ex As Exception
                ' Closes con so the next insert can open it again; Close on a connection that is
                ' already closed does nothing.
                con.Close()
                MessageBox.Show(ex.Message, msg_str.title_msg_info)
            End Try
            ' Unlike the other targets, vam_nobat gets no load_data call, so only its labels and
            ' save button change.
            If vam_nobat.Visible = True Then
                vam_nobat.lbl_moshtari_id.Text = DataGridView1.Item(0, row).Value
                vam_nobat.lbl_moshtari_moshakhasat.Text = (DataGridView1.Item(1, row).Value & " " & DataGridView1.Item(2, row).Value & "-" & DataGridView1.Item(3, row).Value & "-" & DataGridView1.Item(5, row).Value)
                vam_nobat.btn_save.Enabled = True
            End If
            If mobile_sabt.Visible = True Then
                mobile_sabt.lbl_moshtari_id.Text = DataGridView1.Item(0, row).Value
                mobile_sabt.lbl_moshtari_moshakhasat.Text = (DataGridView1.Item(1, row).Value & " " & DataGridView1.Item(2, row).Value & "-" & DataGridView1.Item(3, row).Value & "-" & DataGridView1.Item(5, row).Value)
                mobile_sabt.btn_save.Enabled = True
                mobile_sabt.load_data()
            End If
            ' Hiding keeps this instance and its filter text, so the same filters are still there
            ' when the form is shown again.
            Me.Hide()
        Catch ex As Exception

        End Try

    End Sub
End Class
