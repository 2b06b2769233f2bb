' Shows the rows of tbl_hesab in a grid and copies one chosen row's bank, branch and account
' number to the kharid form. On load, load_all fills the shared ds, UID reruns the shared cmd, and
' the grid binds to ds. The select button fills one of four label slots on kharid, chosen by
' kharid.lbl_selected_row.
Imports System.Data
Imports System.Data.SqlClient
Public Class Z_active
    ''' <summary>
    ''' ds, cmd, sda and con are shared by all methods, so load_all and UID use the same command and
    ''' connection.
    ''' </summary>
    Dim ds As New DataSet
    Dim cmd As New SqlCommand
    Dim sda As New SqlDataAdapter
    Dim con As New SqlConnection
    Dim arr As New ArrayList
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Function load_all() As DataSet
        connect()
        ' Clearing first stops a refill from adding duplicate rows to the existing table.
        ds.Clear()
        cmd.CommandText = "SELECT bank_name,bank_shobe,bank_shobe_cod,sh_hesab,noe_hesab,sh_kart,id FROM tbl_hesab"
        cmd.Connection = con
        sda.SelectCommand = cmd
        sda.SelectCommand.Connection = con
        con.Open()
        sda.Fill(ds, "tbl_hesab")
        con.Close()
        Return ds
    End Function
    ''' <summary>
    ''' The connection is open only while the one command runs.
    ''' </summary>
    Private Sub UID(ByVal cmd As SqlCommand)
        connect()
        cmd.Connection = con
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub

    Private Sub hesab_find_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        load_all()
        ' cmd still holds the SELECT text set by load_all, so that query runs again here as a
        ' non-query; load_all must come first.
        UID(cmd)
        DataGridView1.DataSource = ds
        DataGridView1.DataMember = "tbl_hesab"
        With DataGridView1
            ' Widths follow the SELECT column order; column 6 is id, kept at width 1 with no
            ' header.
            .Columns(0).Width = 105
            .Columns(1).Width = 135
            .Columns(2).Width = 82
            .Columns(3).Width = 130
            .Columns(4).Width = 95
            .Columns(5).Width = 135
            .Columns(6).Width = 1
            .Columns(0).HeaderText = "نام بانک"
            .Columns(1).HeaderText = "شعبه"
            .Columns(2).HeaderText = "کد شعبه"
            .Columns(3).HeaderText = "شماره حساب"
            .Columns(4).HeaderText = "نوع حساب"
            .Columns(5).HeaderText = "شماره کارت"
        End With
    End Sub

    Private Sub btn_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_select.Click
        If DataGridView1.CurrentRow Is Nothing Then Return
        Dim rowIndex As Integer = DataGridView1.CurrentRow.Index
        ' Only the texts "1" to "4" fill a slot, each with grid columns 0, 1 and 3; any other text
        ' fills none.
        If kharid.lbl_selected_row.Text = "1" Then
            kharid.lbl_bank_1.Text = DataGridView1.Item(0, rowIndex).Value
            kharid.lbl_shobe1.Text = DataGridView1.Item(1, rowIndex).Value
            kharid.lbl_sh_hesab1.Text = DataGridView1.Item(3, rowIndex).Value
        End If
        If kharid.lbl_selected_row.Text = "2" Then
            kharid.lbl_bank_2.Text = DataGridView1.Item(0, rowIndex).Value
            kharid.lbl_shobe2.Text = DataGridView1.Item(1, rowIndex).Value
            kharid.lbl_sh_hesab2.Text = DataGridView1.Item(3, rowIndex).Value
        End If
        If kharid.lbl_selected_row.Text = "3" Then
            kharid.lbl_bank_3.Text = DataGridView1.Item(0, rowIndex).Value
            kharid.lbl_shobe3.Text = DataGridView1.Item(1, rowIndex).Value
            kharid.lbl_sh_hesab3.Text = DataGridView1.Item(3, rowIndex).Value
        End If
        If kharid.lbl_selected_row.Text = "4" Then
            kharid.lbl_bank_4.Text = DataGridView1.Item(0, rowIndex).Value
            kharid.lbl_shobe4.Text = DataGridView1.Item(1, rowIndex).Value
            kharid.lbl_sh_hesab4.Text = DataGridView1.Item(3, rowIndex).Value
        End If

        ' The window closes after every click with a current row, whether or not a slot was filled.
        Me.Close()
    End Sub
End Class
