''' <summary>
''' The instalment book of a loan picked in vam_search: pays the chosen instalment (marks it paid
''' and writes its repayment row) and prints the book (rep_daftarche_ghest).
''' </summary>
Public Class daftarche_aghsat
    ''' <summary>
    ''' Gives the form the main window's icon; nothing else is loaded until a loan is picked in
    ''' vam_search.
    ''' </summary>
    Private Sub daftarche_aghsat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub

    Private Sub btn_search_Click(sender As Object, e As EventArgs) Handles btn_search.Click
        ' Disposing the default instance first means the next reference to vam_search builds a new
        ' form, so the search always opens fresh.
        vam_search.Dispose()
        vam_search.Show()
    End Sub

    Public Sub load_sh_tel()
        ' Reads the phone number through baz_pardakht.mobile, using the member number shown in
        ' lbl_sh_moshtari.
        lbl_tel.Text = baz_pardakht.mobile(lbl_sh_moshtari.Text)
    End Sub

    ''' <summary>
    ''' The loan's instalments by due date; paid ones are shown green.
    ''' </summary>
    Public Sub load_data()
        Try
            ' lbl_vam_no holds the ledger row id of the loan. Instalments are ordered by due date,
            ' then by id, so instalments with the same date keep the order they were entered in.
            ' Any error is swallowed and the grid keeps its previous rows.
            DataGridView1.DataSource = jadval("SELECT * From tbl_daftar_aghsat where tbl_variz_bardasht_id=@tbl_variz_bardasht_id order by date_sarresid, id", lbl_vam_no.Text)
            With DataGridView1
                ' The columns follow the table's own column order, because of SELECT *.
                ' btn_pardakht_Click reads cells 0, 2, 3 and 6 by index, so the table layout and
                ' these indexes must stay in step.
                .Columns(0).Visible = False
                .Columns(1).Visible = False
                .Columns(2).HeaderText = "تاریخ سررسید"
                .Columns(3).HeaderText = "مبلغ قسط"
                .Columns(4).HeaderText = "تاریخ پرداخت"
                .Columns(5).HeaderText = "توضیحات"
                .Columns(6).HeaderText = "وضعیت"
                For Each row As DataGridViewRow In .Rows
                    If row.Cells(6).Value = "پرداخت شده" Then row.DefaultCellStyle.BackColor = Color.GreenYellow
                Next
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btn_pardakht_Click(sender As Object, e As EventArgs) Handles btn_pardakht.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The row index is taken from the grid's current row, so the instalment paid is the
        ' highlighted one, not necessarily the last one clicked.
        Dim i As Integer = DataGridView1.CurrentRow.Index
        If DataGridView1.Item(6, i).Value = "پرداخت شده" Then
            MessageBox.Show("این قسط قبلا پرداخت شده است", msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            ' At most what is still owed on the loan, as baz_pardakht refuses more than its balance.
            Dim mande As Double = baz_pardakht.mande_vam(lbl_vam_no.Text)
            ' When nothing is owed on the loan any more, the payment is refused before anything is
            ' written.
            If mande <= 0 Then
                MessageBox.Show("مبلغ بیشتر از مانده وام میباشد" & Environment.NewLine & " مانده وام  0  ریال میباشد ", msg_str.title_msg_buzz)
                Exit Sub
            End If
            ' Marks the instalment paid with the dashboard's current date (main.lbl_date), matched
            ' by its hidden id in column 0.
            ejra("update tbl_daftar_aghsat set vaziyat_pardakht='پرداخت شده', date_pardakht=@date_pardakht where id=@id", main.lbl_date.Text, DataGridView1.Item(0, i).Value)
            ' The repayment is capped at what remains on the loan. For example, an instalment of
            ' 500,000 with 300,000 still owed writes 300,000. The note is the due-date text, and
            ' the name shown on the form goes with it.
            baz_pardakht.sabt(lbl_vam_no.Text, Math.Min(DataGridView1.Item(3, i).Value, mande), "قسط سررسید " & DataGridView1.Item(2, i).Value, lbl_name_family.Text)
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            load_data()
            ' Reloads the loan's status text from its tozihat, which baz_pardakht keeps up to
            ' date.
            lbl_vaziyat.Text = baz_pardakht.vam(lbl_vam_no.Text)("tozihat")
            ' Both dashboards show the fund balance, and main2 also shows the loan balance, so all
            ' three are refreshed after a repayment.
            main.load_mande_sandoogh()
            main2.load_mande_sandoogh()
            main2.load_mande_vam()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
        End Try
    End Sub

    Private Sub btn_chap_Click(sender As Object, e As EventArgs) Handles btn_chap.Click
        ' Show followed by Focus brings the report to the front even when it is already open.
        rep_daftarche_ghest.Show()
        rep_daftarche_ghest.Focus()
    End Sub
End Class
