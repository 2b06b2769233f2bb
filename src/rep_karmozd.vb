' Loads tbl_variz_bardasht rows whose tozihat mentions the fee word into DataGridView1 and totals
' their amounts in TextBox1. It then hides some columns and relabels others, and any error is
' shown in a message box.
Imports System.Data.OleDb
Public Class rep_karmozd
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub rep_karmozd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Try
            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet
            Dim sql As String
            ' The % wildcards on both sides match the word anywhere inside tozihat.
            sql = "SELECT * FROM tbl_variz_bardasht where ((tbl_variz_bardasht.tozihat) Like '%'+ 'کارمزد' +'%' )"

            ' This local connection is disposed when the Using block ends.
            Using con As New OleDbConnection(connectiondb.con_str)
                Dim cmd As New OleDbCommand(sql, con)
                da.SelectCommand = cmd
                da.SelectCommand.Connection = (con)
                con.Open()
                ds.Clear()
                da.Fill(ds, "tbl_variz_bardasht")

                DataGridView1.DataSource = ds
                DataGridView1.DataMember = "tbl_variz_bardasht"
                con.Close()

                'محاسبه و نمایش جمع کارمزد
                Dim sum As Double
                ' Each cell in column 3 is converted implicitly from text to Double, so rows of
                ' 1500 and 2500 give 4000. TextBox1 is rewritten on each pass and ends holding the
                ' total.
                For i As Double = 0 To DataGridView1.RowCount - 1
                    sum = sum + DataGridView1.Rows(i).Cells(3).Value.ToString
                    TextBox1.Text = sum
                Next
            End Using

            ' With no rows the loop never runs, so TextBox1 is set to 0 here.
            If DataGridView1.RowCount = 0 Then
                TextBox1.Text = 0
            End If

            ' Column indexes follow the table's column order; a table with fewer than eight
            ' columns throws, and the Catch below reports it.
            With DataGridView1
                .Columns(0).Visible = False
                .Columns(4).Visible = False
                .Columns(6).Visible = False
                .Columns(1).HeaderText = "شماره حساب"
                .Columns(2).HeaderText = "تاریخ"
                .Columns(3).HeaderText = "مبلغ"
                .Columns(5).HeaderText = "توضیحات"
                .Columns(7).HeaderText = "مشتری"
                .Columns(5).Width = 315
                .Columns(1).Width = 125
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
