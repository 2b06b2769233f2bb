''' <summary>
''' The miscellaneous-money box, kept apart from the ledger in tbl_sandoogh_motofareghe. A row's
''' noe_tarakonesh is the ledger's deposit or withdrawal text and its mablagh is signed as in the
''' ledger, so the box's balance is the sum of mablagh.
''' </summary>
Public Class motofareghe

    Private Sub motofareghe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        lbl_date.Text = main.lbl_date.Text
        Combo_noe_tarakonesh.SelectedIndex = 0
        load_data()
    End Sub

    Sub load_data()
        Try
            Dim dt = daftar.jadval("SELECT * FROM tbl_sandoogh_motofareghe ORDER BY id DESC"), mande As Double = 0
            For Each satr As DataRow In dt.Rows
                mande += daftar.adad(satr("mablagh").ToString)
            Next
            DataGridView1.DataSource = dt
            daftar.onvan_ha(DataGridView1)
            lbl_mande.Text = FormatNumber(mande, 0)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub

    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        daftar.format_mablagh(txt_mablagh)
    End Sub

    ''' <summary>
    ''' Refuses an empty amount and a withdrawal above the box's balance.
    ''' </summary>
    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Dim mablagh As Double = daftar.adad(txt_mablagh.Text)
        If mablagh = 0 Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
        ElseIf Combo_noe_tarakonesh.Text = daftar.bardasht And Math.Abs(mablagh) > daftar.adad(lbl_mande.Text) Then
            MessageBox.Show(daftar.bish_az_mande, msg_str.title_msg_buzz)
        Else
            Try
                daftar.ejra("INSERT into tbl_sandoogh_motofareghe (date_variz,mablagh,noe_tarakonesh,tozihat) values (@date_variz,@mablagh,@noe_tarakonesh,@tozihat)",
                            lbl_date.Text, daftar.ba_alamat(mablagh, Combo_noe_tarakonesh.Text), Combo_noe_tarakonesh.Text, If(Trim(txt_tozihat.Text) = "", "-", txt_tozihat.Text))
                MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
                txt_mablagh.Text = ""
                txt_tozihat.Text = ""
                load_data()
            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            End Try
        End If
    End Sub

    ' Deletes the row selected in the list.
    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' 1 is the OK result of MsgBox.
        If MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz) = 1 Then
            Try
                daftar.ejra("delete from tbl_sandoogh_motofareghe where id=@id", DataGridView1.CurrentRow.Cells("id").Value)
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_buzz)
                load_data()
            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            End Try
        End If
    End Sub
End Class
