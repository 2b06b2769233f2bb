' Fills the main form's dashboard panels, handles its keyboard shortcuts, upgrades the database
' schema and confirms on close. Each of the four loaders calls connect(), runs one OleDb query
' over the shared con connection, binds the result to a grid, and copies values from that grid's
' first rows into labels. load_mande_vam also derives a capital figure from two already-filled
' labels, so lbl_mande must hold a number before it runs. updates() runs a fixed series of schema
' migrations, each in its own Try block so that one failing step does not stop the next.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security.Permissions

Partial Public Class main2
    Inherits System.Windows.Forms.Form

#Region "reminder & cheq & updates"

    ''' <summary>
    ''' Shows up to three unpaid instalments due on or before the date in lbl_date, earliest first.
    ''' Unlike the other loaders it uses the class-level ds, cmd and sda, so it reuses and clears
    ''' state that other code may share.
    ''' </summary>
    Private Sub load_moavaghat()
        Try
            Label15.Text = ""
            Label14.Text = ""
            Label13.Text = ""

            ' connect() is called before each query; con is then opened only around Fill and
            ' closed right after, and the Catch closes it again if anything fails.
            connect()
            ds.Clear()
            ' Rows are kept only when vaziyat_pardakht equals a fixed status literal.
            ' date_sarresid is stored as varchar, so Between compares strings, and this ordering
            ' only holds for dates written in one fixed-width year/month/day form.
            cmd.CommandText = "SELECT tbl_variz_bardasht.date_tarakonesh, tbl_variz_bardasht.sh_hesab, tbl_variz_bardasht.moshtari, tbl_daftar_aghsat.date_sarresid, tbl_daftar_aghsat.ghest_mablagh, tbl_daftar_aghsat.vaziyat_pardakht FROM (tbl_variz_bardasht INNER JOIN tbl_daftar_aghsat ON tbl_variz_bardasht.id = tbl_daftar_aghsat.tbl_variz_bardasht_id) WHERE (tbl_daftar_aghsat.vaziyat_pardakht='پرداخت نشده') and (((tbl_daftar_aghsat.date_sarresid) Between @date1 And @date2)) order by (tbl_daftar_aghsat.date_sarresid) "

            ' OleDb binds parameters by position, not by name, so @date1 and @date2 must be added
            ' in the order they appear in the SQL.
            cmd.Parameters.Clear()
            ' A fixed lower-bound string, so every unpaid instalment dated up to today is
            ' included.
            cmd.Parameters.Add("@date1", OleDbType.VarChar).Value = "1302/12/12"
            cmd.Parameters.Add("@date2", OleDbType.VarChar).Value = lbl_date.Text
            cmd.Connection = con
            sda.SelectCommand = cmd
            sda.SelectCommand.Connection = con
            con.Open()
            sda.Fill(ds, "tbl_variz_bardasht")
            con.Close()
            DataGridView3.DataSource = ds
            DataGridView3.DataMember = "tbl_variz_bardasht"

            ' With no rows the labels stay blank. With one or two rows, reading the missing row
            ' throws, the Catch ends the method, and the remaining labels stay blank.
            If DataGridView3.RowCount = 0 Then Exit Sub

            ' Columns 2, 3 and 4 follow the SELECT order: moshtari, date_sarresid and
            ' ghest_mablagh.
            Label15.Text = DataGridView3.Item(2, 0).Value & "رسید" & DataGridView3.Item(3, 0).Value & "مبلغ" & DataGridView3.Item(4, 0).Value

            Label14.Text = DataGridView3.Item(2, 1).Value & "رسید" & DataGridView3.Item(3, 1).Value & "مبلغ" & DataGridView3.Item(4, 1).Value

            Label13.Text = DataGridView3.Item(2, 2).Value & "رسید" & DataGridView3.Item(3, 2).Value & "مبلغ" & DataGridView3.Item(4, 2).Value

        Catch ex As Exception
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Lists the next three reminders whose end date is on or after today. It uses local DataSet,
    ''' command and adapter objects but the shared con connection.
    ''' </summary>
    Private Sub load_reminder()
        Try
            lbl_reminder.Text = ""
            Label8.Text = ""
            Label9.Text = ""
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim sda As New OleDbDataAdapter

            Dim dt_now As String = lbl_date.Text

            connect()
            ds.Clear()
            ' date_end is compared as text, so this works only while stored dates and lbl_date
            ' share the same fixed-width format.
            cmd.CommandText = "SELECT * From tbl_reminder where date_end >= @date_end order by date_end"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("date_end", OleDbType.WChar).Value = dt_now.ToString
            cmd.Connection = con
            sda.SelectCommand = cmd
            sda.SelectCommand.Connection = con
            con.Open()
            sda.Fill(ds, "tbl_reminder")
            con.Close()
            DataGridView2.DataSource = ds
            DataGridView2.DataMember = "tbl_reminder"

            ' There is no row-count guard here. If no reminder qualifies, this line throws, the
            ' Catch closes con, and all three labels keep the empty text set above.
            lbl_reminder.Text = DataGridView2.Item(1, 0).Value & "-پایان:" & DataGridView2.Item(3, 0).Value

            Label8.Text = DataGridView2.Item(1, 1).Value & "-پایان:" & DataGridView2.Item(3, 1).Value

            Label9.Text = DataGridView2.Item(1, 2).Value & "-پایان:" & DataGridView2.Item(3, 2).Value
        Catch ex As Exception
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Totals mablagh over every tbl_variz_bardasht row of the two listed noe_variz kinds and shows
    ''' the total in lbl_mande_vam. It then sets lbl_sarmaye to lbl_mande minus that total.
    ''' </summary>
    Public Sub load_mande_vam()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim sda As New OleDbDataAdapter

            Dim dt_now As String = lbl_date.Text

            connect()
            ds.Clear()
            cmd.CommandText = "SELECT mablagh, noe_variz FROM(tbl_variz_bardasht) WHERE  (noe_variz = 'پرداخت وام') OR (noe_variz = 'بازپرداخت قسط')"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("date_end", OleDbType.WChar).Value = dt_now.ToString
            cmd.Connection = con
            sda.SelectCommand = cmd
            sda.SelectCommand.Connection = con
            con.Open()
            sda.Fill(ds, "tbl_variz_bardasht")
            con.Close()
            DataGridView4.DataSource = ds
            DataGridView4.DataMember = "tbl_variz_bardasht"
            ' RowCount - 1 is the last row index. With no rows it is -1, the loop body never runs,
            ' and lbl_mande_vam keeps its earlier text.
            Dim cntr As Double = DataGridView4.RowCount - 1

            Dim jam1 As Double
            For hast As Double = 0 To cntr
                ' Cells(0) is mablagh. Its text is converted to Double by late-bound addition.
                ' Example: rows of 5000 and 3000 give jam1 = 8000, shown as "8,000" after
                ' FormatNumber.
                jam1 = jam1 + DataGridView4.Rows(hast).Cells(0).Value.ToString
                lbl_mande_vam.Text = jam1
            Next
            lbl_mande_vam.Text = FormatNumber(lbl_mande_vam.Text, 0)
        Catch ex As Exception
            con.Close()
        End Try
        ' A separate Try, so this step still runs after a query failure and uses whatever text
        ' lbl_mande_vam then holds. Example: lbl_mande "10,000" and lbl_mande_vam "8,000" give
        ' lbl_sarmaye "2,000". Text that does not convert to a number is skipped silently.
        Try
            Dim ma, sv As Double
            ma = lbl_mande.Text
            sv = lbl_mande_vam.Text
            lbl_sarmaye.Text = ma + (-1 * sv)
            lbl_sarmaye.Text = FormatNumber(lbl_sarmaye.Text, 0)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the first three cheques whose vaziyat is '-', ordered by date_cheq, each built from
    ''' columns 1, 3, 5 and 6 of tbl_cheq.
    ''' </summary>
    Private Sub load_cheq()
        Try
            Label12.Text = ""
            Label11.Text = ""
            Label10.Text = ""
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim sda As New OleDbDataAdapter

            connect()
            ds.Clear()
            cmd.CommandText = "SELECT * From tbl_cheq where vaziyat='-' order by date_cheq"
            cmd.Parameters.Clear()
            cmd.Connection = con
            sda.SelectCommand = cmd
            sda.SelectCommand.Connection = con
            con.Open()
            sda.Fill(ds, "tbl_cheq")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_cheq"

            ' As in load_reminder, fewer than three matching cheques make a later Item call throw,
            ' and the labels after the last existing row stay blank.
            Label12.Text = DataGridView1.Item(1, 0).Value & "-" & DataGridView1.Item(3, 0).Value & "-" & DataGridView1.Item(5, 0).Value & "مبلغ:" & DataGridView1.Item(6, 0).Value

            Label11.Text = DataGridView1.Item(1, 1).Value & "-" & DataGridView1.Item(3, 1).Value & "-" & DataGridView1.Item(5, 1).Value & "مبلغ:" & DataGridView1.Item(6, 1).Value

            Label10.Text = DataGridView1.Item(1, 2).Value & "-" & DataGridView1.Item(3, 2).Value & "-" & DataGridView1.Item(5, 2).Value & "مبلغ:" & DataGridView1.Item(6, 2).Value
        Catch ex As Exception
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Each shortcut is tested on its own; a key event matches at most one of these conditions. Alt
    ''' plus a digit or a letter shows another form, Alt+U and Alt+H open web pages through the
    ''' shell, and F1 does so without Alt.
    ''' </summary>
    Private Sub main_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Alt = True And e.KeyCode = Keys.D1 Then
            variz_bardasht.Show()
        End If
        If e.Alt = True And e.KeyCode = Keys.D2 Then
            vam_pardakht.Show()
        End If
        If e.Alt = True And e.KeyCode = Keys.D3 Then
            baz_pardakht.Show()
        End If
        If e.Alt = True And e.KeyCode = Keys.D6 Then
            contact.Show()
        End If
        If e.Alt = True And e.KeyCode = Keys.D4 Then
            cheq.Show()
        End If
        If e.Alt = True And e.KeyCode = Keys.D5 Then
            cheq_pass.Show()
        End If
        If e.Alt = True And e.KeyCode = Keys.D7 Then
            daftarche_aghsat.Show()
        End If
        If e.Alt = True And e.KeyCode = Keys.D8 Then
            mande_bank.Show()
        End If
        If e.Alt = True And e.KeyCode = Keys.D9 Then
            variz_bardasht_group.Show()
        End If
        If e.Alt = True And e.KeyCode = Keys.D0 Then
            moshtari.Show()
        End If
        If e.Alt = True And e.KeyCode = Keys.M Then
            eftetah.Show()
        End If
        If e.Alt = True And e.KeyCode = Keys.E Then
            ' A failure to show the mail form is ignored, so the shortcut simply does nothing.
            Try
                send_mail.Show()
            Catch ex As Exception

            End Try
        End If
        If e.Alt = True And e.KeyCode = (Keys.U) Then
            Dim proceso As New System.Diagnostics.Process
            proceso.StartInfo.FileName = "http://software-vendor.example/updates/"
            proceso.Start()
        End If
        If e.Alt = True And e.KeyCode = (Keys.H) Then
            Dim proceso As New System.Diagnostics.Process
            proceso.StartInfo.FileName = "http://software-vendor.example/دانلود-رایگان-نرم-افزار-قرض-الحسنه/"
            proceso.Start()
        End If
        If e.KeyCode = Keys.F1 Then
            Process.Start("http://www.software-vendor.example")
        End If
    End Sub
    ''' <summary>
    ''' Runs every schema migration in order. A step that throws, for example because its table or
    ''' column already exists, aborts only its own block and skips that block's message, so on an
    ''' upgraded database every block fails at its first statement and nothing is shown. cn is
    ''' shared across blocks and closed in each Catch.
    ''' </summary>
    Private Sub updates()
        Dim cn As New OleDbConnection
        Try
            Dim cns As String = connectiondb.con_str
            cn = New OleDbConnection
            Dim cmd2 As New OleDbCommand
            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            ' The first block creates the bank table, adds a bank reference to each transaction,
            ' seeds one bank row, and points all transactions at id '1'. The last step assumes the
            ' seeded row is the first in a fresh COUNTER table.
            cmd2.CommandText = "create table tbl_bank_name (id COUNTER, bank_name varchar(90), bank_hesab_no varchar(50))"

            cmd2.ExecuteNonQuery()
            cn.Close()
            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "ALTER TABLE tbl_variz_bardasht ADD COLUMN tbl_bank_name_id varchar(5)"
            cmd2.ExecuteNonQuery()
            cn.Close()
            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "insert into tbl_bank_name (bank_name, bank_hesab_no) values ('حساب اصلي','0')"

            cmd2.ExecuteNonQuery()
            cn.Close()
            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "update tbl_variz_bardasht set tbl_bank_name_id='1'"

            cmd2.ExecuteNonQuery()
            cn.Close()
            MessageBox.Show("نرم افزار به نسخه 16 آپدیت شد", "توجه نمایید")
        Catch ex As Exception
            cn.Close()

        End Try

        Try
            Dim cns As String = connectiondb.con_str
            cn = New OleDbConnection
            Dim cmd2 As New OleDbCommand

            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "create table tbl_mail (id COUNTER, tbl_moshtari_id number, mail varchar(100))"
            cmd2.ExecuteNonQuery()
            cn.Close()
            MessageBox.Show("نرم افزار به نسخه 17 آپدیت شد", "توجه نمایید")
        Catch ex As Exception
            cn.Close()

        End Try

        Try
            Dim cns As String = connectiondb.con_str
            cn = New OleDbConnection
            Dim cmd2 As New OleDbCommand

            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "ALTER TABLE tbl_variz_bardasht ADD COLUMN moshtari varchar(170)"
            cmd2.ExecuteNonQuery()
            cn.Close()

            MessageBox.Show("نرم افزار به نسخه 18 آپدیت شد", "توجه نمایید")

        Catch ex As Exception
            cn.Close()

        End Try
        ' This block also rebuilds tbl_eftetah: it copies it into tbl_eftetah3, drops it, and
        ' recreates it from the copy with SELECT INTO. The steps must stay in this order; if the
        ' copy fails, the Catch stops the block before the original is dropped.
        Try
            Dim cns As String = connectiondb.con_str
            cn = New OleDbConnection
            Dim cmd2 As New OleDbCommand
            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "create table tbl_sandoogh_motofareghe (id COUNTER, date_variz varchar(15), mablagh varchar(15), noe_tarakonesh varchar(20), tozihat varchar(120))"
            cmd2.ExecuteNonQuery()
            cn.Close()

            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "create table tbl_daftar_aghsat (id COUNTER, tbl_variz_bardasht_id number, date_sarresid varchar(15), ghest_mablagh number,date_pardakht varchar(15),tozihat varchar(150), vaziyat_pardakht varchar(50))"
            cmd2.ExecuteNonQuery()
            cn.Close()

            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "create table tbl_eftetah3 (id COUNTER, moshtari_id number , sh_hesab number, noe_hesab varchar(50), date_eftetah varchar(20), tozihat varchar(120))"
            cmd2.ExecuteNonQuery()
            cn.Close()

            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            ' INSERT ... SELECT * pairs columns by position, so tbl_eftetah must have the same six
            ' columns in the same order as tbl_eftetah3.
            cmd2.CommandText = "insert into tbl_eftetah3 select * FROM tbl_eftetah"
            cmd2.ExecuteNonQuery()
            cn.Close()

            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "  DROP TABLE tbl_eftetah"
            cmd2.ExecuteNonQuery()
            cn.Close()

            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "select * into tbl_eftetah from tbl_eftetah3"
            cmd2.ExecuteNonQuery()
            cn.Close()

            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "  DROP TABLE tbl_eftetah3"
            cmd2.ExecuteNonQuery()
            cn.Close()
            MessageBox.Show("نرم افزار به نسخه 19 آپدیت شد", "توجه نمایید")
        Catch ex As Exception
            cn.Close()

        End Try

        Try
            Dim cns As String = connectiondb.con_str
            cn = New OleDbConnection
            Dim cmd2 As New OleDbCommand
            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "ALTER TABLE tbl_zamen ADD COLUMN tozihat varchar(170)"
            cmd2.ExecuteNonQuery()
            cn.Close()
            MessageBox.Show("نرم افزار به نسخه 25 آپدیت شد", "توجه نمایید")
        Catch ex As Exception
            cn.Close()

        End Try

        Try
            Dim cns As String = connectiondb.con_str
            cn = New OleDbConnection
            Dim cmd2 As New OleDbCommand
            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "create table tbl_nobat_vam (id COUNTER, moshtari_id int,moshtari varchar(100), nobat_vam varchar(7),vaziyat varchar(2) )"
            cmd2.ExecuteNonQuery()
            cn.Close()

            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "create table tbl_moshtari_mobile (id COUNTER, moshtari_id int,mobile varchar(11))"
            cmd2.ExecuteNonQuery()
            cn.Close()


            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "create table tbl_sms_panel (id COUNTER, p_user varchar(20), p_pass varchar(20), p_number varchar(20), mobile varchar(20) )"
            cmd2.ExecuteNonQuery()
            cn.Close()

            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            ' Seeds a single row so the panel settings exist as one row in tbl_sms_panel.
            cmd2.CommandText = "insert into tbl_sms_panel (p_user) values ('0')"
            cmd2.ExecuteNonQuery()
            cn.Close()

            MessageBox.Show("نرم افزار به نسخه 26 آپدیت شد", "توجه نمایید")
        Catch ex As Exception
            cn.Close()

        End Try
        Try
            Dim cns As String = connectiondb.con_str
            cn = New OleDbConnection
            Dim cmd2 As New OleDbCommand
            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            ' The new vaziyat column is filled with '-' for all existing accounts, matching the
            ' '-' marker that load_cheq filters on in its own table.
            cmd2.CommandText = "ALTER TABLE tbl_eftetah ADD COLUMN vaziyat varchar(5)"
            cmd2.ExecuteNonQuery()
            cn.Close()
            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "update tbl_eftetah set vaziyat='-'"
            cmd2.ExecuteNonQuery()
            cn.Close()

            MessageBox.Show("نرم افزار به نسخه 29 آپدیت شد", "توجه نمایید")
        Catch ex As Exception
            cn.Close()

        End Try
        Try
            Dim cns As String = connectiondb.con_str
            cn = New OleDbConnection
            Dim cmd2 As New OleDbCommand
            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "create table tbl_taraz_kol (id COUNTER, moshtari varchar(100), pedar varchar(70), daraey int , bedehi int )"
            cmd2.ExecuteNonQuery()
            cn.Close()

            MessageBox.Show("نرم افزار به نسخه 30 آپدیت شد", "توجه نمایید")
        Catch ex As Exception
            cn.Close()

        End Try
        Try
            Dim cns As String = connectiondb.con_str
            cn = New OleDbConnection
            Dim cmd2 As New OleDbCommand
            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            ' Adds activate to tbl_base_data and sets it to the text 'False' on every existing
            ' row.
            cmd2.CommandText = "ALTER TABLE tbl_base_data ADD COLUMN activate varchar(20)"
            cmd2.ExecuteNonQuery()
            cn.Close()
            cn.ConnectionString = cns
            cn.Open()
            cmd2.Connection = cn
            cmd2.CommandText = "update tbl_base_data set activate='False'"
            cmd2.ExecuteNonQuery()
            cn.Close()

            MessageBox.Show("نرم افزار به نسخه 32 آپدیت شد", "توجه نمایید")
        Catch ex As Exception
            cn.Close()

        End Try
    End Sub
    ''' <summary>
    ''' Asks for confirmation before closing; answering No sets e.Cancel, which keeps the form open.
    ''' </summary>
    Private Sub main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim res As MsgBoxResult = MsgBox("آیا مایل به خروج از برنامه هستید؟", MsgBoxStyle.YesNo, "توجه کنید!")
        If res = MsgBoxResult.No Then
            e.Cancel = True
        End If

    End Sub
#End Region
End Class
