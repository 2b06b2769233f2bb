' Sets up the main form at startup and loads its summary figures from the database. The Load
' handler sets the current date, keyboard layout, background, display level and trial or full
' labels, then calls loaders in a fixed order. The loaders shown share the form-level connection
' `con`. Each one resets its connection string through connect, fills a DataSet from one view or
' table, and binds labels to that data through a BindingSource. Timer2 starts last, after every
' loader has run.
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Resources
Imports Microsoft.Reporting.WinForms
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Globalization


Partial Public Class main2
    Inherits System.Windows.Forms.Form

    Private Sub connect()
        ' This runs before each query. Changing the connection string of an open OleDb connection
        ' throws, so the Catch blocks close `con` for the next caller.
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub ChangeToPersian()
        ' The first installed layout named Persian or Farsi, in any letter case, becomes the input
        ' language. If none is installed, the current language stays.
        For i = 0 To InputLanguage.InstalledInputLanguages.Count - 1
            Select Case InputLanguage.InstalledInputLanguages(i).LayoutName.ToLower()
                Case "persian", "farsi"
                    InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages(i)
                    Exit For
            End Select
        Next
    End Sub
    Public Function persian_date() As String
        Dim dt As DateTime = DateTime.Now
        Dim pdtime As New PersianCalendar()
        ' The Persian year, month and day are zero-padded to four, two and two digits, so month 7
        ' is written as 07.
        Return Format(pdtime.GetYear(dt), "0000") & "/" & Format(pdtime.GetMonth(dt), "00") & "/" & Format(pdtime.GetDayOfMonth(dt), "00")
    End Function

    Private Sub main2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lbl_date.Text = persian_date()
        ChangeToPersian()
        Try
            ' A missing or invalid file path in the setting falls through to the built-in
            ' wallpaper.
            Panel1.BackgroundImage = Image.FromFile(My.Settings.background)
        Catch ex As Exception
            Panel1.BackgroundImage = My.Resources.Blue_Abstract_Wallpaper1
        End Try
        TrackBar1.Value = My.Settings.nemayesh_etelaat
        ' The scroll handler is called directly so the saved display level takes effect without a
        ' user scroll.
        TrackBar1_Scroll_1(TrackBar1, e)
        Try
            ' The temporary file is deleted as soon as it is disposed. It only tests whether the
            ' program folder is writable. Label16 stays visible when the test fails.
            IO.File.Create(My.Application.Info.DirectoryPath & "\access.tmp", 1, IO.FileOptions.DeleteOnClose).Dispose()
            Label16.Visible = False
        Catch ex As Exception
        End Try
        lbl_noskhe.Text = "نسخه آزمایشی"
        ' The corrections tab stays closed until Timer2 finds user 1 signed in.
        ToolStrip3.Enabled = False
        Timer1.Start()
        updates()
        load_base_data()
        load_mande_sandoogh()
        load_mande_vam()
        load_moavaghat()
        load_reminder()
        load_cheq()
        Timer2.Start()
    End Sub

    Private Sub main_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' The registry value and settings are written only when the activation item shows the
        ' hardware-lock text. The login form is closed, and the program with it, unless a change of
        ' user has shown it.
        If فعالسازیToolStripMenuItem.Text = "فعال شده با قفل سخت افزاری" Then
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\jallemex\gharzolhasane", "server_root", "2")
            My.Settings.Save()
        End If
        If Not login.Visible Then login.Close()
    End Sub
    Public Sub load_mande_sandoogh()
        Try
            Dim Table As New DataSet
            Dim Command As New OleDbCommand
            Dim DataAdapter As New OleDbDataAdapter
            connect()
            Table.Clear()
            Command.CommandText = "SELECT * From View_mande_sandoogh"
            Command.Parameters.Clear()
            Command.Connection = con
            DataAdapter.SelectCommand = Command
            DataAdapter.SelectCommand.Connection = con
            con.Open()
            DataAdapter.Fill(Table, "View_mande_sandoogh")
            con.Close()

            BindingSource1.DataSource = Table
            BindingSource1.DataMember = "View_mande_sandoogh"

            lbl_mande.DataBindings.Clear()
            ' The binding puts the first row's mablagh into the label. The next line then groups
            ' its digits with no decimals, for example 1500000 becomes 1,500,000 under comma
            ' grouping.
            lbl_mande.DataBindings.Add(New Binding("TEXT", BindingSource1, "mablagh"))
            lbl_mande.Text = FormatNumber(lbl_mande.Text, 0)
        Catch ex As Exception
            con.Close()
        End Try
    End Sub
    Private Sub load_base_data()
        Try
            Dim Table As New DataSet
            Dim Command As New OleDbCommand
            Dim DataAdapter As New OleDbDataAdapter
            Dim temp As String = lbl_date.Text
            connect()
            Table.Clear()
            Command.CommandText = "SELECT * From tbl_base_data"
            Command.Parameters.Clear()
            Command.Connection = con
            DataAdapter.SelectCommand = Command
            DataAdapter.SelectCommand.Connection = con
            con.Open()
            DataAdapter.Fill(Table, "tbl_base_data")
            con.Close()

            BindingSource2.DataSource = Table
            BindingSource2.DataMember = "tbl_base_data"
            lbl_name_gharzolhasane.DataBindings.Clear()
            lbl_name_gharzolhasane.DataBindings.Add(New Binding("TEXT", BindingSource2, "name"))
            lbl_name_gharzolhasane.Text = lbl_name_gharzolhasane.Text

            If فعالسازیToolStripMenuItem.Text = "فعال سازی" Then
                ' An empty table throws here and is caught below. Otherwise any fifth-column value
                ' other than False shows the error, stops Timer1 and opens the activation form.
                If Table.Tables(0).Rows(0).Item(4) <> "False" Then
                    MessageBox.Show("Error 20010883XHS ", "20010883XHSbasedataerrortable", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Timer1.Stop()
                    activation.Show()
                End If
            End If
            ' Only a disabled activation item switches the label to the full-version text and
            ' enables the backup and rebuild items.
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

End Class
