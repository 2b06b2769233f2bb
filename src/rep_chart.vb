Imports System
Imports System.Data.OleDb


Public Class rep_chart
    Dim con As New OleDbConnection ' create a new object


    Private Sub connect()
        con.Close()
        con.ConnectionString = connectiondb.con_str ' set a connection string from a module
    End Sub


    Private Sub rep_chart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load 

        Me.Icon = main.Icon

        Dim ds1 As New DataSet ' create a new object
        Dim cmd As New OleDbCommand 'create a new object
        Dim da As New OleDbDataAdapter 'create a new object

        Call connect() ' to connect to the database

        ' Loading the deposit, withdrawal, loan and installment records for the report

        ds1.Clear()

        ' Only rows whose noe_variz equals one of these four texts exactly reach the chart; any
        ' other type is left out. Sorting by noe_variz keeps rows of the same type together.
        cmd.CommandText = "SELECT * from tbl_variz_bardasht where noe_variz='واریز به حساب' or noe_variz='برداشت از حساب' or noe_variz='پرداخت وام' or noe_variz='بازپرداخت قسط' order by noe_variz"

        cmd.Parameters.Clear()

        cmd.Connection = con

        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        da.Fill(ds1, "tbl_variz_bardasht")
        con.Close()

        ' The table name given to Fill must match DataMember, or the report's DataSet1 source
        ' finds no table.
        tbl_variz_bardashtBindingSource.DataSource = ds1
        tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"

        Me.MySettingsBindingSource.DataSource = My.Settings

        Me.WindowState = FormWindowState.Maximized

        Me.ReportViewer1.LocalReport.DisplayName = Me.Text

        Me.ReportViewer1.RefreshReport()


        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

    End Sub
End Class
