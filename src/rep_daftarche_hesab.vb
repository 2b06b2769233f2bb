''' <summary>
''' Shows a report of one account's rows from tbl_variz_bardasht, with the account number taken from
''' LBL_HESAB_NO through an OleDb query. Both load_data and Button2_Click follow the same steps.
''' They save header text to My.Settings, run a full query to sum mablagh into
''' My.Settings.mande_hesab, clear the DataSet, then refill it for display. load_data displays only
''' the newest row, while Button2_Click displays every row, oldest first. The report reads the rows
''' through tbl_variz_bardashtBindingSource and the header and balance through
''' MySettingsBindingSource. Closing the form restores the variz_bardasht form's window to Normal.
''' </summary>
Public Class rep_daftarche_hesab

    Dim con As New OleDb.OleDbConnection
    ''' <summary>
    ''' Every query goes through this one shared connection. It is closed first because an
    ''' OleDbConnection refuses a ConnectionString change while open, and each caller opens it again
    ''' right after.
    ''' </summary>
    Private Sub connect()
        con.Close()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_daftarche_hesab_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        variz_bardasht.WindowState = FormWindowState.Normal
    End Sub

    Private Sub rep_daftarche_hesab_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon

    End Sub
    ''' <summary>
    ''' The balance always comes from the full row set, even though only the single newest row is
    ''' shown afterwards.
    ''' </summary>
    Sub load_data()
        My.Settings.name_gharzolhasane = main.lbl_name_gharzolhasane.Text
        My.Settings.name_header = LBL_HESAB_NO.Text + "-" + lbl_moshtari.Text
        My.Settings.Save()
        Dim cmd As New OleDb.OleDbCommand
        Dim da As New OleDb.OleDbDataAdapter
        Dim dt As New DataSet
        Dim num_hesab As String
        num_hesab = LBL_HESAB_NO.Text
        connect()
        dt.Clear()
        cmd.CommandText = "SELECT * from tbl_variz_bardasht where sh_hesab=@sh_hesab order by id desc"
        cmd.Parameters.Clear()
        cmd.Parameters.Add("@sh_hesab", OleDb.OleDbType.WChar).Value = num_hesab.ToString()
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        da.Fill(dt, "tbl_variz_bardasht")
        con.Close()
        Try
            ' The filter is built from the label text with no quotes around it. Any exception
            ' here, whether from the expression or the result, makes the balance "0". For example,
            ' rows with mablagh 100, 250 and 50 give 400.
            My.Settings.mande_hesab = dt.Tables("tbl_variz_bardasht").Compute("sum(mablagh)", "sh_hesab =" + LBL_HESAB_NO.Text)
            My.Settings.Save()

        Catch ex As Exception
            My.Settings.mande_hesab = "0"
            My.Settings.Save()
        End Try

        connect()
        ' DataSet.Clear keeps the table but drops its rows, so the next Fill replaces the summed
        ' rows instead of appending to them.
        dt.Clear()
        ' TOP 1 with a descending id order keeps only the row with the highest id.
        cmd.CommandText = "SELECT top 1 * from tbl_variz_bardasht where sh_hesab=@sh_hesab order by id desc"
        cmd.Parameters.Clear()
        cmd.Parameters.Add("@sh_hesab", OleDb.OleDbType.WChar).Value = num_hesab.ToString()
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        da.Fill(dt, "tbl_variz_bardasht")
        con.Close()

        Me.tbl_variz_bardashtBindingSource.DataSource = dt
        Me.tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"
        ' Binding My.Settings lets the report print the header and the balance saved above.
        Me.MySettingsBindingSource.DataSource = My.Settings
        Me.WindowState = FormWindowState.Maximized
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This only opens hesab_search; no report data is reloaded here.
        hesab_search.Show()
    End Sub

    ''' <summary>
    ''' This repeats load_data step for step, except that the display query returns all of the
    ''' account's rows.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Settings.name_gharzolhasane = main.lbl_name_gharzolhasane.Text
        My.Settings.name_header = LBL_HESAB_NO.Text + "-" + lbl_moshtari.Text
        My.Settings.Save()
        Dim cmd As New OleDb.OleDbCommand
        Dim da As New OleDb.OleDbDataAdapter
        Dim dt As New DataSet
        Dim num_hesab As String
        num_hesab = LBL_HESAB_NO.Text
        connect()
        dt.Clear()
        cmd.CommandText = "SELECT * from tbl_variz_bardasht where sh_hesab=@sh_hesab order by id desc"
        cmd.Parameters.Clear()
        cmd.Parameters.Add("@sh_hesab", OleDb.OleDbType.WChar).Value = num_hesab.ToString()
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        da.Fill(dt, "tbl_variz_bardasht")
        con.Close()
        Try
            My.Settings.mande_hesab = dt.Tables("tbl_variz_bardasht").Compute("sum(mablagh)", "sh_hesab =" + LBL_HESAB_NO.Text)
            My.Settings.Save()

        Catch ex As Exception
            My.Settings.mande_hesab = "0"
            My.Settings.Save()
        End Try
        connect()
        dt.Clear()
        ' The ascending id order lists rows oldest first, the reverse of the summing query.
        cmd.CommandText = "SELECT  * from tbl_variz_bardasht where sh_hesab=@sh_hesab order by id "
        cmd.Parameters.Clear()
        cmd.Parameters.Add("@sh_hesab", OleDb.OleDbType.WChar).Value = num_hesab.ToString()
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        da.Fill(dt, "tbl_variz_bardasht")
        con.Close()

        Me.tbl_variz_bardashtBindingSource.DataSource = dt
        Me.tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"
        Me.MySettingsBindingSource.DataSource = My.Settings
        Me.WindowState = FormWindowState.Maximized
        ReportViewer1.LocalReport.DisplayName = Me.Text
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
