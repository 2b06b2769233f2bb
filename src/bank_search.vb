''' <summary>
''' Picks one of the fund's bank accounts for the form that opened it: bank_transfer's source (slot 1
''' in its lbl_hesab_select) or destination (slot 2), or eslahe_kol's bank account. Like the other
''' pickers it fills every visible target, then hides.
''' </summary>
Public Class bank_search

    Private Sub bank_search_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub

    Private Sub bank_search_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged, txt_jostoju.TextChanged
        If Not Visible Then Exit Sub
        Try
            DataGridView1.DataSource = daftar.jadval("SELECT * FROM tbl_bank_name WHERE bank_name like '%' + @bank_name + '%' ORDER BY id", txt_jostoju.Text)
            daftar.onvan_ha(DataGridView1)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub

    ''' <summary>
    ''' A source enables bank_transfer's destination button and loads the source's balance (from 0,
    ''' since load_mande_bank keeps the old figure for an account with no rows); a destination enables
    ''' its transfer box.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Dim id As String = DataGridView1.Rows(e.RowIndex).Cells("id").Value.ToString
        Dim bank_name As String = DataGridView1.Rows(e.RowIndex).Cells("bank_name").Value.ToString
        If bank_transfer.Visible = True Then
            If bank_transfer.lbl_hesab_select.Text = "1" Then
                bank_transfer.lbl_hesab_1.Text = bank_name
                bank_transfer.lbl_hesab_id_1.Text = id
                bank_transfer.Button2.Enabled = True
                bank_transfer.lbl_mande.Text = "0"
                bank_transfer.load_mande_bank()
            Else
                bank_transfer.lbl_hesab_2.Text = bank_name
                bank_transfer.lbl_hesab_id2.Text = id
                bank_transfer.CheckBox1.Enabled = True
            End If
        End If
        If eslahe_kol.Visible = True Then
            eslahe_kol.lbl_bank_id.Text = id
            eslahe_kol.lbl_bank_name.Text = bank_name
        End If
        Me.Hide()
    End Sub
End Class
