''' <summary>
''' A search, edit and delete form for rows of tbl_variz_bardasht. load_data builds a filtered query
''' from the search boxes, binds the result to DataGridView1 and then calls set_dgv_color to style
''' it. It runs on Load and after every change in a search control. Double-clicking a row copies its
''' columns into the edit controls, and btn_save writes them back by id and reloads the grid.
''' Button1 deletes one row, first asking the baz_pardakht form about paid installments when the row
''' is a loan payment; Button2 deletes every row whose column 0 checkbox is ticked. All queries
''' share con, which connect re-targets before each use.
''' </summary>
Public Class eslahe_kol
    ''' <summary>
    ''' The one connection used by every command in the form; each caller runs connect, then opens
    ''' and closes it around a single command.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    Private Sub connect()
        ' Closing first lets ConnectionString be reassigned, which OleDbConnection does not allow
        ' while the connection is open; closing an already closed connection does nothing.
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Sub load_data()
        ' The customer condition is added only when its box has text, because in SQL a NULL
        ' moshtari never matches LIKE '%%', so omitting the condition keeps rows with no customer.
        If txt_s_moshtari.Text <> "" Then
            Dim ds_jost As New DataSet, ds1_cmd As New OleDb.OleDbCommand, ds1_da As New OleDb.OleDbDataAdapter

            connect()
            ds_jost.Clear()
            ' Each filter is wrapped as '%'+value+'%', so an empty box matches any non-null value
            ' and "12" matches 12, 312 or 1200; only the 500 highest ids are returned.
            ds1_cmd.CommandText = "SELECT top 500 * From tbl_variz_bardasht where id like '%' + @id + '%' and sh_hesab like '%' + @sh_hesab + '%' and date_tarakonesh like '%' + @date_tarakonesh + '%' and mablagh like '%' + @mablagh + '%' and noe_variz like '%' + @noe_variz + '%' and tozihat like '%' + @tozihat + '%' and moshtari like '%' + @moshtari + '%' order by id DESC"
            ' The OleDb provider binds parameters by position, so the Add calls below must follow
            ' the placeholder order in the command text.
            ds1_cmd.Parameters.Clear()


            ds1_cmd.Parameters.Add("@id", OleDb.OleDbType.Char).Value = txt_s_id.Text.ToString


            ds1_cmd.Parameters.Add("@sh_hesab", OleDb.OleDbType.Char).Value = txt_s_sh_hesab.Text.ToString


            ds1_cmd.Parameters.Add("@date_tarakonesh", OleDb.OleDbType.Char).Value = txt_s_date.Text.ToString


            ds1_cmd.Parameters.Add("@mablagh", OleDb.OleDbType.Char).Value = txt_s_mablagh.Text.ToString


            ds1_cmd.Parameters.Add("@noe_variz", OleDb.OleDbType.Char).Value = combo_s_noe_tarakonesh.Text.ToString


            ds1_cmd.Parameters.Add("@tozihat", OleDb.OleDbType.Char).Value = txt_s_tozih.Text.ToString


            ds1_cmd.Parameters.Add("@moshtari", OleDb.OleDbType.Char).Value = txt_s_moshtari.Text.ToString

            ds1_cmd.Connection = con

            ds1_da.SelectCommand = ds1_cmd
            ds1_da.SelectCommand.Connection = con

            con.Open()
            ' The table name given to Fill must equal the DataMember set below, or the grid binds
            ' to nothing.
            ds1_da.Fill(ds_jost, "tbl_variz_bardasht")
            con.Close()

            DataGridView1.DataSource = ds_jost
            DataGridView1.DataMember = "tbl_variz_bardasht"
        Else

        Dim ds_jost As New DataSet, ds1_cmd As New OleDb.OleDbCommand, ds1_da As New OleDb.OleDbDataAdapter

        connect()
        ds_jost.Clear()
        ds1_cmd.CommandText = "SELECT top 500 * From tbl_variz_bardasht where id like '%' + @id + '%' and sh_hesab like '%' + @sh_hesab + '%' and date_tarakonesh like '%' + @date_tarakonesh + '%' and mablagh like '%' + @mablagh + '%' and noe_variz like '%' + @noe_variz + '%' and tozihat like '%' + @tozihat + '%'  order by id DESC"
        ds1_cmd.Parameters.Clear()


        ds1_cmd.Parameters.Add("@id", OleDb.OleDbType.Char).Value = txt_s_id.Text.ToString


        ds1_cmd.Parameters.Add("@sh_hesab", OleDb.OleDbType.Char).Value = txt_s_sh_hesab.Text.ToString


        ds1_cmd.Parameters.Add("@date_tarakonesh", OleDb.OleDbType.Char).Value = txt_s_date.Text.ToString


        ds1_cmd.Parameters.Add("@mablagh", OleDb.OleDbType.Char).Value = txt_s_mablagh.Text.ToString


        ds1_cmd.Parameters.Add("@noe_variz", OleDb.OleDbType.Char).Value = combo_s_noe_tarakonesh.Text.ToString


        ds1_cmd.Parameters.Add("@tozihat", OleDb.OleDbType.Char).Value = txt_s_tozih.Text.ToString

        ds1_cmd.Connection = con

        ds1_da.SelectCommand = ds1_cmd
        ds1_da.SelectCommand.Connection = con

        con.Open()
        ds1_da.Fill(ds_jost, "tbl_variz_bardasht")
        con.Close()

        DataGridView1.DataSource = ds_jost
        DataGridView1.DataMember = "tbl_variz_bardasht"
        End If
        ' Column indexes start at 1 because column 0 is the checkbox column that Button2 and the
        ' CellValidated handler read; column 7, which the double-click handler copies into
        ' lbl_bank_id, is hidden.
        With DataGridView1
            .Columns(1).Width = 60
            .Columns(2).Width = 110
            .Columns(3).Width = 93
            .Columns(4).Width = 120
            .Columns(5).Width = 120
            .Columns(6).Width = 140
            .Columns(7).Visible = False


            .Columns(1).HeaderText = ("شناسه")
            .Columns(2).HeaderText = ("شماره حساب")


            .Columns(3).HeaderText = ("تاریخ")


            .Columns(4).HeaderText = ("مبلغ")


            .Columns(5).HeaderText = ("نوع تراکنش")


            .Columns(6).HeaderText = ("توضیحات")


            .Columns(8).HeaderText = ("مشتری")
        End With
        ' Row styles do not survive rebinding, so they are reapplied after each load.
        set_dgv_color()
    End Sub
    Sub set_dgv_color()
        Try
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' Rows whose column 5 holds either of these two transaction types are shown in
                ' green and all others in red.
                If DataGridView1.Rows(i).Cells(5).Value = "واریز به حساب" Or DataGridView1.Rows(i).Cells(5).Value = "بازپرداخت قسط" Then
                    DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.DarkGreen
                Else
                    DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                End If
                ' Any description other than "-" gets a yellow background so that annotated rows
                ' stand out.
                If DataGridView1.Rows(i).Cells(6).Value <> "-" Then
                    DataGridView1.Rows(i).Cells(6).Style.BackColor = Color.Yellow
                End If
                ' N0 adds group separators and drops decimals, so 1500000 is shown as 1,500,000.
                DataGridView1.Rows(i).Cells(4).Style.Format = "N0"
            Next

        Catch ex As Exception
            ' An exception on any row ends the loop, so the rows after it keep their default
            ' style.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub eslahe_kol_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Forms.main.Icon
        load_data()
        txt_s_id.Focus()
    End Sub

    Private Sub txt_mablagh_Leave(sender As Object, e As EventArgs) Handles txt_mablagh.Leave
        Try
            ' Index 1 is the type that btn_save stores as negative. Both the Latin and the Arabic
            ' commas are stripped before comparing with main's lbl_mande, so "2,000,000" against
            ' "1,500,000" compares 2000000 > 1500000, warns and returns focus to the box. Text
            ' that cannot be converted is ignored by the empty Catch.
            If Combo_noe_tarakonesh.SelectedIndex = 1 Then
                Dim d_moujoodi As Double = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "")
                Dim d_mande As Double = Replace(Replace(My.Forms.main.lbl_mande.Text, ",", ""), "،", "")
                If d_moujoodi > d_mande Then
                    MessageBox.Show("مبلغ بیشتر از موجودی صندوق میباشد" & Environment.NewLine & Environment.NewLine & " موجودی صندوق  " & My.Forms.main.lbl_mande.Text & "  ریال میباشد ", msg_str.title_msg_buzz)
                    txt_mablagh.Focus()
                Else

                End If
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub btn_save_Click(sender As System.Object, e As System.EventArgs) Handles btn_save.Click
        ' An empty amount stops the save; an empty description falls back to the edit marker.
        If txt_mablagh.Text = "" Then
            MessageBox.Show("لطفا اطلاعات را بصورت کامل وارد نمایید", msg_str.title_msg_buzz)
            Exit Sub
        End If
        If txt_tozihat.Text = "" Then
            txt_tozihat.Text = "*سند اصلاح شده*"
        End If
        Try
            Dim id1 As String = lbl_id.Text
            Dim date1 As String = lbl_date.Text
            Dim noe_variz As String = Combo_noe_tarakonesh.Text

            ' Removing the marker before appending it keeps exactly one copy, so saving "note*سند
            ' اصلاح شده*" again leaves it unchanged.
            Dim tozihat As String = Replace(txt_tozihat.Text, "*سند اصلاح شده*", "") & "*سند اصلاح شده*"


            Dim id As String = lbl_id.Text
            Dim mablagh As String
            ' Indexes 0 and 2 store a positive amount and every other index stores a negated one.
            ' The "-" is stripped first because amounts loaded from the grid may already be
            ' negative; for example, "-1,250,000" becomes 1250000, or -1250000 under index 1.
            If Combo_noe_tarakonesh.SelectedIndex = 0 Or Combo_noe_tarakonesh.SelectedIndex = 2 Then
                mablagh = Replace(Replace(Replace(txt_mablagh.Text, ",", ""), "،", ""), "-", "")
            Else
                mablagh = -1 * Replace(Replace(Replace(txt_mablagh.Text, ",", ""), "،", ""), "-", "")
            End If

            Dim ds1 As New DataSet, ds1_cmd As New OleDb.OleDbCommand, ds_da As New OleDb.OleDbDataAdapter

            ' The date and bank id come from labels that the double-click handler fills, so a row
            ' must be loaded before saving; without one, lbl_id is empty and the update fails.
            ds1_cmd.CommandText = "update tbl_variz_bardasht set date_tarakonesh=@date_tarakonesh,mablagh=@mablagh,noe_variz=@noe_variz,tbl_bank_name_id=@tbl_bank_name_id,tozihat=@tozihat where id=@id"
            ds1_cmd.Parameters.Clear()


            ' The parameters are added in placeholder order, with id last to match the WHERE
            ' clause.
            ds1_cmd.Parameters.Add("@date_tarakonesh", OleDb.OleDbType.WChar).Value = date1.ToString


            ds1_cmd.Parameters.Add("@mablagh", OleDb.OleDbType.WChar).Value = mablagh.ToString


            ds1_cmd.Parameters.Add("@noe_variz", OleDb.OleDbType.WChar).Value = noe_variz.ToString

            ds1_cmd.Parameters.Add("@tbl_bank_name_id", OleDb.OleDbType.WChar).Value = lbl_bank_id.Text.ToString

            ds1_cmd.Parameters.Add("@tozihat", OleDb.OleDbType.WChar).Value = tozihat.ToString


            ds1_cmd.Parameters.Add("@id", SqlDbType.Int).Value = id.ToString
            connect()

            ds1_cmd.Connection = con

            con.Open()
            ds1_cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.edit_msg, msg_str.title_msg_info)
            txt_mablagh.Text = ""
            txt_tozihat.Text = ""
            ' The form is reset, and load_data refreshes the grid so that the saved values and
            ' colours appear.
            Combo_noe_tarakonesh.SelectedIndex = 0
            lbl_id.Enabled = True
            load_data()
            lbl_id.Text = ""
            txt_sh_hesab.Text = ""
            lbl_date.Text = ""
            txt_mablagh.Text = ""
            txt_tozihat.Text = ""
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
        End Try
    End Sub

    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        Try
            If txt_mablagh.Text <> "" Then
                ' FormatNumber with 0 digits reinserts the separators. Assigning Text raises this
                ' handler again, and that pass produces the same string, so formatting settles.
                txt_mablagh.Text = FormatNumber(txt_mablagh.Text, 0)
                ' Reassigning Text moves the caret to the start, so it is put back at the end for
                ' continued typing.
                txt_mablagh.SelectionStart = txt_mablagh.TextLength

            Else

            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' This handler is wired to CellDoubleClick. It copies grid columns 1 to 7 of the current row
    ''' into the edit controls; a failure part way, such as a null cell, leaves the fields partly
    ''' filled without any message.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            Dim i As Integer
            i = DataGridView1.CurrentRow.Index
            lbl_id.Text = DataGridView1.Item(1, i).Value
            txt_sh_hesab.Text = DataGridView1.Item(2, i).Value
            lbl_date.Text = DataGridView1.Item(3, i).Value
            ' Setting the amount raises txt_mablagh_TextChanged, which formats it with separators.
            txt_mablagh.Text = DataGridView1.Item(4, i).Value
            ' Setting Text selects the matching combo item, and btn_save reads SelectedIndex from
            ' it to choose the sign.
            Combo_noe_tarakonesh.Text = DataGridView1.Item(5, i).Value
            txt_tozihat.Text = DataGridView1.Item(6, i).Value
            lbl_bank_id.Text = DataGridView1.Item(7, i).Value
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Deletes the record whose id is in lbl_id, which Button1 sets to the selected row.
    ''' </summary>
    Private Sub del()
        ' Any failure is swallowed, so neither the reload nor the success message happens and no
        ' error is shown.
        Try
            Dim ds1 As New DataSet, ds1_cmd As New OleDb.OleDbCommand, ds_da As New OleDb.OleDbDataAdapter

            Dim id As String = lbl_id.Text
            ds1_cmd.CommandText = "delete from tbl_variz_bardasht where id=@id"
            ds1_cmd.Parameters.Clear()


            ds1_cmd.Parameters.Add("@id", SqlDbType.Int).Value = id.ToString
            connect()

            ds1_cmd.Connection = con

            con.Open()
            ds1_cmd.ExecuteNonQuery()
            con.Close()
            lbl_id.Enabled = True
            load_data()
            MessageBox.Show(msg_str.del_ok.ToString(), msg_str.title_msg_buzz.ToString)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            ' MsgBox returns 1 (MsgBoxResult.Ok) when OK is pressed; Cancel leaves without
            ' deleting.
            Dim r_msg As Integer = MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz)
            If r_msg = 1 Then
                lbl_id.Text = DataGridView1(1, DataGridView1.CurrentRow.Index).Value

                ' For loan payment rows, the baz_pardakht form is opened for the same id and
                ' loaded. Deletion is refused when its lbl_ghest_sum text is longer than one
                ' character, so "0" allows deletion and "500,000" blocks it.
                If DataGridView1(5, DataGridView1.CurrentRow.Index).Value = "پرداخت وام" Then
                    My.Forms.baz_pardakht.Show()
                    My.Forms.baz_pardakht.lbl_id.Text = DataGridView1(1, DataGridView1.CurrentRow.Index).Value
                    My.Forms.baz_pardakht.load_data()
                    My.Forms.baz_pardakht.load_mande_hesab()
                    If My.Forms.baz_pardakht.lbl_ghest_sum.Text.Length > 1 Then
                        MessageBox.Show("این وام دارای اقساط پرداخت شده میباشد و قادر به حذف آن نمیباشید.ابتدا اقساط این وام را حذف و سپس اقدام به حذف وام نمایید ")
                        ' On refusal the baz_pardakht form stays open; it is closed only on the
                        ' path that deletes.
                        Exit Sub
                    Else
                        My.Forms.baz_pardakht.Close()
                        del()
                    End If

                Else
                    del()
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("حذف نشد", msg_str.title_msg_buzz.ToString, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sorting rebuilds the display rows, which drops the per-row colours.
    ''' </summary>
    Private Sub DataGridView1_Sorted(sender As Object, e As EventArgs) Handles DataGridView1.Sorted
        set_dgv_color()
    End Sub

    ''' <summary>
    ''' Every search control requeries the database on each change, including each keystroke.
    ''' </summary>
    Private Sub combo_s_noe_tarakonesh_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles combo_s_noe_tarakonesh.SelectedIndexChanged
        load_data()
    End Sub

    Private Sub txt_s_id_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_s_id.TextChanged
        load_data()

    End Sub


    Private Sub txt_s_sh_hesab_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_s_sh_hesab.TextChanged
        load_data()

    End Sub

    Private Sub txt_s_moshtari_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_s_moshtari.TextChanged
        load_data()

    End Sub

    Private Sub txt_s_tozih_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_s_tozih.TextChanged
        load_data()

    End Sub

    Private Sub txt_s_mablagh_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_s_mablagh.TextChanged
        load_data()

    End Sub

    Private Sub txt_s_date_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_s_date.TextChanged
        load_data()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim r_msg As Integer = MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz)
        If r_msg = 1 Then
            Dim id_str As String
            ' Each ticked row is deleted with its own command. An error on one row is shown and
            ' the loop continues, and the final success message is shown even if some deletes
            ' failed.
            For i As Integer = 0 To DataGridView1.RowCount - 1
                Try
                    ' Column 0 is the checkbox column; only rows with it ticked are deleted.
                    If DataGridView1(0, i).Value = True Then
                        Dim ds11 As New DataSet, ds11_cmd As New OleDb.OleDbCommand, ds_da11 As New OleDb.OleDbDataAdapter

                        id_str = DataGridView1(1, i).Value
                        ds11_cmd.CommandText = "delete from tbl_variz_bardasht where id=@id"
                        ds11_cmd.Parameters.Clear()
                        ds11_cmd.Parameters.Add("@id", SqlDbType.Int).Value = id_str.ToString
                        connect()
                        ds11_cmd.Connection = con
                        con.Open()
                        ds11_cmd.ExecuteNonQuery()
                        con.Close()
                        lbl_id.Enabled = True

                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message, msg_str.title_msg_buzz.ToString, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Next
            MessageBox.Show(msg_str.del_ok.ToString(), msg_str.title_msg_buzz.ToString)
            load_data()
        End If

    End Sub

    ''' <summary>
    ''' Opens the bank search form and brings it to the front.
    ''' </summary>
    Private Sub btn_bank_Click(sender As System.Object, e As System.EventArgs) Handles btn_bank.Click
        My.Forms.bank_search.Show()
        My.Forms.bank_search.Focus()

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
        ' This handler runs on CellValidated and only ever shows Button2 when the current row is
        ' ticked; unticking does not hide it here.
        If DataGridView1(0, DataGridView1.CurrentRow.Index).Value = True Then
            Button2.Visible = True
        End If

    End Sub
End Class
