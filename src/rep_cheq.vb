' Shows a cheque report, first for the newest row of tbl_cheq by id, then for the row whose
' sh_cheq matches the text typed in TextBox1. Both handlers share the form-level connection:
' connect resets its connection string before each query, and the connection is opened only around
' the Fill. The filled DataSet is bound through tbl_cheqBindingSource before the viewer is
' refreshed.
Imports System
Imports System.Data.OleDb


Public Class rep_cheq
    Dim con As New OleDbConnection ' create a new object


    ''' <summary>
    ''' Closing first allows the connection string to be reassigned, since it cannot change while
    ''' the connection is open.
    ''' </summary>
    Private Sub connect()
        con.Close()
        con.ConnectionString = connectiondb.con_str ' set a connection string from a module
    End Sub

    Private Sub rep_cheq_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load 

        Me.Icon = main.Icon
        Dim ds1 As New DataSet ' create a new object
        Dim cmd As New OleDbCommand 'create a new object
        Dim da As New OleDbDataAdapter 'create a new object

        Call connect() ' to connect to the database


        ' Loading the latest cheque for the report

        ds1.Clear()

        ' Descending id with top 1 loads only the highest-id row; an empty table gives the report
        ' no rows.
        cmd.CommandText = "SELECT top 1 * from tbl_cheq order by id desc"

        cmd.Parameters.Clear()

        cmd.Connection = con

        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        da.Fill(ds1, "tbl_cheq")
        con.Close()

        tbl_cheqBindingSource.DataSource = ds1
        tbl_cheqBindingSource.DataMember = "tbl_cheq"

        Me.MySettingsBindingSource.DataSource = My.Settings

        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Me.WindowState = FormWindowState.Maximized

        Me.ReportViewer1.LocalReport.DisplayName = Me.Text

        ' Refreshing after binding makes the report render the rows just loaded.
        Me.ReportViewer1.RefreshReport()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Searching

        Dim ds1 As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter

        Dim cheq_num As String

        cheq_num = TextBox1.Text

        Call connect()

        ds1.Clear()

        ' If several cheques share the number only one is shown; with no match the report is
        ' empty.
        cmd.CommandText = "SELECT top 1 * from tbl_cheq where sh_cheq=@sh_cheq"

        cmd.Parameters.Clear()

        ' OleDb matches parameters by position, so this single value fills the one placeholder.
        cmd.Parameters.Add("@sh_cheq", OleDbType.WChar).Value = cheq_num.ToString

        cmd.Connection = con

        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        ' Finally closes the connection even if Fill throws, so a later search can open it again.
        Try
            da.Fill(ds1, "tbl_cheq")
        Finally
            con.Close()
        End Try

        tbl_cheqBindingSource.DataSource = ds1
        tbl_cheqBindingSource.DataMember = "tbl_cheq"

        Me.MySettingsBindingSource.DataSource = My.Settings

        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Me.WindowState = FormWindowState.Maximized

        Me.ReportViewer1.LocalReport.DisplayName = Me.Text

        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

        Me.ReportViewer1.RefreshReport()


    End Sub
End Class
