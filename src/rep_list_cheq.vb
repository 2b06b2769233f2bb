' Loads cheque rows from tbl_cheq through OleDb into a fresh DataSet and binds them, along with
' My.Settings, to a maximized report viewer shown in print layout at page width. Form load and
' Button1 fetch the 30 highest ids, Button2 the 100 highest, and Button4 every row. Each handler
' repeats the same steps with its own DataSet, command and adapter, sharing only the form's
' connection field. connect must run before each open so the connection string is set.
Imports System.Data.OleDb
Public Class rep_list_cheq
    ''' <summary>
    ''' Shared by every handler: each one closes it, resets its string, opens it for one Fill and
    ''' closes it again.
    ''' </summary>
    Private con As New OleDbConnection
    Private Sub connect()
        ' The string can't be changed on an open connection, so Close comes first; closing one
        ' already closed does nothing.
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_list_cheq_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon


        Dim ds As DataSet = New DataSet
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim da As OleDbDataAdapter = New OleDbDataAdapter


        connect()
        ' The DataSet is new and empty, so this Clear has nothing to remove.
        ds.Clear()

        ' Descending id order with TOP keeps the 30 highest ids, listed from highest down.
        cmd.CommandText = "SELECT top 30 * from tbl_cheq order by id desc"
        cmd.Parameters.Clear()
        cmd.Connection = con

        da.SelectCommand = cmd
        da.SelectCommand.Connection = con

        ' Finally closes the connection even when Open or Fill throws, and the exception still
        ' reaches the caller.
        Try
            con.Open()
            da.Fill(ds, "tbl_cheq")
        Finally
            con.Close()
        End Try

        Me.tbl_cheqBindingSource.DataSource = ds
        ' DataMember must match the table name passed to Fill, or the binding source finds no list
        ' to show.
        Me.tbl_cheqBindingSource.DataMember = "tbl_cheq"

        Me.MySettingsBindingSource.DataSource = My.Settings

        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

        Me.WindowState = FormWindowState.Maximized

        Me.ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ' Renders again with the rows just bound, after zoom and display mode are set.
        Me.ReportViewer1.RefreshReport()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Icon = main.Icon


        Dim ds As DataSet = New DataSet
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim da As OleDbDataAdapter = New OleDbDataAdapter


        connect()
        ds.Clear()

        ' Same query as on load, so a click reloads the latest 30 rows, including changes made
        ' since the form opened.
        cmd.CommandText = "SELECT top 30 * from tbl_cheq order by id desc"
        cmd.Parameters.Clear()
        cmd.Connection = con

        da.SelectCommand = cmd
        da.SelectCommand.Connection = con

        con.Open()
        da.Fill(ds, "tbl_cheq")


        con.Close()

        Me.tbl_cheqBindingSource.DataSource = ds
        Me.tbl_cheqBindingSource.DataMember = "tbl_cheq"

        Me.MySettingsBindingSource.DataSource = My.Settings

        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

        Me.WindowState = FormWindowState.Maximized

        Me.ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Icon = main.Icon


        Dim ds As DataSet = New DataSet
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim da As OleDbDataAdapter = New OleDbDataAdapter


        connect()
        ds.Clear()

        ' Same steps as Button1, but with the 100 highest ids.
        cmd.CommandText = "SELECT top 100 * from tbl_cheq order by id desc"
        cmd.Parameters.Clear()
        cmd.Connection = con

        da.SelectCommand = cmd
        da.SelectCommand.Connection = con

        con.Open()
        da.Fill(ds, "tbl_cheq")


        con.Close()

        Me.tbl_cheqBindingSource.DataSource = ds
        Me.tbl_cheqBindingSource.DataMember = "tbl_cheq"

        Me.MySettingsBindingSource.DataSource = My.Settings

        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

        Me.WindowState = FormWindowState.Maximized

        Me.ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Icon = main.Icon


        Dim ds As DataSet = New DataSet
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim da As OleDbDataAdapter = New OleDbDataAdapter


        connect()
        ds.Clear()

        ' With no TOP, the whole table is read into memory and rendered, so the cost grows with
        ' the row count.
        cmd.CommandText = "SELECT * from tbl_cheq order by id desc"
        cmd.Parameters.Clear()
        cmd.Connection = con

        da.SelectCommand = cmd
        da.SelectCommand.Connection = con

        Try
            con.Open()
            da.Fill(ds, "tbl_cheq")
        Finally
            con.Close()
        End Try

        Me.tbl_cheqBindingSource.DataSource = ds
        Me.tbl_cheqBindingSource.DataMember = "tbl_cheq"

        Me.MySettingsBindingSource.DataSource = My.Settings

        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

        Me.WindowState = FormWindowState.Maximized

        Me.ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
