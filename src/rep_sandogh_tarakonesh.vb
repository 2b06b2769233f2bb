' Loads rows from tbl_variz_bardasht over OleDb and shows them in ReportViewer1 through
' tbl_variz_bardashtBindingSource. Button1, Button2 and Button3 load the newest 100, 200 or 500
' rows by id, and Button4 loads every row. Button5 filters rows by a date range and a type text.
' Each handler builds its own DataSet, command and adapter but shares the one connection field.
' Each then rebinds the report and the My.Settings binding source, so the report also sees
' settings values such as date_range.
Imports System.Data.OleDb

Public Class rep_sandogh_tarakonesh
    ''' <summary>
    ''' One connection is shared by every handler; each handler opens it just before Fill and closes
    ''' it right after.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Closing first lets the connection string be set again on every call, since it can only
    ''' change while the connection is closed.
    ''' </summary>
    Private Sub connect()
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    ''' <summary>
    ''' Shows the newest 100 rows on opening by running the Button1 handler directly.
    ''' </summary>
    Private Sub rep_sandogh_tarakonesh_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Button1_Click(Button1, EventArgs.Empty)

        ' This runs after the report is refreshed. The label from the two text boxes is stored in
        ' My.Settings, and Button5 rebuilds it before its own query.
        My.Settings.date_range = "از " & TextBox1.Text & " تا: " & TextBox2.Text
    End Sub
    ''' <summary>
    ''' The newest 100 rows, since the query sorts by id descending. Button4, Button2 and Button3
    ''' repeat these same steps and differ only in the row limit.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim tbl_rep_sandogh As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        tbl_rep_sandogh.Clear()
        cmd.CommandText = ("SELECT top 100 * from tbl_variz_bardasht order by id desc")
        cmd.Parameters.Clear()
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        ' Fill puts the rows in a table named tbl_variz_bardasht. The DataMember set below must
        ' match that name, or the binding finds no table.
        da.Fill(tbl_rep_sandogh, "tbl_variz_bardasht")
        con.Close()

        ' Binding to a new DataSet on each click replaces the rows the report saw before.
        tbl_variz_bardashtBindingSource.DataSource = tbl_rep_sandogh
        tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"

        ' Rebinding My.Settings lets the report pick up the current date_range text.
        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = 1

        Me.WindowState = FormWindowState.Maximized
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()

    End Sub
    ''' <summary>
    ''' No TOP limit, so every row in the table is loaded.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim tbl_rep_sandogh As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        tbl_rep_sandogh.Clear()
        cmd.CommandText = "SELECT * from tbl_variz_bardasht order by id desc"
        cmd.Parameters.Clear()
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        da.Fill(tbl_rep_sandogh, "tbl_variz_bardasht")
        con.Close()

        tbl_variz_bardashtBindingSource.DataSource = tbl_rep_sandogh
        tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"

        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = 1

        Me.WindowState = FormWindowState.Maximized
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Same steps as Button1, limited to the newest 200 rows.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim tbl_rep_sandogh As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        tbl_rep_sandogh.Clear()
        cmd.CommandText = ("SELECT top 200 * from tbl_variz_bardasht order by id desc")
        cmd.Parameters.Clear()
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        da.Fill(tbl_rep_sandogh, "tbl_variz_bardasht")
        con.Close()

        tbl_variz_bardashtBindingSource.DataSource = tbl_rep_sandogh
        tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"

        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = 1

        Me.WindowState = FormWindowState.Maximized
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Same steps as Button1, limited to the newest 500 rows.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim tbl_rep_sandogh As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        tbl_rep_sandogh.Clear()
        cmd.CommandText = ("SELECT top 500 * from tbl_variz_bardasht order by id desc")
        cmd.Parameters.Clear()
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        da.Fill(tbl_rep_sandogh, "tbl_variz_bardasht")
        con.Close()

        tbl_variz_bardashtBindingSource.DataSource = tbl_rep_sandogh
        tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"

        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = 1

        Me.WindowState = FormWindowState.Maximized
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' The label is set before the query, so the refreshed report shows the range that was
    ''' searched.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        My.Settings.date_range = "از " & TextBox1.Text & " تا: " & TextBox2.Text

        Dim tbl_rep_sandogh As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        tbl_rep_sandogh.Clear()
        ' The dates are bound as VarChar, so Between compares them as text. With an empty type box
        ' the pattern becomes '%%', which matches any non-null noe_variz.
        cmd.CommandText = "SELECT * from tbl_variz_bardasht WHERE (((tbl_variz_bardasht.date_tarakonesh) Between @date1 And @date2) and noe_variz like '%' + @noe_variz +'%') order by id desc"

        cmd.Parameters.Clear()
        ' OleDb binds parameters by position, not by name. These three Add calls must stay in the
        ' order the placeholders appear in the SQL.
        cmd.Parameters.Add("@date1", OleDbType.VarChar).Value = TextBox1.Text
        cmd.Parameters.Add("@date2", OleDbType.VarChar).Value = TextBox2.Text
        cmd.Parameters.Add("@noe_variz", OleDbType.VarChar).Value = Combo_noe_tarakonesh.Text
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        ' If no row matches, the table is empty and the report refreshes with no rows.
        da.Fill(tbl_rep_sandogh, "tbl_variz_bardasht")
        con.Close()
        tbl_variz_bardashtBindingSource.DataSource = tbl_rep_sandogh
        tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"

        MySettingsBindingSource.DataSource = My.Settings
        ReportViewer1.ZoomMode = 1

        Me.WindowState = FormWindowState.Maximized
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub

End Class
