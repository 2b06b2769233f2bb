' Fills the main form's dashboard. On load it writes today's Persian-calendar date and switches
' the keyboard to a Persian layout. It then runs a series of loaders, each of which reads one
' OleDb query through the shared connection and pushes the result into labels and grids. Every
' loader calls connect first, opens the connection only around the Fill, and closes it in its
' Catch, so a failed query leaves its labels as they were cleared. Order matters: the date label
' must be set before the loaders read it, and load_mande_vam subtracts from the balance that
' load_mande_sandoogh has already written.
Imports System.Data.OleDb
Partial Public Class main
    Inherits System.Windows.Forms.Form

    'connection defination
    ''' <summary>
    ''' برقرار کردن ارتباط برنامه با پایگاه داده
    ''' </summary>
    Private Sub connect()
        ' Copies the shared connection string onto the class-level connection; each loader calls
        ' this before opening the connection.
        con.ConnectionString = connectiondb.con_str

    End Sub
    ''' <summary>
    ''' تغییر تنظیمات صفحه کلید برای تایپ کردن به فارسی
    ''' </summary>
    Private Sub ChangeToPersian()
        Dim i As Integer
        Dim inputLangName As String
        ' Find Persian input language in system's languanges list.
        For i = 0 To InputLanguage.InstalledInputLanguages.Count - 1
            ' Layout names are lower-cased so any casing of the two names matches; the first
            ' matching installed layout wins, and with no match the current input language is left
            ' unchanged.
            inputLangName = InputLanguage.InstalledInputLanguages(i).LayoutName.ToLower()
            If (inputLangName = "persian" OrElse inputLangName = "farsi") Then
                ' If found then change current language to Persian
                InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages(i)
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Builds today as year/month/day on the Persian calendar with zero padding, so month 7 and day
    ''' 5 become "07" and "05"; with fixed widths, comparing two such strings as text follows date
    ''' order, and the queries in load_moavaghat and load_reminder compare against this text.
    ''' </summary>
    Public Function persian_date() As String
        Dim d1 As Date = DateTime.Now
        Dim p As New Globalization.PersianCalendar
        Return Format(p.GetYear(d1), "0000") & "/" & Format(p.GetMonth(d1), "00") & "/" & Format(p.GetDayOfMonth(d1), "00")
    End Function
    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Filled first because load_base_data, load_moavaghat, load_reminder and load_mande_vam
        ' all read lbl_date.Text as today.
        lbl_date.Text = persian_date()
        Timer2.Start()
        Timer3.Start()
        ChangeToPersian()
        ' Setting Value from code does not raise the Scroll event, so the handler is called
        ' directly to apply the saved position.
        TrackBar1.Value = My.Settings.nemayesh_etelaat
        TrackBar1_Scroll_1(TrackBar1, e)
        ' The warning about the install folder shows only when the program cannot write there.
        Label16.Text &= My.Application.Info.DirectoryPath
        Try
            ' Creating the file and disposing it at once with DeleteOnClose tests write access
            ' without leaving the file behind; any failure goes to the empty Catch and keeps the
            ' label visible.
            IO.File.Create(My.Application.Info.DirectoryPath & "\access.tmp", 1, IO.FileOptions.DeleteOnClose).Dispose()
            Label16.Visible = False
        Catch ex As Exception
        End Try
        lbl_noskhe.Text = "نسخه آزمایشی"
        ' load_base_data stops Timer1 when it shows the activation window itself.
        Timer1.Start()
        load_base_data()
        load_mande_sandoogh()
        ' Must come after load_mande_sandoogh because it reads lbl_mande to compute lbl_sarmaye.
        load_mande_vam()
        load_moavaghat()
        load_reminder()
    End Sub
    Private Sub main_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' Closing the dashboard brings the login form back and empties its password box.
        login.Show()
        login.txt_pass.Text = ""
    End Sub
    Public Sub load_mande_sandoogh()
        Dim data_set As New DataSet
        Dim cmd As New OleDbCommand
        Dim data_adapter As New OleDbDataAdapter
        Try
            connect()


            data_set.Clear()
            cmd.CommandText = "SELECT * From View_mande_sandoogh"
            cmd.Parameters.Clear()
            cmd.Connection = con
            data_adapter.SelectCommand = cmd
            data_adapter.SelectCommand.Connection = con
            con.Open()
            data_adapter.Fill(data_set, "View_mande_sandoogh")
            con.Close()

            BindingSource1.DataSource = data_set
            BindingSource1.DataMember = "View_mande_sandoogh"

            lbl_mande.DataBindings.Clear()
            ' The binding shows mablagh from the binding source's current row, which is the first
            ' row right after DataSource is set.
            lbl_mande.DataBindings.Add(New Binding("TEXT", BindingSource1, "mablagh"))
            ' Rewrites the bound text with grouping and no decimals, e.g. 1250000 becomes
            ' "1,250,000" under a comma culture; if the view returns no rows the text is empty,
            ' FormatNumber throws, and the Catch leaves it unformatted.
            lbl_mande.Text = FormatNumber(lbl_mande.Text, 0)

        Catch ex As Exception
            con.Close()
        End Try

    End Sub
    Private Sub load_base_data()
        Dim data_set As New DataSet
        Dim cmd As New OleDbCommand
        Dim data_adapter As New OleDbDataAdapter
        Dim date_today As String = lbl_date.Text
        Try

            connect()
            data_set.Clear()
            cmd.CommandText = "SELECT * From tbl_base_data"
            cmd.Parameters.Clear()
            cmd.Connection = con
            data_adapter.SelectCommand = cmd
            data_adapter.SelectCommand.Connection = con

            con.Open()
            data_adapter.Fill(data_set, "tbl_base_data")
            con.Close()

            BindingSource2.DataSource = data_set
            BindingSource2.DataMember = "tbl_base_data"

            lbl_name_gharzolhasane.DataBindings.Clear()
            lbl_name_gharzolhasane.DataBindings.Add(New Binding("TEXT", BindingSource2, "name"))
            lbl_name_gharzolhasane.Text = lbl_name_gharzolhasane.Text

            ' The check runs only while the activation menu item keeps this caption; then any
            ' value other than "False" in the fifth column of the first row shows the error, stops
            ' Timer1 and opens the activation window.
            If فعالسازیToolStripMenuItem.Text = "فعال سازی" Then
                If data_set.Tables(0).Rows(0).Item(4) <> "False" Then
                    MessageBox.Show("Error 20010883XHS ", "20010883XHSbasedataerrortable", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Timer1.Stop()
                    activation.Show()
                End If

            End If

            ' When the activation menu item is disabled, the edition label gets different text,
            ' its color label turns blue and two more menu items are enabled.
            If فعالسازیToolStripMenuItem.Enabled = False Then
                lbl_noskhe.Text = "نسخه اصلی"
                lbl_noskhe_color.ForeColor = Color.Blue
                ایجادنسخهپشتیبانToolStripMenuItem.Enabled = True
                بازسازیاطلاعاتToolStripMenuItem.Enabled = True
            End If


        Catch ex As Exception
            con.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Uses the class-level ds, cmd and sda rather than locals, so ds.Clear is needed to empty the
    ''' previous fill that DataGridView3 is bound to.
    ''' </summary>
    Private Sub load_moavaghat()
        Try
            Label15.Text = ""
            Label14.Text = ""
            Label13.Text = ""
            connect()
            ds.Clear()

            ' Keeps only instalment rows with the given payment status whose due date lies between
            ' the two parameters, earliest first; OleDb binds parameters by position, so they are
            ' filled in the order they are added.
            cmd.CommandText = "SELECT tbl_variz_bardasht.date_tarakonesh, tbl_variz_bardasht.sh_hesab, tbl_variz_bardasht.moshtari, tbl_daftar_aghsat.date_sarresid, tbl_daftar_aghsat.ghest_mablagh, tbl_daftar_aghsat.vaziyat_pardakht FROM (tbl_variz_bardasht INNER JOIN tbl_daftar_aghsat ON tbl_variz_bardasht.id = tbl_daftar_aghsat.tbl_variz_bardasht_id) WHERE (tbl_daftar_aghsat.vaziyat_pardakht='پرداخت نشده') and (((tbl_daftar_aghsat.date_sarresid) Between @date1 And @date2)) order by (tbl_daftar_aghsat.date_sarresid) "
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@date1", OleDbType.VarChar).Value = lbl_date.Text
            cmd.Parameters.Add("@date2", OleDbType.VarChar).Value = "1302/12/12"

            cmd.Connection = con
            sda.SelectCommand = cmd
            sda.SelectCommand.Connection = con
            con.Open()
            sda.Fill(ds, "tbl_variz_bardasht")
            con.Close()
            ''''''''''''in ke 0 sotoon aval akhar ke 1 sotooon dovom akhar v guran( yek variz =2 sotoon) ,ghest mablagh=4 
            DataGridView3.DataSource = ds
            DataGridView3.DataMember = "tbl_variz_bardasht"
            ' With no rows the three labels stay empty; columns 2, 3 and 4 are moshtari,
            ' date_sarresid and ghest_mablagh from the select list.
            If DataGridView3.RowCount = 0 Then Exit Sub
            Label15.Text = DataGridView3.Item(2, 0).Value & "رسید" & DataGridView3.Item(3, 0).Value & "مبلغ" & DataGridView3.Item(4, 0).Value

            ' With only one or two rows, indexing the missing row throws, and the Catch leaves the
            ' remaining labels blank.
            Label14.Text = DataGridView3.Item(2, 1).Value & "رسید" & DataGridView3.Item(3, 1).Value & "مبلغ" & DataGridView3.Item(4, 1).Value
            Label13.Text = DataGridView3.Item(2, 2).Value & "رسید" & DataGridView3.Item(3, 2).Value & "مبلغ" & DataGridView3.Item(4, 2).Value
        Catch ex As Exception
            con.Close()

        End Try
    End Sub
    Private Sub load_reminder()
        Try
            lbl_reminder.Text = ""
            Label8.Text = ""
            Label9.Text = ""
            Dim data_set As New DataSet
            Dim cmd As New OleDbCommand
            Dim data_adapter As New OleDbDataAdapter
            Dim date_today As String = lbl_date.Text

            connect()
            data_set.Clear()
            ' Returns reminders whose date_end is today or later, soonest first; the labels show
            ' columns 1 and 3 of the first three rows.
            cmd.CommandText = "SELECT * From tbl_reminder where date_end >= @date_end order by date_end"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("date_end", OleDbType.WChar).Value = date_today.ToString()
            cmd.Connection = con
            data_adapter.SelectCommand = cmd
            data_adapter.SelectCommand.Connection = con

            con.Open()
            data_adapter.Fill(data_set, "tbl_reminder")
            con.Close()

            DataGridView2.DataSource = data_set
            DataGridView2.DataMember = "tbl_reminder"

            ' If fewer than three reminders exist, the first missing row throws, and that label
            ' and any after it stay empty.
            lbl_reminder.Text = DataGridView2.Item(1, 0).Value & "-پایان:" & DataGridView2.Item(3, 0).Value
            Label8.Text = DataGridView2.Item(1, 1).Value & "-پایان:" & DataGridView2.Item(3, 1).Value
            Label9.Text = DataGridView2.Item(1, 2).Value & "-پایان:" & DataGridView2.Item(3, 2).Value
        Catch ex As Exception
            con.Close()

        End Try
    End Sub
    Private Sub load_mande_vam()
        Dim data_set As New DataSet
        Dim cmd As New OleDbCommand
        Dim data_adapter As New OleDbDataAdapter
        Dim date_today As String = lbl_date.Text
        Try


            connect()
            data_set.Clear()
            ' Selects mablagh for every transaction whose noe_variz is one of the two given kinds;
            ' the loop below totals them into lbl_mande_vam.
            cmd.CommandText = "SELECT mablagh, noe_variz FROM(tbl_variz_bardasht) WHERE  (noe_variz = 'پرداخت وام') OR (noe_variz = 'بازپرداخت قسط')" '---------havaset bashad
            cmd.Parameters.Clear()
            cmd.Parameters.Add("date_end", OleDbType.WChar).Value = date_today.ToString()
            cmd.Connection = con
            data_adapter.SelectCommand = cmd
            data_adapter.SelectCommand.Connection = con

            con.Open()
            data_adapter.Fill(data_set, "tbl_variz_bardasht")
            con.Close()

            DataGridView4.DataSource = data_set
            DataGridView4.DataMember = "tbl_variz_bardasht"
            Dim s As Double
            For i As Double = 0 To DataGridView4.RowCount - 1
                ' The += converts each cell's text to Double, e.g. rows 250000 and 150000 give s =
                ' 400000, shown as "400,000" after the loop.
                s += DataGridView4.Rows(i).Cells(0).Value.ToString
                lbl_mande_vam.Text = s

            Next
            lbl_mande_vam.Text = FormatNumber(lbl_mande_vam.Text, 0)
        Catch ex As Exception
            con.Close()
        End Try
        ' A separate Try so the subtraction runs even when the query failed. It reads the
        ' formatted texts back, e.g. "1,000,000" minus "400,000" gives 600000, shown as "600,000".
        ' An empty or non-numeric label makes the conversion throw and leaves lbl_sarmaye
        ' unchanged.
        Try
            Dim m As Double
            Dim n As Double
            m = lbl_mande.Text
            n = lbl_mande_vam.Text
            lbl_sarmaye.Text = m + (-1 * n)
            lbl_sarmaye.Text = FormatNumber(lbl_sarmaye.Text, 0)
        Catch ex As Exception
        End Try
    End Sub
End Class
