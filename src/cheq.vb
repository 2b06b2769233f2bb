''' <summary>
''' Registers received (دریافتی) and issued (صادره) cheques in tbl_cheq; a new cheque is open
''' (vaziyat '-') until cheq_pass sets its state.
''' </summary>
Public Class cheq
    Private Sub cheq_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' Index 0 preselects the first cheque type, so a new cheque always has a type. The receive
        ' date starts at the program's current date.
        combo_noe_cheq.SelectedIndex = 0
        txt_date_daryaft.Text = main.lbl_date.Text
        load_data()
    End Sub

    ''' <summary>
    ''' The latest 30 cheques.
    ''' </summary>
    Private Sub load_data()
        Try
            ' Newest first by id, so a cheque just saved appears at the top.
            DataGridView1.DataSource = jadval("SELECT top 30 * From tbl_cheq order by id desc")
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

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        ' Both the Latin "," and the Persian "،" group separators are stripped, and the cleaned
        ' text is what gets stored; for example, "1,500,000" is saved as "1500000".
        Dim mablagh As String = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "")
        ' Both masked dates must be typed in full; a date still missing its day fails
        ' MaskCompleted.
        If txt_sh_cheq.Text = "" Or txt_bank.Text = "" Or Val(mablagh) <= 0 Or Not txt_date_cheq.MaskCompleted Or Not txt_date_daryaft.MaskCompleted Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            ' vaziyat is written as '-', the open state. cheq_pass keeps listing the cheque until
            ' its state becomes 'پاس شده'.
            ejra("INSERT into tbl_cheq (noe_cheq,sh_cheq,bank,date_daryaft,date_cheq,mablagh,tozihat,vaziyat) values (@noe_cheq,@sh_cheq,@bank,@date_daryaft,@date_cheq,@mablagh,@tozihat,'-')",
                    combo_noe_cheq.Text, txt_sh_cheq.Text, txt_bank.Text, txt_date_daryaft.Text, txt_date_cheq.Text, mablagh, If(txt_tozihat.Text = "", "-", txt_tozihat.Text))
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            ' The bank and both dates stay filled, so several cheques from one bank can be entered
            ' one after another.
            txt_sh_cheq.Text = ""
            txt_mablagh.Text = ""
            txt_tozihat.Text = ""
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
        End Try
    End Sub

    ''' <summary>
    ''' The receipt of the cheque saved last (rep_cheq).
    ''' </summary>
    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        rep_cheq.Show()
        rep_cheq.Focus()
    End Sub

    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        Try
            ' Regroups the digits on each keystroke. Text that is not a number makes FormatNumber
            ' throw, and the empty Catch leaves it as typed.
            txt_mablagh.Text = FormatNumber(txt_mablagh.Text, 0)
            ' Replacing Text moves the caret, so it is put back at the end to keep typing after
            ' the last digit.
            txt_mablagh.SelectionStart = txt_mablagh.TextLength
        Catch ex As Exception
        End Try
    End Sub
End Class
