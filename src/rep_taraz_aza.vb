' Shows a balance report for the customer whose id is in lbl_moshtari_id. load_data runs three
' queries on tbl_variz_bardasht, binds each result to its own grid and sums the mablagh values
' into TextBox1, TextBox2 and TextBox4. The third query is built from the id column that the
' second query loads into DataGridView2, so the blocks must run in this order. The three totals
' are added into txt_taraz, which is coloured by its sign, and TextBox2 plus TextBox4 go into
' txt_mande_vam. Printing draws the form itself onto the page.
Imports System.Data.OleDb

Public Class rep_taraz_aza
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The search form is shown without waiting; load_data takes the customer id from
        ' lbl_moshtari_id, not from this handler.
        moshtari_search.Show()
    End Sub
    Public Sub load_data()
        Dim daramad_varizi As Double
        Dim mande_vam_che As Double
        Dim var_vam_che As Double
        Try
            ''variz be hesab
            Dim adp As New OleDbDataAdapter
            Dim ds As New DataSet
            ' The label text is converted to Integer implicitly, so text that is empty or not a
            ' number throws, and the Catch below sets TextBox1 to 0.
            Dim shaks_id As Integer = lbl_moshtari_id.Text

            ' These build nine account prefixes, each a leading digit 1 to 9 followed by the id;
            ' for id 42 they are 100042 through 900042. The id stays a clean suffix only while it
            ' is below 100000.
            Dim id_1 As Integer = 100000 + shaks_id
            Dim id_2 As Integer = 200000 + shaks_id
            Dim id_3 As Integer = 300000 + shaks_id
            Dim id_4 As Integer = 400000 + shaks_id
            Dim id_5 As Integer = 500000 + shaks_id
            Dim id_6 As Integer = 600000 + shaks_id
            Dim id_7 As Integer = 700000 + shaks_id
            Dim id_8 As Integer = 800000 + shaks_id
            Dim id_9 As Integer = 900000 + shaks_id

            ' OleDb binds parameters by position, not by name, so the nine Add calls below must
            ' follow the order of the placeholders in this text.
            Dim str As String = "SELECT sh_hesab,mablagh FROM tbl_variz_bardasht where (((tbl_variz_bardasht.sh_hesab) Like @sh_hesab1 +'%') or ((tbl_variz_bardasht.sh_hesab) Like @sh_hesab2 +'%') or ((tbl_variz_bardasht.sh_hesab) Like @sh_hesab3 +'%') or ((tbl_variz_bardasht.sh_hesab) Like @sh_hesab4 +'%') or ((tbl_variz_bardasht.sh_hesab) Like @sh_hesab5 +'%') or ((tbl_variz_bardasht.sh_hesab) Like @sh_hesab6 +'%') or ((tbl_variz_bardasht.sh_hesab) Like @sh_hesab7 +'%') or ((tbl_variz_bardasht.sh_hesab) Like @sh_hesab8 +'%') or ((tbl_variz_bardasht.sh_hesab) Like @sh_hesab9 +'%')) "
            Using con As New OleDbConnection(connectiondb.con_str)
                Dim cmd As New OleDbCommand(str, con)
                cmd.Parameters.Add("@sh_hesab1", OleDbType.WChar).Value = id_1.ToString()
                cmd.Parameters.Add("@sh_hesab2", OleDbType.WChar).Value = id_2.ToString()
                cmd.Parameters.Add("@sh_hesab3", OleDbType.WChar).Value = id_3.ToString()
                cmd.Parameters.Add("@sh_hesab4", OleDbType.WChar).Value = id_4.ToString()
                cmd.Parameters.Add("@sh_hesab5", OleDbType.WChar).Value = id_5.ToString()
                cmd.Parameters.Add("@sh_hesab6", OleDbType.WChar).Value = id_6.ToString()
                cmd.Parameters.Add("@sh_hesab7", OleDbType.WChar).Value = id_7.ToString()
                cmd.Parameters.Add("@sh_hesab8", OleDbType.WChar).Value = id_8.ToString()
                cmd.Parameters.Add("@sh_hesab9", OleDbType.WChar).Value = id_9.ToString()
                adp.SelectCommand = cmd

                adp.SelectCommand.Connection = con
                con.Open()
                ds.Clear()
                adp.Fill(ds, "tbl_variz_bardasht")
                DataGridView1.DataSource = ds
                DataGridView1.DataMember = ("tbl_variz_bardasht")
                con.Close()
                ' Each row's column 1 (mablagh) is converted from string to Double as it is added;
                ' rows of 500 and -200 give 300.
                For i = 0.0 To (DataGridView1.RowCount - 1)
                    daramad_varizi += DataGridView1.Rows(i).Cells(1).Value.ToString()
                    TextBox1.Text = daramad_varizi
                Next i

            End Using
            ' With no rows the loop never writes TextBox1, so it is set to 0 here so the CDbl
            ' calls at the end still parse.
            If DataGridView1.RowCount = 0 Then TextBox1.Text = 0
            ''vam
        Catch ex As Exception
            ' On any failure the total becomes 0, so the balance below can still be computed from
            ' the other totals.
            TextBox1.Text = 0
            MessageBox.Show(ex.Message)
        End Try
        Try

            Dim mande_vam As New OleDbDataAdapter
            Dim ds_vam As New DataSet
            Dim shaks_id As Integer = lbl_moshtari_id.Text


            ' Like without a wildcard matches only sh_hesab equal to the id. id is selected first
            ' so that column 0 of DataGridView2 holds the row ids the third query needs.
            Dim str2 As String = "SELECT id,sh_hesab,mablagh FROM tbl_variz_bardasht where ((tbl_variz_bardasht.sh_hesab) Like @sh_hesab and noe_variz='پرداخت وام' )"
            Using con2 As New OleDbConnection(connectiondb.con_str)
                Dim cmd2 As New OleDbCommand(str2, con2)

                cmd2.Parameters.Add("@sh_hesab", OleDbType.WChar).Value = shaks_id.ToString()
                mande_vam.SelectCommand = cmd2


                mande_vam.SelectCommand.Connection = con2
                con2.Open()
                ds_vam.Clear()

                mande_vam.Fill(ds_vam, "tbl_variz_bardasht")
                DataGridView2.DataSource = ds_vam
                DataGridView2.DataMember = ("tbl_variz_bardasht")
                con2.Close()

                ''tartib dadn dataview ha
                For i = 0.0 To (DataGridView2.RowCount - 1)

                    ' Column 2 is mablagh because id and sh_hesab come before it in the select
                    ' list.
                    mande_vam_che += DataGridView2.Rows(i).Cells(2).Value.ToString()
                    TextBox2.Text = mande_vam_che
                Next i

            End Using
            If DataGridView2.RowCount = 0 Then TextBox2.Text = 0
        Catch ex As Exception
            TextBox2.Text = 0
            MessageBox.Show(ex.Message)
        End Try
        ''vam qest

        Try
            ' This fixed first term gives the OR chain a valid start even when DataGridView2 has
            ' no rows. Each row then appends one "?" term; rows with ids 7 and 9 add two terms,
            ' bound to 7 and then 9.
            Dim select_sanadhaye_vam_str As String = " (noe_variz='بازپرداخت قسط' and sh_hesab = 0)"
            Dim vam_ids As New List(Of Object)
            For i = 0 To (DataGridView2.RowCount - 1)
                Dim somoon_vam_id As Object = DataGridView2(0, i).Value
                select_sanadhaye_vam_str += " or (noe_variz='بازپرداخت قسط' and sh_hesab = ?)"
                vam_ids.Add(somoon_vam_id)
            Next
            Dim mande_vam_ghsat As New OleDbDataAdapter
            Dim ds_vam_ghsat As New DataSet
            Dim shaks_id As Integer = lbl_moshtari_id.Text

            Dim str2 As String = "SELECT id,sh_hesab,mablagh,noe_variz FROM tbl_variz_bardasht where " + select_sanadhaye_vam_str
            Using con2 As New OleDbConnection(connectiondb.con_str)
                Dim cmd2 As New OleDbCommand(str2, con2)
                For Each vam_id As Object In vam_ids
                    ' The "?" placeholders are positional, so the values are added in the same
                    ' order as the terms were appended.
                    cmd2.Parameters.AddWithValue("?", vam_id)
                Next
                mande_vam_ghsat.SelectCommand = cmd2


                mande_vam_ghsat.SelectCommand.Connection = con2
                con2.Open()
                ds_vam_ghsat.Clear()
                mande_vam_ghsat.Fill(ds_vam_ghsat, "tbl_variz_bardasht")
                DataGridView3.DataSource = ds_vam_ghsat
                DataGridView3.DataMember = ("tbl_variz_bardasht")
                con2.Close()
                ''tartib dadn dataview ha

                For i = 0.0 To (DataGridView3.RowCount - 1)

                    var_vam_che += DataGridView3.Rows(i).Cells(2).Value.ToString()
                    TextBox4.Text = var_vam_che

                Next i
            End Using
            ' An empty result leaves the total unwritten by the loop, so 0 is set explicitly.
            If DataGridView3.RowCount = 0 Then TextBox4.Text = 0
        Catch ex As Exception
            TextBox4.Text = 0
            MessageBox.Show(ex.Message)
        End Try

        ''taraz mali
        Dim var_be_hesab As Double
        Dim mande_vam_jam As Double
        Dim var_qest As Double
        var_be_hesab = CDbl(TextBox1.Text)
        mande_vam_jam = CDbl(TextBox2.Text)
        var_qest = CDbl(TextBox4.Text)
        ' The three totals are summed; for example, 1000 + (-3000) + 1500 gives -500, which turns
        ' the box salmon. This assignment fires txt_taraz.TextChanged, which reformats the text
        ' before the sign test reads it back as a number.
        txt_taraz.Text = var_be_hesab + mande_vam_jam + var_qest

        If (txt_taraz.Text < 0) Then
            txt_taraz.BackColor = Color.LightSalmon
        Else
            txt_taraz.BackColor = Color.GreenYellow

        End If
        'mande kol vam
        Dim mande_vam_davat As Double


        mande_vam_davat = CDbl(TextBox2.Text)
        var_qest = CDbl(TextBox4.Text)
        ' The remaining loan is the sum of the loan rows in TextBox2 and the installment rows in
        ' TextBox4, read again from the boxes after the earlier blocks filled them.
        txt_mande_vam.Text = mande_vam_davat + var_qest

    End Sub

    Private Sub rep_taraz_aza_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' The report date comes from the main form's date label.
        Label9.Text = "تاریخ:" + main.lbl_date.Text
    End Sub

    Private Sub TextBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_taraz.TextChanged

        ' FormatNumber with 0 digits rounds to a whole number with digit grouping; this runs on
        ' every change, including the one made by load_data.
        txt_taraz.Text = FormatNumber(txt_taraz.Text, 0)

    End Sub


    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The border and both buttons are hidden, so the bitmap shows only the report. Each page
        ' is a snapshot of the form at full size drawn from the page's top-left corner, after
        ' which the window is restored.
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Button2.Visible = False
        Button1.Visible = False
        Using bmp As New Bitmap(Me.Width, Me.Height)
            Me.DrawToBitmap(bmp, New Rectangle(0, 0, Me.Width, Me.Height))
            e.Graphics.DrawImage(bmp, New Point(0, 0))
        End Using
        Me.FormBorderStyle = FormBorderStyle.SizableToolWindow
        Button2.Visible = True
        Button1.Visible = True
    End Sub

    Private Sub btn_print_click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        Dim Prv As New PrintDialog
        Prv.Document = PrintDocument1
        ' PrintDocument1.Print is called only when the user confirms the dialog, and it raises
        ' PrintPage to draw the page.
        If Prv.ShowDialog() = DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub
End Class
