''' <summary>
''' Repays a loan picked in vam_search: a positive 'بازپرداخت قسط' row whose sh_hesab is the loan's
''' id. eslahe_kol sets only lbl_id, so load_data and load_mande_hesab work from it alone.
''' </summary>
Public Class baz_pardakht
    Private Sub baz_pardakht_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub

    Private Sub btn_search_Click(sender As Object, e As EventArgs) Handles btn_search.Click
        ' A fresh picker, so loans settled since it was last shown are gone from its list.
        vam_search.Dispose()
        vam_search.Show()
    End Sub

    Public Sub load_sh_tel()
        lbl_tel.Text = mobile(lbl_sh_moshtari.Text)
    End Sub

    ''' <summary>
    ''' The member's mobile numbers (tbl_moshtari_mobile), "-" when there are none.
    ''' </summary>
    Public Shared Function mobile(moshtari_id As String) As String
        mobile = "-"
        Try
            For Each row As DataRow In jadval("SELECT mobile From tbl_moshtari_mobile where moshtari_id=@moshtari_id", moshtari_id).Rows
                mobile = If(mobile = "-", "", mobile & " - ") & row(0)
            Next
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' The loan's repayments; lbl_ghest_sum is their total ("0" when there are none).
    ''' </summary>
    Public Sub load_data()
        Try
            Dim table As DataTable = jadval("SELECT * From tbl_variz_bardasht where sh_hesab=@sh_hesab and noe_variz='بازپرداخت قسط' order by id", lbl_id.Text)
            lbl_ghest_sum.Text = FormatNumber(jam_ghest(lbl_id.Text), 0)
            DataGridView1.DataSource = table
            With DataGridView1
                .Columns(1).Visible = False
                .Columns(4).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(0).HeaderText = "شناسه"
                .Columns(2).HeaderText = "تاریخ"
                .Columns(3).HeaderText = "مبلغ"
                .Columns(5).HeaderText = "توضیحات"
                .Columns(5).Width = 300
            End With
        Catch ex As Exception
        End Try
    End Sub

    Public Sub load_mande_hesab()
        Try
            lbl_vaziyat.Text = vam(lbl_id.Text)("tozihat")
            lbl_mande.Text = FormatNumber(mande_vam(lbl_id.Text), 0)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' What is still owed on the loan: its amount less every repayment.
    ''' </summary>
    Public Shared Function mande_vam(vam_id As String) As Double
        Return -vam(vam_id)("mablagh") - jam_ghest(vam_id)
    End Function

    Public Shared Function vam(vam_id As String) As DataRow
        Return jadval("SELECT * From tbl_variz_bardasht where id=@id and noe_variz='پرداخت وام'", vam_id).Rows(0)
    End Function

    Public Shared Function jam_ghest(vam_id As String) As Double
        Return Val(jadval("SELECT sum(mablagh) From tbl_variz_bardasht where sh_hesab=@sh_hesab and noe_variz='بازپرداخت قسط'", vam_id).Rows(0)(0).ToString)
    End Function

    ''' <summary>
    ''' Writes a repayment of the loan, marks its instalments paid in due-date order as far as the
    ''' repayments cover them, and marks the loan 'تسویه شده' (settled) once nothing is owed.
    ''' </summary>
    Public Shared Sub sabt(vam_id As String, mablagh As Double, tozihat As String, moshtari As String)
        ejra("INSERT into tbl_variz_bardasht (sh_hesab,date_tarakonesh,mablagh,noe_variz,tozihat,tbl_bank_name_id,moshtari) values (@sh_hesab,@date_tarakonesh,@mablagh,@noe_variz,@tozihat,@tbl_bank_name_id,@moshtari)",
                vam_id, main.lbl_date.Text, mablagh, "بازپرداخت قسط", tozihat, "1", moshtari)
        Dim jam As Double = jam_ghest(vam_id)
        Dim aghsat As DataTable = jadval("SELECT * From tbl_daftar_aghsat where tbl_variz_bardasht_id=@id order by date_sarresid, id", vam_id)
        Dim pardakht_shode As Double = 0
        For Each ghest As DataRow In aghsat.Rows
            If ghest("vaziyat_pardakht") = "پرداخت شده" Then pardakht_shode += ghest("ghest_mablagh")
        Next
        For Each ghest As DataRow In aghsat.Rows
            If ghest("vaziyat_pardakht") <> "پرداخت شده" And pardakht_shode + ghest("ghest_mablagh") <= jam Then
                ejra("update tbl_daftar_aghsat set vaziyat_pardakht='پرداخت شده', date_pardakht=@date_pardakht where id=@id", main.lbl_date.Text, ghest("id"))
                pardakht_shode += ghest("ghest_mablagh")
            End If
        Next
        Dim vam_row As DataRow = vam(vam_id)
        If -vam_row("mablagh") <= jam And InStr(vam_row("tozihat"), "تسویه شده") = 0 Then
            ejra("update tbl_variz_bardasht set tozihat=@tozihat where id=@id", If(vam_row("tozihat") = "-", "", vam_row("tozihat") & " - ") & "تسویه شده", vam_id)
        End If
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Dim mablagh As Double = Val(Replace(Replace(txt_mablagh.Text, ",", ""), "،", ""))
        If lbl_id.Text = "" Or mablagh <= 0 Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            If mablagh > mande_vam(lbl_id.Text) Then
                MessageBox.Show("مبلغ بیشتر از مانده وام میباشد" & Environment.NewLine & " مانده وام  " & lbl_mande.Text & "  ریال میباشد ", msg_str.title_msg_buzz)
                Exit Sub
            End If
            sabt(lbl_id.Text, mablagh, If(txt_tozihat.Text = "", "-", txt_tozihat.Text), lbl_name_family.Text)
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            txt_mablagh.Text = ""
            txt_tozihat.Text = ""
            load_data()
            load_mande_hesab()
            main.load_mande_sandoogh()
            main2.load_mande_sandoogh()
            main2.load_mande_vam()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
        End Try
    End Sub

    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        Try
            txt_mablagh.Text = FormatNumber(txt_mablagh.Text, 0)
            txt_mablagh.SelectionStart = txt_mablagh.TextLength
        Catch ex As Exception
        End Try
    End Sub
End Class
