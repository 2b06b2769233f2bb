' Moves money between two fund bank accounts by writing a paired withdrawal and deposit into
' tbl_variz_bardasht, and shows the source account's ledger and balance. Toggling CheckBox1
' reloads the source account's rows and sums their amounts into lbl_mande, which Button3_Click
' then uses as the ceiling for the transfer. Both inserts share the form-level connection and one
' transaction, so either both rows are written or neither. Accounts are chosen through
' bank_search, opened by Button1 or Button2 after noting which side was clicked.
Imports System.Data.OleDb
Public Class bank_transfer

    ''' <summary>
    ''' Form-level connection reused by the balance query and both transfer inserts; each user calls
    ''' connect() first so the connection string is set before Open.
    ''' </summary>
    Dim con As New OleDbConnection

    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
   
    Private Sub bank_transfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon

        ' The date copied here is the date stored on both transfer rows.
        lbl_date.Text = main.lbl_date.Text

    End Sub

    ''' <summary>
    ''' Loads every ledger row for the account id in lbl_hesab_id_1, binds them to the grid and
    ''' shows their amount total as the balance. Withdrawals are stored as negative amounts, so a
    ''' plain sum is the balance: rows 500000 and -200000 give 300000. Any exception is swallowed,
    ''' leaving the grid and label as far as they got.
    ''' </summary>
    Sub load_mande_bank()
        Dim adp As OleDbDataAdapter
        Dim ds As DataSet
        Dim cmd As OleDbCommand

        Dim hesab_id As String
        Dim tat As Double
        Try

            ds = New DataSet
            cmd = New OleDbCommand
            adp = New OleDbDataAdapter


            hesab_id = Me.lbl_hesab_id_1.Text

            connect()

            ds.Clear()

            cmd.CommandText = "SELECT * From tbl_variz_bardasht where tbl_bank_name_id=@tbl_bank_name_id"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@tbl_bank_name_id", Data.OleDb.OleDbType.WChar).Value = hesab_id.ToString
            cmd.Connection = con
            adp.SelectCommand = cmd
            adp.SelectCommand.Connection = con
            con.Open()
            adp.Fill(ds, "tbl_variz_bardasht")
            con.Close()
            Me.DataGridView1.DataSource = ds
            Me.DataGridView1.DataMember = "tbl_variz_bardasht"

            ' Columns are addressed by position, so this layout depends on the table's column
            ' order; column 3 is the amount summed below.
            With DataGridView1
                .Columns(0).Visible = False
                .Columns(1).Width = 105
                .Columns(2).Width = 95
                .Columns(3).Width = 145
                .Columns(4).Width = 140
                .Columns(5).Width = 165
                .Columns(6).Visible = False

                .Columns(1).HeaderText = "شماره حساب"
                .Columns(2).HeaderText = "تاریخ"
                .Columns(3).HeaderText = "مبلغ"
                .Columns(4).HeaderText = "نوع تراکنش"
                .Columns(5).HeaderText = "توضیحات"
                .Columns(7).HeaderText = "مشتری"

            End With

            Dim tedad As Double

            ' lbl_mande is set to zero before the loop, so an account with no rows shows a zero
            ' balance.
            Me.lbl_mande.Text = tat
            For tedad = 0 To DataGridView1.RowCount - 1
                ' Late-bound conversion turns the cell text into a Double, so amounts written as
                ' text by Button3_Click add up numerically.
                tat += Me.DataGridView1.Rows(tedad).Cells(3).Value.ToString

                Me.lbl_mande.Text = tat

            Next


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Button3 is usable only while the box is checked, and each toggle re-reads the source balance
    ''' so the limit checked in Button3_Click matches the current ledger.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Button3.Enabled = True
        End If
        If CheckBox1.Checked = False Then
            Button3.Enabled = False
        End If

        load_mande_bank()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Records which side the search form is choosing for, 1 here and 2 in Button2_Click,
        ' before showing it.
        lbl_hesab_select.Text = 1
        bank_search.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        lbl_hesab_select.Text = 2
        bank_search.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim mablagh1 As Double
        Dim mande As Double

        ' Double.TryParse accepts the group separators the TextChanged handler inserts, so
        ' 1,500,000 parses as 1500000. A blank amount or a balance label that is not a number
        ' stops here.
        If Not Double.TryParse(txt_mablagh.Text, mablagh1) OrElse Not Double.TryParse(lbl_mande.Text, mande) Then
            MessageBox.Show("لطفا اطلاعات  را بصورت کامل وارد نمایید", msg_str.title_msg_buzz)
            Exit Sub
        End If

        ' Zero passes; only negative amounts or amounts above the displayed balance are refused.
        ' An account label still reading --- means that side was never chosen.
        If mablagh1 < 0 OrElse mablagh1 > mande Then

            MessageBox.Show("مبلغ درخواستی از موجودی حساب بانک بیشتر می باشد", msg_str.title_msg_buzz)
        ElseIf lbl_hesab_1.Text = "---" Or lbl_hesab_2.Text = "---" Then
            MessageBox.Show("لطفا اطلاعات  را بصورت کامل وارد نمایید", msg_str.title_msg_buzz)
        Else

            ' از حساب کسر ،میشه 
            Dim sh_hesab, date_tarakonesh, noe_variz, tozihat, tbl_bank_name_id, moshtari As String
            Dim mablagh As Double
            Dim ds As DataSet
            Dim adp As OleDbDataAdapter
            Dim cmd As OleDbCommand
            Dim tr As OleDbTransaction = Nothing

            Try

                sh_hesab = "9090909090"
                date_tarakonesh = lbl_date.Text
                noe_variz = "برداشت از حساب"
                tozihat = "انتقال بین حساب های صندوق" & "-" & Txt_tozihat.Text
                tbl_bank_name_id = lbl_hesab_id_1.Text
                moshtari = lbl_hesab_1.Text
                mablagh = txt_mablagh.Text

                ' Negating makes the source row a withdrawal: 1500000 is stored as the text
                ' -1500000, which load_mande_bank subtracts by summing.
                mablagh = -1 * mablagh


                ds = New DataSet
                cmd = New OleDbCommand
                adp = New OleDbDataAdapter

                cmd.CommandText = "INSERT into tbl_variz_bardasht (sh_hesab,date_tarakonesh,mablagh,noe_variz,tozihat,tbl_bank_name_id,moshtari) values (@sh_hesab,@date_tarakonesh,@mablagh,@noe_variz,@tozihat,@tbl_bank_name_id,@moshtari)"
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@sh_hesab", Data.OleDb.OleDbType.WChar).Value = sh_hesab.ToString
                cmd.Parameters.Add("@date_tarakonesh", Data.OleDb.OleDbType.WChar).Value = date_tarakonesh.ToString
                cmd.Parameters.Add("@mablagh", Data.OleDb.OleDbType.WChar).Value = mablagh.ToString
                cmd.Parameters.Add("@noe_variz", Data.OleDb.OleDbType.WChar).Value = noe_variz.ToString
                cmd.Parameters.Add("@tozihat", Data.OleDb.OleDbType.WChar).Value = tozihat.ToString
                cmd.Parameters.Add("@tbl_bank_name_id", Data.OleDb.OleDbType.WChar).Value = tbl_bank_name_id.ToString
                cmd.Parameters.Add("@moshtari", Data.OleDb.OleDbType.WChar).Value = moshtari.ToString
                ' con is shared. The connection string is reset before Open, and the connection
                ' stays open until both inserts are committed or rolled back together.
                connect()
                cmd.Connection = con
                con.Open()
                ' The transaction starts only after Open succeeds; if anything earlier throws, tr
                ' is still Nothing and the Catch skips Rollback.
                tr = con.BeginTransaction()
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()

            Catch ex As Exception
                ' tr.Connection becomes Nothing once a transaction has ended, so this keeps
                ' Rollback from running on a finished transaction.
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                con.Close()
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try

            ' به حساب انتقال می یابد 
            Dim sh_hesab2, date_tarakonesh2, noe_variz2, tozihat2, tbl_bank_name_id2, moshtari2 As String
            Dim mablagh2 As Double
            Dim ds2 As DataSet
            Dim adp2 As OleDbDataAdapter
            Dim cmd2 As OleDbCommand
            Try

                sh_hesab2 = "9090909091"
                date_tarakonesh2 = lbl_date.Text
                noe_variz2 = "واریز به حساب"
                tozihat2 = "انتقال بین حساب های صندوق" & "-" & Txt_tozihat.Text
                tbl_bank_name_id2 = lbl_hesab_id2.Text
                moshtari2 = lbl_hesab_2.Text
                mablagh2 = txt_mablagh.Text


                ds2 = New DataSet
                cmd2 = New OleDbCommand
                adp2 = New OleDbDataAdapter

                cmd2.CommandText = "INSERT into tbl_variz_bardasht (sh_hesab,date_tarakonesh,mablagh,noe_variz,tozihat,tbl_bank_name_id,moshtari) values (@sh_hesab,@date_tarakonesh,@mablagh,@noe_variz,@tozihat,@tbl_bank_name_id,@moshtari)"
                cmd2.Parameters.Clear()
                cmd2.Parameters.Add("@sh_hesab", Data.OleDb.OleDbType.WChar).Value = sh_hesab2.ToString
                cmd2.Parameters.Add("@date_tarakonesh", Data.OleDb.OleDbType.WChar).Value = date_tarakonesh2.ToString
                cmd2.Parameters.Add("@mablagh", Data.OleDb.OleDbType.WChar).Value = mablagh2.ToString
                cmd2.Parameters.Add("@noe_variz", Data.OleDb.OleDbType.WChar).Value = noe_variz2.ToString
                cmd2.Parameters.Add("@tozihat", Data.OleDb.OleDbType.WChar).Value = tozihat2.ToString
                cmd2.Parameters.Add("@tbl_bank_name_id", Data.OleDb.OleDbType.WChar).Value = tbl_bank_name_id2.ToString
                cmd2.Parameters.Add("@moshtari", Data.OleDb.OleDbType.WChar).Value = moshtari2.ToString
                cmd2.Connection = con
                ' Reusing tr ties the deposit to the withdrawal; Commit runs only after both
                ' inserts succeed.
                cmd2.Transaction = tr
                cmd2.ExecuteNonQuery()
                tr.Commit()
                con.Close()
                MessageBox.Show("انتقال وجه با موفقیت صورت گرفت", msg_str.title_msg_info)
                Me.Close()
            Catch ex As Exception
                ' Rolls back the uncommitted withdrawal as well, so a failed deposit leaves
                ' neither row and the form stays open.
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                con.Close()
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reformats the amount with grouping and no decimals on each edit, e.g. 1500 becomes 1,500 and
    ''' 12.6 becomes 13 in a culture using commas, then puts the caret at the end because replacing
    ''' Text moves it. Empty text is skipped; text FormatNumber cannot parse throws and is left as
    ''' typed.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        Try
            If txt_mablagh.Text = "" Then
            Else

                txt_mablagh.Text = FormatNumber(txt_mablagh.Text, 0)
                txt_mablagh.SelectionStart = txt_mablagh.TextLength

            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
