''' <summary>
''' What the deposit and withdrawal forms share: the ledger row they write into tbl_variz_bardasht (its
''' noe_variz text gives the sign, as in eslahe_kol), account balances, the member accounts, the fund's
''' bank accounts, the amount box and the dashboard refresh after a save.
''' </summary>
Module daftar
    Public Const variz As String = "واریز به حساب"
    Public Const bardasht As String = "برداشت از حساب"
    Public Const hesab_sandogh As String = "19900098000"
    Public Const naghes As String = "لطفا اطلاعات را بصورت کامل وارد نمایید"
    Public Const bish_az_mande As String = "مبلغ درخواستی از موجودی حساب بیشتر می باشد"

    ' Values bind to the @markers in order, as OLE DB binds by position.
    Private Function command(sql As String, values() As Object) As OleDb.OleDbCommand
        Dim cmd As New OleDb.OleDbCommand(sql, New OleDb.OleDbConnection(connectiondb.con_str))
        For Each value In values
            cmd.Parameters.Add("@value", OleDb.OleDbType.WChar).Value = value.ToString
        Next
        Return cmd
    End Function

    Public Function jadval(sql As String, ParamArray values() As Object) As DataTable
        Dim da As New OleDb.OleDbDataAdapter, dt As New DataTable
        da.SelectCommand = command(sql, values)
        da.Fill(dt)
        Return dt
    End Function

    Public Sub ejra(sql As String, ParamArray values() As Object)
        Dim cmd = command(sql, values)
        cmd.Connection.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            cmd.Connection.Close()
        End Try
    End Sub

    ' A withdrawal is stored negative and a deposit positive, whatever sign was typed.
    Public Function ba_alamat(mablagh As Double, noe_variz As String) As Double
        Return If(noe_variz = bardasht, -1, 1) * Math.Abs(mablagh)
    End Function

    ' Writes one ledger row, signed by its type; an empty note is stored as "-". With "text the member
    ' after each transaction" ticked in sms_setting, the account's owner is texted.
    Public Sub sabt(sh_hesab As String, tarikh As String, mablagh As Double, noe_variz As String, tozihat As String, bank_id As String, moshtari As String)
        ejra("INSERT into tbl_variz_bardasht (sh_hesab,date_tarakonesh,mablagh,noe_variz,tozihat,tbl_bank_name_id,moshtari) values (@sh_hesab,@date_tarakonesh,@mablagh,@noe_variz,@tozihat,@tbl_bank_name_id,@moshtari)",
             sh_hesab, tarikh, ba_alamat(mablagh, noe_variz), noe_variz, If(Trim(tozihat) = "", "-", tozihat), bank_id, moshtari)
        If My.Settings.send_tarakonesh_sms = "1" Then payamak(sh_hesab, tarikh, mablagh, noe_variz)
    End Sub

    ' Texts the transaction to the mobiles (tbl_moshtari_mobile) of the member who owns the account,
    ' through the stored panel as send_sms does; a failed send does not stop the transaction.
    Private Sub payamak(sh_hesab As String, tarikh As String, mablagh As Double, noe_variz As String)
        Try
            Dim mobiles = jadval("SELECT tbl_moshtari_mobile.mobile FROM tbl_eftetah INNER JOIN tbl_moshtari_mobile ON tbl_eftetah.moshtari_id = tbl_moshtari_mobile.moshtari_id WHERE tbl_eftetah.sh_hesab=@sh_hesab", sh_hesab).AsEnumerable().Select(Function(row) row(0).ToString).ToArray()
            If mobiles.Length = 0 Then Exit Sub
            Dim matn As String = noe_variz & " " & FormatNumber(Math.Abs(mablagh), 0) & " " & My.Settings.vahed_pool & " - حساب " & sh_hesab & " - تاریخ " & tarikh & " - مانده " & FormatNumber(mande(sh_hesab), 0)
            With jadval("SELECT p_user, p_pass, p_number FROM tbl_sms_panel").Rows(0)
                Call New Webreference.Send().SendSMS(.Item(2).ToString, mobiles, matn, "1", .Item(0).ToString, .Item(1).ToString)
            End With
        Catch ex As Exception
        End Try
    End Sub

    Public Function mande(sh_hesab As String) As Double
        Return adad(jadval("SELECT Sum(mablagh) FROM tbl_variz_bardasht where sh_hesab=@sh_hesab", sh_hesab).Rows(0)(0).ToString)
    End Function

    ''' <summary>
    ''' Member accounts (tbl_eftetah with the member's name) and their balances. The search text is a
    ''' member number, the start of an account number, or part of a name or family name.
    ''' </summary>
    Public Function hesab_ha(jostoju As String) As DataTable
        Return jadval("SELECT tbl_eftetah.sh_hesab, tbl_eftetah.noe_hesab, tbl_moshtari.name, tbl_moshtari.family, tbl_eftetah.moshtari_id, " &
                      "(SELECT Sum(mablagh) FROM tbl_variz_bardasht WHERE tbl_variz_bardasht.sh_hesab = tbl_eftetah.sh_hesab) AS mande " &
                      "FROM tbl_eftetah INNER JOIN tbl_moshtari ON tbl_eftetah.moshtari_id = tbl_moshtari.id " &
                      "WHERE tbl_eftetah.moshtari_id like @id or tbl_eftetah.sh_hesab like @sh_hesab + '%' or tbl_moshtari.name like '%' + @name + '%' or tbl_moshtari.family like '%' + @family + '%' " &
                      "ORDER BY tbl_eftetah.sh_hesab", jostoju, jostoju, jostoju, jostoju)
    End Function

    Public Sub onvan_ha(grid As DataGridView)
        Dim onvan As New Dictionary(Of String, String) From {{"sh_hesab", "شماره حساب"}, {"noe_hesab", "نوع حساب"}, {"name", "نام"}, {"family", "نام خانوادگی"}, {"moshtari_id", "شماره مشتری"}, {"mande", "مانده"}, {"date_tarakonesh", "تاریخ"}, {"date_variz", "تاریخ"}, {"noe_tarakonesh", "نوع تراکنش"}, {"mablagh", "مبلغ"}, {"noe_variz", "نوع تراکنش"}, {"tozihat", "توضیحات"}, {"moshtari", "مشتری"}, {"tbl_bank_name_id", "حساب بانکی"}, {"id", "شناسه"}, {"bank_name", "نام بانک"}, {"bank_hesab_no", "شماره حساب بانک"}}
        For Each column As DataGridViewColumn In grid.Columns
            If onvan.ContainsKey(column.Name) Then column.HeaderText = onvan(column.Name)
            If column.Name = "mande" Or column.Name = "mablagh" Then column.DefaultCellStyle.Format = "N0"
        Next
    End Sub

    Public Sub load_banks(combo As ComboBox)
        combo.DataSource = jadval("SELECT id, bank_name FROM tbl_bank_name ORDER BY id")
        combo.DisplayMember = "bank_name"
        combo.ValueMember = "id"
    End Sub

    ''' <summary>
    ''' The amount as typed, without group separators; 0 when it is empty or not a number.
    ''' </summary>
    Public Function adad(text As String) As Double
        text = Replace(Replace(text, ",", ""), "،", "")
        Return If(IsNumeric(text), CDbl(text), 0)
    End Function

    ' Regroups the digits as they are typed (1500000 becomes 1,500,000) and keeps the caret at the end.
    Public Sub format_mablagh(box As TextBox)
        If IsNumeric(box.Text) Then
            box.Text = FormatNumber(box.Text, 0)
            box.SelectionStart = box.TextLength
        End If
    End Sub

    ' Warns, as eslahe_kol does, when an amount to pay out is more than the fund's balance.
    Public Sub hoshdar_sandogh(mablagh As String)
        If adad(mablagh) > adad(main.lbl_mande.Text) Then
            MessageBox.Show("مبلغ بیشتر از موجودی صندوق میباشد" & Environment.NewLine & Environment.NewLine & " موجودی صندوق  " & main.lbl_mande.Text & "  ریال میباشد ", msg_str.title_msg_buzz)
        End If
    End Sub

    Public Sub load_mande()
        main.load_mande_sandoogh()
        main2.load_mande_sandoogh()
    End Sub
End Module
