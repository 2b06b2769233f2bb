' Builds an account-list report from an OLE DB database and shows it in a ReportViewer. Clicking
' Button1 runs one grouped query over the opening, transaction and customer tables, fills a
' DataSet and binds it to the report together with My.Settings. CheckBox1 decides whether the
' query is also filtered by the account type chosen in Combo_noe_hesab. The shared connection gets
' its connection string from connect() before each open.
Imports System.Data
Imports System.Data.OleDb
Public Class rep_list_hesab
    ''' <summary>
    ''' Shared by both branches of Button1_Click, which call connect() and then open it and close it
    ''' around each Fill.
    ''' </summary>
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_list_hesab_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub

    ''' <summary>
    ''' Enables Combo_noe_hesab only while CheckBox1 is checked, matching the branch of
    ''' Button1_Click that reads the combo.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then

            Combo_noe_hesab.Enabled = True
        Else
            Combo_noe_hesab.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Both branches repeat the same fill, bind and display steps; they differ only in the HAVING
    ''' clause and the parameter.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CheckBox1.Checked = True Then

            Dim ds_list_hesab = New DataSet()
            Dim cmd_list_hesab As OleDbCommand = New OleDbCommand
            Dim da_list_hesab As OleDbDataAdapter = New OleDbDataAdapter()
            connect()
            ds_list_hesab.Clear()
            ' Produces one row per account; SumOfmablagh adds every mablagh of that account
            ' whatever its type, so amounts of 100 and 50 give 150. MinOfnoe_variz is the
            ' lowest-sorting type value, and HAVING keeps the account only when that minimum
            ' equals one of the two literals.
            cmd_list_hesab.CommandText = _
            "SELECT tbl_moshtari.name, tbl_moshtari.family, tbl_moshtari.pedar, tbl_moshtari.sh_sh, tbl_moshtari.cod_melli, tbl_eftetah.noe_hesab, tbl_eftetah.date_eftetah," & _
            " MIN(tbl_variz_bardasht.noe_variz) AS MinOfnoe_variz, SUM(tbl_variz_bardasht.mablagh) AS SumOfmablagh, tbl_eftetah.sh_hesab AS hesab" & _
            " FROM ((tbl_eftetah INNER JOIN tbl_variz_bardasht ON tbl_eftetah.sh_hesab = tbl_variz_bardasht.sh_hesab)" & _
            " INNER JOIN tbl_moshtari ON tbl_eftetah.moshtari_id = tbl_moshtari.id)" & _
            " GROUP BY tbl_moshtari.name, tbl_moshtari.family, tbl_moshtari.pedar, tbl_moshtari.sh_sh, tbl_moshtari.cod_melli, tbl_eftetah.noe_hesab, " & _
            "tbl_eftetah.date_eftetah, tbl_eftetah.sh_hesab HAVING        (MIN(tbl_variz_bardasht.noe_variz) = 'برداشت از حساب') AND (tbl_eftetah.noe_hesab = @noe_hesab) OR" & _
            " (MIN(tbl_variz_bardasht.noe_variz) = 'واریز به حساب') AND (tbl_eftetah.noe_hesab = @noe_hesab)"

            cmd_list_hesab.Parameters.Clear()
            ' Because AND binds tighter than OR, each alternative in the HAVING clause requires
            ' noe_hesab to equal the combo text.
            cmd_list_hesab.Parameters.Add("@noe_hesab", OleDbType.VarChar).Value = Combo_noe_hesab.Text
            cmd_list_hesab.Connection = con
            da_list_hesab.SelectCommand = cmd_list_hesab
            da_list_hesab.SelectCommand.Connection = con
            ' Opened before Try, so a failed Open throws before Finally, while a failed Fill still
            ' closes the connection.
            con.Open()
            Try
                ' This table name must match the DataMember set below, or the binding source finds
                ' no rows.
                da_list_hesab.Fill(ds_list_hesab, "tbl_variz_bardasht")

            Finally
                con.Close()
            End Try
            list_hesabBindingSource.DataSource = ds_list_hesab
            list_hesabBindingSource.DataMember = "tbl_variz_bardasht"
            ' Binds the application settings as a second data source for the report.
            MySettingsBindingSource.DataSource = My.Settings
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

            Me.WindowState = FormWindowState.Maximized
            Me.ReportViewer1.LocalReport.DisplayName = Me.Text
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ' Called last so the report renders with the data source and display settings already
            ' applied.
            Me.ReportViewer1.RefreshReport()
        Else
            Dim ds_list_hesab = New DataSet()
            Dim cmd_list_hesab As OleDbCommand = New OleDbCommand
            Dim da_list_hesab As OleDbDataAdapter = New OleDbDataAdapter()
            connect()
            ds_list_hesab.Clear()
            ' Same query as the checked branch without the account-type condition, so accounts of
            ' every type are listed.
            cmd_list_hesab.CommandText = _
            "SELECT tbl_moshtari.name, tbl_moshtari.family, tbl_moshtari.pedar, tbl_moshtari.sh_sh, tbl_moshtari.cod_melli, tbl_eftetah.noe_hesab, tbl_eftetah.date_eftetah," & _
            " MIN(tbl_variz_bardasht.noe_variz) AS MinOfnoe_variz, SUM(tbl_variz_bardasht.mablagh) AS SumOfmablagh, tbl_eftetah.sh_hesab AS hesab" & _
            " FROM ((tbl_eftetah INNER JOIN tbl_variz_bardasht ON tbl_eftetah.sh_hesab = tbl_variz_bardasht.sh_hesab)" & _
            " INNER JOIN tbl_moshtari ON tbl_eftetah.moshtari_id = tbl_moshtari.id)" & _
            " GROUP BY tbl_moshtari.name, tbl_moshtari.family, tbl_moshtari.pedar, tbl_moshtari.sh_sh, tbl_moshtari.cod_melli, tbl_eftetah.noe_hesab, " & _
            "tbl_eftetah.date_eftetah, tbl_eftetah.sh_hesab HAVING        (MIN(tbl_variz_bardasht.noe_variz) = 'برداشت از حساب') OR" & _
            " (MIN(tbl_variz_bardasht.noe_variz) = 'واریز به حساب') "

            ' No parameters are added because this query has no placeholders.
            cmd_list_hesab.Parameters.Clear()
            cmd_list_hesab.Connection = con
            da_list_hesab.SelectCommand = cmd_list_hesab
            da_list_hesab.SelectCommand.Connection = con
            con.Open()
            Try
                da_list_hesab.Fill(ds_list_hesab, "tbl_variz_bardasht")

            Finally
                con.Close()
            End Try
            list_hesabBindingSource.DataSource = ds_list_hesab
            list_hesabBindingSource.DataMember = "tbl_variz_bardasht"
            MySettingsBindingSource.DataSource = My.Settings
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

            Me.WindowState = FormWindowState.Maximized
            Me.ReportViewer1.LocalReport.DisplayName = Me.Text
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
End Class
