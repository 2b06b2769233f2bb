''' <summary>
''' Finds a cheque and sets its state: 'وصول شده' (collected) or 'پاس شده' (passed). A passed
''' cheque's amount goes on the passed-cheques account 19900099000: received cheques in, issued
''' cheques out.
''' </summary>
Public Class cheq_pass
    Private Sub cheq_pass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' The first state in the combo is preselected.
        combo_vaziyat.SelectedIndex = 0
        load_data()
    End Sub

    ''' <summary>
    ''' Cheques not yet passed whose number contains the typed text, by cheque date.
    ''' </summary>
    Private Sub load_data()
        Try
            ' Only 'پاس شده' is excluded, so a collected ('وصول شده') cheque stays listed and can
            ' later be passed. An empty search text matches every cheque number.
            DataGridView1.DataSource = jadval("SELECT * From tbl_cheq where vaziyat<>'پاس شده' and sh_cheq like '%' + @sh_cheq + '%' order by date_cheq", txt_sh_cheq.Text)
            With DataGridView1
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "نوع چک"
                .Columns(2).HeaderText = "شماره چک"
                .Columns(3).HeaderText = "بانک"
                .Columns(4).HeaderText = "تاریخ دریافت"
                .Columns(5).HeaderText = "تاریخ چک"
                .Columns(6).HeaderText = "مبلغ"
                .Columns(7).HeaderText = "توضیحات"
                .Columns(8).HeaderText = "وضعیت"
            End With
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub

    Private Sub txt_sh_cheq_TextChanged(sender As Object, e As EventArgs) Handles txt_sh_cheq.TextChanged
        load_data()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            ' The row comes from CurrentRow, not e.RowIndex; when there is no current row this
            ' throws, and the empty Catch ignores the double-click.
            Dim i As Integer = DataGridView1.CurrentRow.Index
            lbl_id.Text = DataGridView1.Item(0, i).Value
            lbl_cheq.Text = DataGridView1.Item(1, i).Value & " - " & DataGridView1.Item(2, i).Value & " - " & DataGridView1.Item(3, i).Value & " - مبلغ: " & DataGridView1.Item(6, i).Value
            ' Save is enabled only once a cheque is picked and is disabled again after each save.
            btn_save.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Try
            ' The cheque is read before its state changes, to get its type, amount, bank and notes
            ' for the ledger row.
            Dim row As DataRow = jadval("SELECT * From tbl_cheq where id=@id", lbl_id.Text).Rows(0)
            ejra("update tbl_cheq set vaziyat=@vaziyat where id=@id", combo_vaziyat.Text, lbl_id.Text)
            If combo_vaziyat.Text = "پاس شده" Then
                ' Worked example: a received cheque of "2,000,000" gives +2000000 as a deposit
                ' (daftar.variz), and an issued one gives -2000000 as a withdrawal
                ' (daftar.bardasht). The commas are removed first because Val stops at the first
                ' comma and would give 2.
                Dim daryafti As Boolean = row("noe_cheq") = "دریافتی"
                ejra("INSERT into tbl_variz_bardasht (sh_hesab,date_tarakonesh,mablagh,noe_variz,tozihat,tbl_bank_name_id,moshtari) values (@sh_hesab,@date_tarakonesh,@mablagh,@noe_variz,@tozihat,@tbl_bank_name_id,@moshtari)",
                        "19900099000", main.lbl_date.Text, If(daryafti, 1, -1) * Val(Replace(row("mablagh"), ",", "")), If(daryafti, daftar.variz, daftar.bardasht),
                        "چک " & row("noe_cheq") & " شماره " & row("sh_cheq") & " بانک " & row("bank"), "1", row("tozihat"))
                ' Only a passed cheque adds a ledger row, so only then are main and main2 asked to
                ' reload their fund balance.
                main.load_mande_sandoogh()
                main2.load_mande_sandoogh()
            End If
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            lbl_id.Text = ""
            lbl_cheq.Text = ""
            btn_save.Enabled = False
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
        End Try
    End Sub
End Class
