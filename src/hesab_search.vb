''' <summary>
''' Looks up accounts by parts of the account number, member name and family name, and lists at most
''' 500 matches with the member's details. The list is reloaded when the form loads and after every
''' change to the three search boxes. Double-clicking a row sends the account number and a
''' description of its owner to rep_aza_tarakonesh and rep_daftarche_hesab, each only when it is
''' visible, and then hides the picker. The connection con is shared, and connect resets its
''' connection string before each query.
''' </summary>
Public Class hesab_search
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub load_data()
        Try
            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet
            ' OleDb binds parameters by position, so the Adds follow the placeholders' order.
            Dim sql As String = "SELECT top 500 tbl_eftetah.sh_hesab, tbl_eftetah.noe_hesab, tbl_moshtari.name, tbl_moshtari.family, tbl_moshtari.pedar, tbl_moshtari.cod_melli, tbl_eftetah.date_eftetah " _
                                & "FROM tbl_eftetah INNER JOIN tbl_moshtari ON tbl_eftetah.moshtari_id = tbl_moshtari.id " _
                                & "where tbl_eftetah.sh_hesab Like '%'+ @sh_hesab +'%' And tbl_moshtari.name Like '%'+ @name +'%' And tbl_moshtari.family Like '%'+ @family +'%' " _
                                & "order by tbl_moshtari.family, tbl_moshtari.name, tbl_eftetah.sh_hesab"
            connect()
            Dim cmd As New OleDbCommand(sql, con)
            cmd.Parameters.Add("@sh_hesab", OleDbType.WChar).Value = txt_sh_hesab.Text
            cmd.Parameters.Add("@name", OleDbType.WChar).Value = txt_name.Text
            cmd.Parameters.Add("@family", OleDbType.WChar).Value = txt_family.Text
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "tbl_eftetah")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_eftetah"
            With DataGridView1
                .Columns(0).HeaderText = "شماره حساب"
                .Columns(1).HeaderText = "نوع حساب"
                .Columns(2).HeaderText = "نام"
                .Columns(3).HeaderText = "نام خانوادگی"
                .Columns(4).HeaderText = "نام پدر"
                .Columns(5).HeaderText = "کد ملی"
                .Columns(6).HeaderText = "تاریخ افتتاح"
            End With
        Catch ex As Exception
            ' The connection is closed before the message so the next search can open it again.
            con.Close()
            MessageBox.Show(ex.Message, msg_str.title_msg_info)
        End Try
    End Sub

    Private Sub hesab_search_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' The first load runs with empty boxes, so the list starts filled.
        Call load_data()
    End Sub

    ''' <summary>
    ''' Each keystroke in any of the three boxes runs the query again with all three filters.
    ''' </summary>
    Private Sub txt_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_sh_hesab.TextChanged, txt_name.TextChanged, txt_family.TextChanged
        Call load_data()
    End Sub

    ' The chosen account fills every visible form that searches accounts, as the other pickers do.
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            Dim row As Integer = DataGridView1.CurrentRow.Index
            Dim sh_hesab As String = DataGridView1.Item(0, row).Value
            ' The description is the name, the family name, "فرزند" with the father's name, and
            ' then " - " with the account type.
            Dim moshakhasat As String = DataGridView1.Item(2, row).Value & " " & DataGridView1.Item(3, row).Value & " فرزند " & DataGridView1.Item(4, row).Value & " - " & DataGridView1.Item(1, row).Value
            If rep_aza_tarakonesh.Visible = True Then
                rep_aza_tarakonesh.LBL_HESAB_NO.Text = sh_hesab
                rep_aza_tarakonesh.lbl_moshtari.Text = moshakhasat
                rep_aza_tarakonesh.Button2.Enabled = True
                rep_aza_tarakonesh.Button3.Enabled = True
                rep_aza_tarakonesh.Button4.Enabled = True
                rep_aza_tarakonesh.Button5.Enabled = True
                rep_aza_tarakonesh.Button6.Enabled = True
                ' name_header holds the account number and description, and saving it makes it
                ' outlast the session.
                My.Settings.name_header = sh_hesab & "-" & moshakhasat
                My.Settings.Save()
            End If
            If rep_daftarche_hesab.Visible = True Then
                rep_daftarche_hesab.LBL_HESAB_NO.Text = sh_hesab
                rep_daftarche_hesab.lbl_moshtari.Text = moshakhasat
                ' Only the passbook report reloads at once. The transaction report just gets its
                ' buttons enabled.
                rep_daftarche_hesab.load_data()
            End If
            ' Hiding rather than closing keeps the form and its typed filters for the next search.
            Me.Hide()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
