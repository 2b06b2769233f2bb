' Builds a balance-style summary of the tbl_variz_bardasht transactions for a date range typed
' into two masked boxes, and can save a screenshot of the form. Clicking Button6 runs seven
' independent queries through the shared connection. Each query sits in its own Try, so a failure
' only shows a message and leaves that label at its reset value of 0. Each result is written as a
' number into a label, the totals are computed from those labels, and only then are all labels
' reformatted. Button1 renders the form to a JPEG and opens it.
Imports System.IO
Imports System.Drawing.Imaging
Public Class rep_taraz_standard
    ''' <summary>
    ''' One connection object is reused by every query in Button6_Click. Each block resets it
    ''' through connect, opens it only for its Fill and closes it again.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection

    ''' <summary>
    ''' Closing first matters because ADO.NET will not change ConnectionString on an open
    ''' connection. It also recovers a connection left open when an earlier block threw between Open
    ''' and Close.
    ''' </summary>
    Private Sub connect()
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub

    ''' <summary>
    ''' The two masked boxes give an inclusive date range, and every figure is recomputed from
    ''' scratch on each click.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Dim tarikh_1 As String
        Dim tarikh_2 As String

        ' An untouched masked box still holds its literal mask characters, which is what this
        ' compares against. The missing bound then becomes "0" or "9999/99/99", strings that sort
        ' below or above any zero-padded date written with the same separators, so that side of
        ' the range is open.
        If TextBox1.Text = "    /  /" Then
            tarikh_1 = 0
        Else
            tarikh_1 = TextBox1.Text

        End If

        If TextBox2.Text = "    /  /" Then
            tarikh_2 = "9999/99/99"
        Else
            tarikh_2 = TextBox2.Text

        End If

        Dim vam As Double
        Dim hazine As Double
        Dim aghsat As Double
        Dim variz_mabda As Double
        Dim bardasht_mabda As Double
        Dim daramad As Double
        lbl_naghd.Text = 0
        lbl_vam.Text = 0
        lbl_hazine.Text = 0
        lbl_variz.Text = 0
        lbl_aghsat.Text = 0
        lbl_bardasht.Text = 0
        lbl_daramad.Text = 0

        'پول نقد صندوق
        Try

            Dim ds As New DataSet()
            Dim com As New OleDb.OleDbCommand
            Dim ad As New OleDb.OleDbDataAdapter
            connect()
            ds.Clear()
            ' Running balance: the sum of every transaction up to the end date, whatever its type.
            ' The start date is not applied here.
            com.CommandText = "SELECT Sum(tbl_variz_bardasht.mablagh) AS SumOfmablagh from tbl_variz_bardasht " & _
                "WHERE date_tarakonesh <= @date2 "
            com.Parameters.Clear()

            com.Parameters.Add("@date2", OleDb.OleDbType.WChar).Value = tarikh_2
            com.Connection = con
            ad.SelectCommand = com
            ad.SelectCommand.Connection = con
            con.Open()
            ' An aggregate without GROUP BY always returns exactly one row, so Rows(0) exists even
            ' when nothing matches.
            ad.Fill(ds, "tbl_variz_bardasht")

            con.Close()
            ' The sum of no rows is NULL: an empty sum counts as 0.
            lbl_naghd.Text = If(IsDBNull(ds.Tables(0).Rows(0).Item(0)), 0, ds.Tables(0).Rows(0).Item(0))

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try

            Dim ds As New DataSet()
            Dim com As New OleDb.OleDbCommand
            Dim ad As New OleDb.OleDbDataAdapter
            connect()
            ds.Clear()
            com.CommandText = "SELECT Sum(tbl_variz_bardasht.mablagh) AS SumOfmablagh from tbl_variz_bardasht " & _
                "WHERE (((tbl_variz_bardasht.noe_variz)='پرداخت وام')) and date_tarakonesh between @date1 and @date2"
            com.Parameters.Clear()
            ' OleDb binds parameters by position, not by name, so @date1 and @date2 must be added
            ' in the order they appear in the SQL.
            com.Parameters.Add("@date1", OleDb.OleDbType.WChar).Value = tarikh_1
            com.Parameters.Add("@date2", OleDb.OleDbType.WChar).Value = tarikh_2
            com.Connection = con
            ad.SelectCommand = com
            ad.SelectCommand.Connection = con
            con.Open()
            ad.Fill(ds, "tbl_variz_bardasht")

            con.Close()
            ' The sum is negated before display (an empty sum counts as 0). The debit total at 709 is
            ' built from these negated label values.
            lbl_vam.Text = -1 * If(IsDBNull(ds.Tables(0).Rows(0).Item(0)), 0, ds.Tables(0).Rows(0).Item(0))

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        'هزینه صندوق
        Try

            Dim ds As New DataSet()
            Dim com As New OleDb.OleDbCommand
            Dim ad As New OleDb.OleDbDataAdapter
            connect()
            ds.Clear()
            ' The date filter is not in the SQL. Rows are grouped per type, sh_hesab and date, and
            ' HAVING keeps one type and one fixed sh_hesab. The loop below then keeps only groups
            ' whose date (column 3) lies between the bounds and adds their sums (column 0). For
            ' example, groups summing 500 and 300, with only the first inside the range, give
            ' hazine 500, shown as -500.
            com.CommandText = "SELECT Sum(mablagh) AS mablagh, noe_variz, sh_hesab,date_tarakonesh FROM tbl_variz_bardasht " & _
                "GROUP BY noe_variz, sh_hesab, date_tarakonesh having (noe_variz=@noe_variz) AND (sh_hesab=@sh_hesab)"
            com.Parameters.Clear()
            com.Parameters.Add("@noe_variz", OleDb.OleDbType.WChar).Value = "برداشت از حساب"
            com.Parameters.Add("@sh_hesab", OleDb.OleDbType.WChar).Value = "19900098000"
            com.Connection = con
            ad.SelectCommand = com
            ad.SelectCommand.Connection = con
            con.Open()
            ad.Fill(ds, "tbl_variz_bardasht")

            con.Close()
            hazine = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' The bounds are strings and the cell is an Object, so this is a late-bound
                ' comparison. It orders dates correctly only when both sides share the same
                ' zero-padded layout.
                If ds.Tables(0).Rows(i).Item(3) <= tarikh_2 And ds.Tables(0).Rows(i).Item(3) >= tarikh_1 Then
                    hazine += (ds.Tables(0).Rows(i).Item(0))
                End If
            Next

            lbl_hazine.Text = -1 * (hazine)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        'واریز اعضا به حساب
        Try

            Dim ds As New DataSet()
            Dim com As New OleDb.OleDbCommand
            Dim ad As New OleDb.OleDbDataAdapter
            connect()
            ds.Clear()
            com.CommandText = "SELECT Sum(mablagh) AS mablagh, noe_variz, sh_hesab,date_tarakonesh FROM tbl_variz_bardasht " & _
                "GROUP BY noe_variz, sh_hesab, date_tarakonesh having (noe_variz=@noe_variz) AND (sh_hesab<@sh_hesab)"
            com.Parameters.Clear()
            com.Parameters.Add("@noe_variz", OleDb.OleDbType.WChar).Value = "واریز به حساب"
            com.Parameters.Add("@sh_hesab", OleDb.OleDbType.WChar).Value = "19900000000"
            com.Connection = con
            ad.SelectCommand = com
            ad.SelectCommand.Connection = con
            con.Open()
            ad.Fill(ds, "tbl_variz_bardasht")

            con.Close()
            variz_mabda = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If ds.Tables(0).Rows(i).Item(3) <= tarikh_2 And ds.Tables(0).Rows(i).Item(3) >= tarikh_1 Then
                    variz_mabda += (ds.Tables(0).Rows(i).Item(0))
                End If
            Next

            lbl_variz.Text = (variz_mabda)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        'اقساط دریافتی
        Try

            Dim ds As New DataSet()
            Dim com As New OleDb.OleDbCommand
            Dim ad As New OleDb.OleDbDataAdapter
            connect()
            ds.Clear()
            com.CommandText = "SELECT Sum(mablagh) AS mablagh, noe_variz, sh_hesab,date_tarakonesh FROM tbl_variz_bardasht " & _
                "GROUP BY noe_variz, sh_hesab, date_tarakonesh having (noe_variz=@noe_variz) AND (sh_hesab<@sh_hesab)"
            com.Parameters.Clear()
            ' Same shape as the previous block; only the noe_variz value differs.
            com.Parameters.Add("@noe_variz", OleDb.OleDbType.WChar).Value = "بازپرداخت قسط"
            com.Parameters.Add("@sh_hesab", OleDb.OleDbType.WChar).Value = "19900000000"
            com.Connection = con
            ad.SelectCommand = com
            ad.SelectCommand.Connection = con
            con.Open()
            ad.Fill(ds, "tbl_variz_bardasht")

            con.Close()
            aghsat = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If ds.Tables(0).Rows(i).Item(3) <= tarikh_2 And ds.Tables(0).Rows(i).Item(3) >= tarikh_1 Then
                    aghsat += (ds.Tables(0).Rows(i).Item(0))
                End If
            Next

            lbl_aghsat.Text = (aghsat)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


        'برداشت اعضا از حساب
        Try

            Dim ds As New DataSet()
            Dim com As New OleDb.OleDbCommand
            Dim ad As New OleDb.OleDbDataAdapter
            connect()
            ds.Clear()
            com.CommandText = "SELECT Sum(mablagh) AS mablagh, noe_variz, sh_hesab,date_tarakonesh FROM tbl_variz_bardasht " & _
                "GROUP BY noe_variz, sh_hesab, date_tarakonesh having (noe_variz=@noe_variz) AND (sh_hesab<@sh_hesab)"
            com.Parameters.Clear()
            ' This uses the same type value as the hazine block but the less-than sh_hesab filter.
            ' The hazine block's single sh_hesab value does not sort below this bound, so no row
            ' is counted in both blocks.
            com.Parameters.Add("@noe_variz", OleDb.OleDbType.WChar).Value = "برداشت از حساب"
            com.Parameters.Add("@sh_hesab", OleDb.OleDbType.WChar).Value = "19900000000"
            com.Connection = con
            ad.SelectCommand = com
            ad.SelectCommand.Connection = con
            con.Open()
            ad.Fill(ds, "tbl_variz_bardasht")

            con.Close()
            bardasht_mabda = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If ds.Tables(0).Rows(i).Item(3) <= tarikh_2 And ds.Tables(0).Rows(i).Item(3) >= tarikh_1 Then
                    bardasht_mabda += (ds.Tables(0).Rows(i).Item(0))
                End If
            Next

            ' Negated like the other debit figures.
            lbl_bardasht.Text = -1 * (bardasht_mabda)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        'درآمد
        Try

            Dim ds As New DataSet()
            Dim com As New OleDb.OleDbCommand
            Dim ad As New OleDb.OleDbDataAdapter
            connect()
            ds.Clear()
            com.CommandText = "SELECT Sum(mablagh) AS mablagh, noe_variz, sh_hesab,date_tarakonesh FROM tbl_variz_bardasht " & _
                "GROUP BY noe_variz, sh_hesab, date_tarakonesh having (noe_variz=@noe_variz) AND (sh_hesab=@sh_hesab)"

            com.Parameters.Clear()
            ' Same type value as the variz block, but restricted to the single sh_hesab used for
            ' hazine, so its rows never overlap the variz block's.
            com.Parameters.Add("@noe_variz", OleDb.OleDbType.WChar).Value = "واریز به حساب"
            com.Parameters.Add("@sh_hesab", OleDb.OleDbType.WChar).Value = "19900098000"
            com.Connection = con
            ad.SelectCommand = com
            ad.SelectCommand.Connection = con
            con.Open()
            ad.Fill(ds, "tbl_variz_bardasht")

            con.Close()
            daramad = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If ds.Tables(0).Rows(i).Item(3) <= tarikh_2 And ds.Tables(0).Rows(i).Item(3) >= tarikh_1 Then
                    daramad += (ds.Tables(0).Rows(i).Item(0))
                End If
            Next

            lbl_daramad.Text = (daramad)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Dim mablaghb As Double = 0
        Dim mablaghb_sabet As Double = 0

        ' The totals are read back from the label text, not from the variables. This way a block
        ' whose query failed contributes whatever its label already holds, which is the "0" set at
        ' the start of the click. The formatting at 714 must stay after these reads, since they convert the label
        ' text back to Double.
        daramad = lbl_daramad.Text
        aghsat = lbl_aghsat.Text
        variz_mabda = lbl_variz.Text

        ' Credits are the sum daramad + aghsat + variz_mabda. The debits below are sums of labels
        ' that were already negated, so they come out negative or zero, and the difference adds
        ' their magnitude. For example, credits 1000 and debits -100, -50 and -150 give lbll_sb
        ' -300 and lbl_mande 1000 - (-300) = 1300.
        mablaghb = daramad + aghsat + variz_mabda

        lbl_sd.Text = mablaghb

        vam = lbl_vam.Text
        hazine = lbl_hazine.Text
        bardasht_mabda = lbl_bardasht.Text

        mablaghb_sabet = vam + hazine + bardasht_mabda
        lbll_sb.Text = mablaghb_sabet

        lbl_mande.Text = mablaghb - mablaghb_sabet

        ' FormatNumber with 0 digits rounds to whole numbers and applies the regional number
        ' format. lbl_naghd is formatted here but takes no part in either total above.
        lbl_aghsat.Text = FormatNumber(lbl_aghsat.Text, 0)
        lbl_bardasht.Text = FormatNumber(lbl_bardasht.Text, 0)
        lbl_daramad.Text = FormatNumber(lbl_daramad.Text, 0)
        lbl_hazine.Text = FormatNumber(lbl_hazine.Text, 0)
        lbl_mande.Text = FormatNumber(lbl_mande.Text, 0)
        lbl_naghd.Text = FormatNumber(lbl_naghd.Text, 0)
        lbl_sd.Text = FormatNumber(lbl_sd.Text, 0)
        lbl_vam.Text = FormatNumber(lbl_vam.Text, 0)
        lbl_variz.Text = FormatNumber(lbl_variz.Text, 0)
        lbll_sb.Text = FormatNumber(lbll_sb.Text, 0)
    End Sub



    Private Sub rep_taraz_standard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shares the icon of main.
        Me.Icon = main.Icon
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Any failure while removing an earlier screenshot is ignored.
            System.IO.File.Delete("c:\ScreenShot.jpg")
        Catch ex As Exception

        End Try

        ' The form is focused first and then drawn into a bitmap of its own size.
        Me.Focus()
        ' The bitmap is sized to the form's outer Width and Height. Using disposes it once it has
        ' been saved, before Process.Start runs.
        Using bmp As New Bitmap(Me.Width, Me.Height)
            Me.DrawToBitmap(bmp, New Rectangle(0, 0, Me.Width, Me.Height))
            bmp.Save("c:\ScreenShot.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        ' Opens the saved JPEG with whatever program the system associates with that file type.
        Process.Start("c:\ScreenShot.jpg")
    End Sub
End Class
