''' <summary>
''' Deposits to or withdrawals from many member accounts at once: the accounts ticked in the list get
''' one ledger row each, with the amount typed in their row.
''' </summary>
Public Class variz_bardasht_group
    ''' <summary>
    ''' The table behind the grid, rebuilt by each load_data with two added columns: the tick and
    ''' the amount. CheckBox_hame writes ticks straight into it.
    ''' </summary>
    Dim dt As DataTable

    ' True where one default amount goes to every ticked account (variz_bardasht_group2).
    Protected Overridable ReadOnly Property pishfarz As Boolean
        Get
            ' The base form asks for an amount per row. variz_bardasht_group2 overrides this to
            ' True.
            Return False
        End Get
    End Property

    Private Sub variz_bardasht_group_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        lbl_date.Text = main.lbl_date.Text
        Combo_noe_tarakonesh.SelectedIndex = 0
        ' The default-amount box is shown only when one amount serves every row.
        Label_mablagh.Visible = pishfarz
        txt_mablagh.Visible = pishfarz
        daftar.load_banks(Combo_bank)
        load_data()
    End Sub

    Sub load_data()
        Try
            dt = daftar.hesab_ha(txt_jostoju.Text)
            ' New columns start as DBNull in every row until the call at the end of this method
            ' sets the ticks.
            dt.Columns.Add("entekhab", GetType(Boolean))
            dt.Columns.Add("mablagh_variz", GetType(String))
            DataGridView1.DataSource = dt
            daftar.onvan_ha(DataGridView1)
            For Each column As DataGridViewColumn In DataGridView1.Columns
                ' Only the tick and amount cells can be edited.
                column.ReadOnly = column.Name <> "entekhab" And column.Name <> "mablagh_variz"
            Next
            DataGridView1.Columns("entekhab").HeaderText = "انتخاب"
            DataGridView1.Columns("entekhab").DisplayIndex = 0
            DataGridView1.Columns("mablagh_variz").HeaderText = "مبلغ"
            DataGridView1.Columns("mablagh_variz").Visible = Not pishfarz
            ' This gives every new row the tick state of CheckBox_hame. Without it, CBool on a
            ' DBNull tick in btn_save would throw.
            CheckBox_hame_CheckedChanged(Nothing, Nothing)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub

    Private Sub txt_jostoju_TextChanged(sender As Object, e As EventArgs) Handles txt_jostoju.TextChanged
        ' Each keystroke rebuilds the table, so ticks and typed amounts are lost.
        load_data()
    End Sub

    Private Sub CheckBox_hame_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_hame.CheckedChanged
        For Each satr As DataRow In dt.Rows
            satr("entekhab") = CheckBox_hame.Checked
        Next
    End Sub

    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        daftar.format_mablagh(txt_mablagh)
    End Sub

    Private Function mablagh_satr(satr As DataGridViewRow) As Double
        ' With pishfarz, every row takes txt_mablagh; otherwise the row's own cell.
        Return daftar.adad(If(pishfarz, txt_mablagh.Text, satr.Cells("mablagh_variz").Value.ToString))
    End Function

    ''' <summary>
    ''' Saves nothing unless some account is ticked and every ticked account has an amount, and no
    ''' withdrawal is above its account's balance.
    ''' </summary>
    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        ' EndEdit commits the cell being typed, so its value is counted.
        DataGridView1.EndEdit()
        ' Only rows matching the current search are in the grid, so only those can be saved.
        Dim satr_ha = DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(satr) CBool(satr.Cells("entekhab").Value)).ToArray()
        If satr_ha.Length = 0 Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Exit Sub
        End If
        ' Every ticked row is checked before any is written, so one bad row stops the whole save.
        For Each satr In satr_ha
            Dim sh_hesab As String = satr.Cells("sh_hesab").Value.ToString
            If mablagh_satr(satr) = 0 Then
                MessageBox.Show(daftar.naghes & Environment.NewLine & sh_hesab, msg_str.title_msg_buzz)
                Exit Sub
            ElseIf Combo_noe_tarakonesh.Text = daftar.bardasht And Math.Abs(mablagh_satr(satr)) > daftar.mande(sh_hesab) Then
                MessageBox.Show(daftar.bish_az_mande & Environment.NewLine & sh_hesab, msg_str.title_msg_buzz)
                Exit Sub
            End If
        Next
        Try
            ' Rows are written one at a time; an exception partway leaves the earlier ones in the
            ' ledger.
            For Each satr In satr_ha
                daftar.sabt(satr.Cells("sh_hesab").Value.ToString, lbl_date.Text, mablagh_satr(satr), Combo_noe_tarakonesh.Text, txt_tozihat.Text, Combo_bank.SelectedValue.ToString, satr.Cells("name").Value & " " & satr.Cells("family").Value)
            Next
            daftar.load_mande()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            txt_tozihat.Text = ""
            ' The reload clears the ticks and amounts.
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub
End Class
