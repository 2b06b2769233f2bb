''' <summary>
''' Pays out a loan to the member picked in moshtari_search: the loan row (negative, sh_hesab =
''' member id), its monthly instalments in tbl_daftar_aghsat, the fee row and the guarantors.
''' </summary>
Public Class vam_pardakht
    Private Sub vam_pardakht_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        txt_date.Text = main.lbl_date.Text
    End Sub

    Private Sub btn_moshtari_Click(sender As Object, e As EventArgs) Handles btn_moshtari.Click
        moshtari_search.Show()
        moshtari_search.Focus()
    End Sub

    ''' <summary>
    ''' The member's loans, newest first.
    ''' </summary>
    Public Sub load_data()
        Try
            DataGridView1.DataSource = jadval("SELECT * From tbl_variz_bardasht where sh_hesab=@sh_hesab and noe_variz='پرداخت وام' order by id desc", lbl_moshtari_id.Text)
            With DataGridView1
                .Columns(1).Visible = False
                .Columns(4).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(0).HeaderText = "شماره وام"
                .Columns(2).HeaderText = "تاریخ"
                .Columns(3).HeaderText = "مبلغ"
                .Columns(5).HeaderText = "توضیحات"
                .Columns(5).Width = 300
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Due date of the instalment n months after the loan date, in the Persian calendar; a day past
    ''' the month's end falls on its last day (1402/11/30 plus one month is 1402/12/29).
    ''' </summary>
    Private Function sarresid(tarikh As String, n As Integer) As String
        Dim p As New Globalization.PersianCalendar
        Dim part() As String = tarikh.Split("/"c)
        Dim d As Date = p.AddMonths(p.ToDateTime(part(0), part(1), part(2), 0, 0, 0, 0), n)
        Return Format(p.GetYear(d), "0000") & "/" & Format(p.GetMonth(d), "00") & "/" & Format(p.GetDayOfMonth(d), "00")
    End Function

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Dim mablagh As Double = Val(Replace(Replace(txt_mablagh.Text, ",", ""), "،", ""))
        Dim karmozd As Double = Val(Replace(Replace(txt_karmozd.Text, ",", ""), "،", ""))
        Dim tedad As Integer = Val(txt_tedad.Text)
        If lbl_moshtari_id.Text = "" Or mablagh <= 0 Or tedad < 1 Or karmozd < 0 Or Not txt_date.MaskCompleted Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            Dim tarikh As String = txt_date.Text
            Dim moshtari As String = lbl_moshtari_moshakhasat.Text
            Dim insert As String = "INSERT into tbl_variz_bardasht (sh_hesab,date_tarakonesh,mablagh,noe_variz,tozihat,tbl_bank_name_id,moshtari) values (@sh_hesab,@date_tarakonesh,@mablagh,@noe_variz,@tozihat,@tbl_bank_name_id,@moshtari)"
            ' An empty note is saved as "-": vam_search's "not settled" filter drops NULL notes.
            ejra(insert, lbl_moshtari_id.Text, tarikh, -mablagh, "پرداخت وام", If(txt_tozihat.Text = "", "-", txt_tozihat.Text), "1", moshtari)
            lbl_vam_no.Text = jadval("SELECT max(id) From tbl_variz_bardasht where sh_hesab=@sh_hesab and noe_variz='پرداخت وام'", lbl_moshtari_id.Text).Rows(0)(0)
            ' Equal monthly instalments in whole rials; the last takes the remainder, so they sum to the loan.
            Dim ghest As Double = Int(mablagh / tedad)
            For i As Integer = 1 To tedad
                ejra("INSERT into tbl_daftar_aghsat (tbl_variz_bardasht_id,date_sarresid,ghest_mablagh,date_pardakht,tozihat,vaziyat_pardakht) values (@tbl_variz_bardasht_id,@date_sarresid,@ghest_mablagh,'-',@tozihat,'پرداخت نشده')",
                        lbl_vam_no.Text, sarresid(tarikh, i), If(i = tedad, mablagh - ghest * (tedad - 1), ghest), "قسط " & i & " از " & tedad)
            Next
            ' The fee is the fund's income (special account 19900098000); rep_karmozd finds it by its note.
            If karmozd > 0 Then ejra(insert, daftar.hesab_sandogh, tarikh, karmozd, daftar.variz, "کارمزد وام شماره " & lbl_vam_no.Text, "1", moshtari)
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            btn_save.Enabled = False
            btn_zamen.Enabled = True
            load_data()
            main.load_mande_sandoogh()
            main2.load_mande_sandoogh()
            main2.load_mande_vam()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a guarantor to the loan just saved (lbl_vam_no).
    ''' </summary>
    Private Sub btn_zamen_Click(sender As Object, e As EventArgs) Handles btn_zamen.Click
        If txt_zamen_name.Text = "" Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            ejra("INSERT into tbl_zamen (tbl_variz_bardasht_id,zamen_name,sh_hesab_zamen,tozihat) values (@tbl_variz_bardasht_id,@zamen_name,@sh_hesab_zamen,@tozihat)",
                    lbl_vam_no.Text, txt_zamen_name.Text, Val(txt_zamen_hesab.Text), "-")
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            txt_zamen_name.Text = ""
            txt_zamen_hesab.Text = ""
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
        End Try
    End Sub

    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged, txt_karmozd.TextChanged
        Try
            sender.Text = FormatNumber(sender.Text, 0)
            sender.SelectionStart = sender.TextLength
        Catch ex As Exception
        End Try
    End Sub
End Class
