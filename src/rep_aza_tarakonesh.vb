' Builds a printable report of tbl_variz_bardasht rows for the account number shown in
' LBL_HESAB_NO. Buttons 2 to 5 fetch the latest 30, 50, 100 or all rows, newest date_tarakonesh
' first, and Button6 fetches the rows between the dates typed in TextBox1 and TextBox2. Each
' handler calls connect(), fills a new DataSet through the shared connection, and binds the table
' and My.Settings to the report's binding sources before refreshing ReportViewer1.
' My.Settings.date_range holds the range text and is bound to the report together with the query
' results.
Imports System.Data.OleDb
Public Class rep_aza_tarakonesh
    ''' <summary>
    ''' Shared by every handler: each opens it just before Fill and closes it in Finally, so it is
    ''' closed again between clicks even when Fill throws.
    ''' </summary>
    Dim con As New System.Data.OleDb.OleDbConnection
    Private Sub connect()
        ' The string is reassigned before every query; ADO.NET allows ConnectionString to be set
        ' only while the connection is closed, so this relies on each handler closing con in
        ' Finally.
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Show() opens the search form without blocking, so this handler returns at once.
        hesab_search.Show()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A new DataSet on each click keeps rows from an earlier query out of the report.
        Dim ms As DataSet = New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim hesab_no As String
        hesab_no = LBL_HESAB_NO.Text

        connect()
        ms.Clear()
        ' TOP 30 applied after the descending sort on date_tarakonesh gives the 30 most recent
        ' transactions for the account.
        cmd.CommandText = "SELECT top 30 * from tbl_variz_bardasht where sh_hesab=@sh_hesab order by date_tarakonesh desc"
        cmd.Parameters.Clear()
        ' The account number is bound as a parameter, so its text is never spliced into the SQL.
        cmd.Parameters.Add("@sh_hesab", OleDbType.WChar).Value = hesab_no.ToString
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        Try
            ' Fill runs inside Try so that Close in Finally runs even if the query fails; the
            ' table name given here must match the DataMember set below.
            da.Fill(ms, "tbl_variz_bardasht")
        Finally
            con.Close()
        End Try
        ' The report dataset reads through this binding source, so it must point at the table
        ' filled above.
        Me.tbl_variz_bardashtBindingSource.DataSource = ms
        Me.tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"
        ' Binding My.Settings gives the report access to setting values such as date_range.
        Me.MySettingsBindingSource.DataSource = My.Settings
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Me.WindowState = FormWindowState.Maximized
        Me.ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ' RefreshReport comes after all bindings and display settings so that the report is
        ' rendered from the new data.
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub rep_aza_tarakonesh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' Seeds date_range at load. The date boxes are still empty at this point.
        My.Settings.date_range = "از " + TextBox1.Text + " تا: " + TextBox2.Text


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim ms As DataSet = New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim hesab_no As String
        hesab_no = LBL_HESAB_NO.Text

        connect()
        ms.Clear()
        ' Same flow as Button2 but keeps the 50 most recent rows.
        cmd.CommandText = "SELECT top 50 * from tbl_variz_bardasht where sh_hesab=@sh_hesab order by date_tarakonesh desc"
        cmd.Parameters.Clear()
        cmd.Parameters.Add("@sh_hesab", OleDbType.WChar).Value = hesab_no.ToString
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        Try
            da.Fill(ms, "tbl_variz_bardasht")
        Finally
            con.Close()
        End Try
        Me.tbl_variz_bardashtBindingSource.DataSource = ms
        Me.tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"
        Me.MySettingsBindingSource.DataSource = My.Settings
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Me.WindowState = FormWindowState.Maximized
        Me.ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim ms As DataSet = New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim hesab_no As String
        hesab_no = LBL_HESAB_NO.Text

        connect()
        ms.Clear()
        ' Same flow as Button2 but keeps the 100 most recent rows.
        cmd.CommandText = "SELECT top 100 * from tbl_variz_bardasht where sh_hesab=@sh_hesab order by date_tarakonesh desc"
        cmd.Parameters.Clear()
        cmd.Parameters.Add("@sh_hesab", OleDbType.WChar).Value = hesab_no.ToString
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        Try
            da.Fill(ms, "tbl_variz_bardasht")
        Finally
            con.Close()
        End Try
        Me.tbl_variz_bardashtBindingSource.DataSource = ms
        Me.tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"
        Me.MySettingsBindingSource.DataSource = My.Settings
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Me.WindowState = FormWindowState.Maximized
        Me.ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim ms As DataSet = New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim hesab_no As String
        hesab_no = LBL_HESAB_NO.Text

        connect()
        ms.Clear()
        ' With no TOP clause, every transaction for the account is returned, newest first.
        cmd.CommandText = "SELECT * from tbl_variz_bardasht where sh_hesab=@sh_hesab order by date_tarakonesh desc"
        cmd.Parameters.Clear()
        cmd.Parameters.Add("@sh_hesab", OleDbType.WChar).Value = hesab_no.ToString
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        Try
            da.Fill(ms, "tbl_variz_bardasht")
        Finally
            con.Close()
        End Try
        Me.tbl_variz_bardashtBindingSource.DataSource = ms
        Me.tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"
        Me.MySettingsBindingSource.DataSource = My.Settings
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Me.WindowState = FormWindowState.Maximized
        Me.ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' date_range is rebuilt from the chosen range before the report is refreshed from
        ' My.Settings, which is bound as DataSet2.
        My.Settings.date_range = "از " + TextBox1.Text + " تا: " + TextBox2.Text
        Dim ms As DataSet = New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter


        connect()
        ms.Clear()
        ' BETWEEN includes both end dates, and the account filter is ANDed with the range, so only
        ' that account's rows inside the range are returned.
        cmd.CommandText = "SELECT * from tbl_variz_bardasht WHERE (((tbl_variz_bardasht.date_tarakonesh) Between @date1 And @date2) and sh_hesab=@sh_hesab) order by date_tarakonesh desc"
        cmd.Parameters.Clear()
        ' The OleDb provider binds parameters by position, not by name, so these Add calls must
        ' follow the order in which date1, date2 and sh_hesab appear in the SQL text; the date
        ' texts are passed exactly as typed.
        cmd.Parameters.Add("@date1", OleDbType.VarChar).Value = TextBox1.Text
        cmd.Parameters.Add("@date2", OleDbType.VarChar).Value = TextBox2.Text
        ' Here the account number is sent as VarChar, whereas Buttons 2 to 5 send it as WChar.
        cmd.Parameters.Add("@sh_hesab", OleDbType.VarChar).Value = LBL_HESAB_NO.Text
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        Try
            da.Fill(ms, "tbl_variz_bardasht")
        Finally
            con.Close()
        End Try
        Me.tbl_variz_bardashtBindingSource.DataSource = ms
        Me.tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"
        ' This rebinds My.Settings so that the date_range value just written is the one the
        ' refreshed report shows.
        Me.MySettingsBindingSource.DataSource = My.Settings
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Me.WindowState = FormWindowState.Maximized
        Me.ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
