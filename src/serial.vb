' Lets the user browse the bank branch rows of tbl_bank_ha in a grid, narrow them with four text
' boxes, then close the form. On load, load_all uses the shared connection, command, adapter and
' dataset fields to fill the grid with every row. Each TextChanged handler instead builds its own
' connection, adapter and dataset. It reads all four boxes, runs one parameterised LIKE query and
' rebinds the grid to the result. The branch-code box only accepts digits and backspace.
Imports System.Data.SqlClient
Public Class serial

    ''' <summary>
    ''' Shared by load_all and the Load handler; the grid shows this dataset until the first filter
    ''' handler rebinds it to a new one.
    ''' </summary>
    Dim ds As New DataSet
    Dim cmd As New SqlCommand
    Dim sda As New SqlDataAdapter
    Dim con As New SqlConnection
    Dim arr As New ArrayList
    ''' <summary>
    ''' Only assigns the connection string, which ADO.NET refuses to change on an open connection.
    ''' It therefore works only while con is closed, and both callers close it again on success. An
    ''' exception between Open and Close leaves con open.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Function load_all() As DataSet
        connect()
        ' Clear removes rows already held in ds, so a repeat call does not stack another copy of
        ' the table's rows onto tbl_bank_ha.
        ds.Clear()
        cmd.CommandText = "SELECT bank_name,bank_shobe,bank_cod_shobe,bank_address,bank_tel,bank_tel2 FROM tbl_bank_ha"
        cmd.Connection = con
        sda.SelectCommand = cmd
        sda.SelectCommand.Connection = con
        con.Open()
        ' Fill creates or reuses the table named tbl_bank_ha inside ds, and the Load handler binds
        ' the grid by that same name.
        sda.Fill(ds, "tbl_bank_ha")
        con.Close()
        Return ds
    End Function

    ''' <summary>
    ''' Runs whatever command it is given without reading rows back, opening con just for the call
    ''' and closing it afterwards.
    ''' </summary>
    Private Sub UID(ByVal cmd As SqlCommand)
        connect()
        cmd.Connection = con
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub

    Private Sub btn_select_Click(sender As Object, e As EventArgs) Handles btn_select.Click
        Dim row As Integer
        ' CurrentRow is Nothing when the grid has no current row, so the index is read only when
        ' one exists.
        If Me.DataGridView1.CurrentRow IsNot Nothing Then
            row = Me.DataGridView1.CurrentRow.Index
        End If

        ' The form closes whether or not a row was current.
        Me.Close()

    End Sub
    Private Sub bank_find_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The returned dataset is not kept; the binding below relies on load_all having filled the
        ' field ds.
        load_all()
        ' cmd here is the shared field, still carrying the SELECT that load_all set on it.
        UID(cmd)
        Me.DataGridView1.DataSource = ds
        ' DataMember picks the tbl_bank_ha table out of the bound dataset.
        Me.DataGridView1.DataMember = "tbl_bank_ha"
        With Me.DataGridView1
            ' Indexes 0 to 5 follow the column order of the SELECT in load_all. A query with fewer
            ' than six columns makes these lines throw, and reordering it mislabels the headers.
            .Columns(0).Width = 80
            .Columns(1).Width = 168
            .Columns(2).Width = 82
            .Columns(3).Width = 186
            .Columns(4).Width = 88
            .Columns(5).Width = 88
            .Columns(0).HeaderText = "نام بانک"
            .Columns(1).HeaderText = "شعبه"
            .Columns(2).HeaderText = "کد شعبه"
            .Columns(3).HeaderText = "آدرس"
            .Columns(4).HeaderText = "تلفن"
            .Columns(5).HeaderText = "تلفن2"
        End With
    End Sub

    ''' <summary>
    ''' Typing in the branch box re-runs the search with all four boxes, so the filters combine with
    ''' And; the other three TextChanged handlers repeat this body unchanged.
    ''' </summary>
    Private Sub txt_shobe_TextChanged(sender As Object, e As EventArgs) Handles txt_shobe.TextChanged

        Dim sda As New SqlDataAdapter
        Dim dbDataSet As New DataSet

        Dim bank_name As String
        Dim bank_shobe As String
        Dim bank_cod_shobe As String
        Dim bank_address As String

        bank_name = Me.txt_bank_name.Text
        bank_shobe = Me.txt_shobe.Text
        bank_cod_shobe = Me.txt_cod_shobe.Text
        bank_address = Me.txt_address.Text

        Dim query As String
        ' Each box becomes a contains-match: typing 12 in the branch-code box gives the pattern
        ' '%12%', which matches 12, 312 or 1205. An empty box gives '%%', which matches any
        ' non-NULL value, yet a row with NULL in any of the four columns never matches. Characters
        ' such as % or _ typed by the user act as LIKE wildcards.
        query = "SELECT bank_name,bank_shobe,bank_cod_shobe,bank_address,bank_tel,bank_tel2 FROM tbl_bank_ha WHERE (((tbl_bank_ha.bank_name) Like '%'+ @bank_name +'%') And ((tbl_bank_ha.bank_shobe) Like '%'+ @bank_shobe +'%') And ((tbl_bank_ha.bank_cod_shobe) Like '%'+ @bank_cod_shobe +'%') And ((tbl_bank_ha.bank_address) Like '%'+ @bank_address +'%'))"
        ' Using disposes this local connection even if Fill throws, which the shared con does not
        ' get.
        Using con As New SqlConnection(connectiondb.con_str)

            Dim command As New SqlCommand(query, con)
            ' Box text is sent as NVarChar parameter values, so a quote in a box is matched as a
            ' character and not read as SQL.
            command.Parameters.Add("@bank_name", SqlDbType.NVarChar).Value = bank_name.ToString
            command.Parameters.Add("@bank_shobe", SqlDbType.NVarChar).Value = bank_shobe.ToString
            command.Parameters.Add("@bank_cod_shobe", SqlDbType.NVarChar).Value = bank_cod_shobe.ToString
            command.Parameters.Add("@bank_address", SqlDbType.NVarChar).Value = bank_address.ToString

            sda.SelectCommand = command
            sda.SelectCommand.Connection = con
            con.Open()
            dbDataSet.Clear()
            sda.Fill(dbDataSet, "tbl_bank_ha")
            ' The grid switches to this new dataset, and the field ds from load_all is no longer
            ' shown.
            Me.DataGridView1.DataSource = dbDataSet
            Me.DataGridView1.DataMember = "tbl_bank_ha"
            con.Close()
        End Using

    End Sub

    Private Sub txt_cod_shobe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_cod_shobe.KeyPress
        ' Only digits and backspace (Keys.Back, character 8) get through; every other key press is
        ' marked handled, so the box ignores it. Char.IsDigit also accepts Unicode decimal digits
        ' from other scripts.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same search as txt_shobe_TextChanged, fired by the branch-code box.
    ''' </summary>
    Private Sub txt_cod_shobe_TextChanged(sender As Object, e As EventArgs) Handles txt_cod_shobe.TextChanged
        Dim sda As New SqlDataAdapter
        Dim dbDataSet As New DataSet

        Dim bank_name As String
        Dim bank_shobe As String
        Dim bank_cod_shobe As String
        Dim bank_address As String

        bank_name = Me.txt_bank_name.Text
        bank_shobe = Me.txt_shobe.Text
        bank_cod_shobe = Me.txt_cod_shobe.Text
        bank_address = Me.txt_address.Text

        Dim query As String
        query = "SELECT bank_name,bank_shobe,bank_cod_shobe,bank_address,bank_tel,bank_tel2 FROM tbl_bank_ha WHERE (((tbl_bank_ha.bank_name) Like '%'+ @bank_name +'%') And ((tbl_bank_ha.bank_shobe) Like '%'+ @bank_shobe +'%') And ((tbl_bank_ha.bank_cod_shobe) Like '%'+ @bank_cod_shobe +'%') And ((tbl_bank_ha.bank_address) Like '%'+ @bank_address +'%'))"
        Using con As New SqlConnection(connectiondb.con_str)

            Dim command As New SqlCommand(query, con)
            command.Parameters.Add("@bank_name", SqlDbType.NVarChar).Value = bank_name.ToString
            command.Parameters.Add("@bank_shobe", SqlDbType.NVarChar).Value = bank_shobe.ToString
            command.Parameters.Add("@bank_cod_shobe", SqlDbType.NVarChar).Value = bank_cod_shobe.ToString
            command.Parameters.Add("@bank_address", SqlDbType.NVarChar).Value = bank_address.ToString

            sda.SelectCommand = command
            sda.SelectCommand.Connection = con
            con.Open()
            dbDataSet.Clear()
            sda.Fill(dbDataSet, "tbl_bank_ha")
            Me.DataGridView1.DataSource = dbDataSet
            Me.DataGridView1.DataMember = "tbl_bank_ha"
            con.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Same search, fired by the bank-name box.
    ''' </summary>
    Private Sub txt_bank_name_TextChanged(sender As Object, e As EventArgs) Handles txt_bank_name.TextChanged
        Dim sda As New SqlDataAdapter
        Dim dbDataSet As New DataSet

        Dim bank_name As String
        Dim bank_shobe As String
        Dim bank_cod_shobe As String
        Dim bank_address As String

        bank_name = Me.txt_bank_name.Text
        bank_shobe = Me.txt_shobe.Text
        bank_cod_shobe = Me.txt_cod_shobe.Text
        bank_address = Me.txt_address.Text

        Dim query As String
        query = "SELECT bank_name,bank_shobe,bank_cod_shobe,bank_address,bank_tel,bank_tel2 FROM tbl_bank_ha WHERE (((tbl_bank_ha.bank_name) Like '%'+ @bank_name +'%') And ((tbl_bank_ha.bank_shobe) Like '%'+ @bank_shobe +'%') And ((tbl_bank_ha.bank_cod_shobe) Like '%'+ @bank_cod_shobe +'%') And ((tbl_bank_ha.bank_address) Like '%'+ @bank_address +'%'))"
        Using con As New SqlConnection(connectiondb.con_str)

            Dim command As New SqlCommand(query, con)
            command.Parameters.Add("@bank_name", SqlDbType.NVarChar).Value = bank_name.ToString
            command.Parameters.Add("@bank_shobe", SqlDbType.NVarChar).Value = bank_shobe.ToString
            command.Parameters.Add("@bank_cod_shobe", SqlDbType.NVarChar).Value = bank_cod_shobe.ToString
            command.Parameters.Add("@bank_address", SqlDbType.NVarChar).Value = bank_address.ToString

            sda.SelectCommand = command
            sda.SelectCommand.Connection = con
            con.Open()
            dbDataSet.Clear()
            sda.Fill(dbDataSet, "tbl_bank_ha")
            Me.DataGridView1.DataSource = dbDataSet
            Me.DataGridView1.DataMember = "tbl_bank_ha"
            con.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Same search, fired by the address box; with the other three handlers it keeps the grid in
    ''' step with every box.
    ''' </summary>
    Private Sub txt_address_TextChanged(sender As Object, e As EventArgs) Handles txt_address.TextChanged
        Dim sda As New SqlDataAdapter
        Dim dbDataSet As New DataSet

        Dim bank_name As String
        Dim bank_shobe As String
        Dim bank_cod_shobe As String
        Dim bank_address As String

        bank_name = Me.txt_bank_name.Text
        bank_shobe = Me.txt_shobe.Text
        bank_cod_shobe = Me.txt_cod_shobe.Text
        bank_address = Me.txt_address.Text

        Dim query As String
        query = "SELECT bank_name,bank_shobe,bank_cod_shobe,bank_address,bank_tel,bank_tel2 FROM tbl_bank_ha WHERE (((tbl_bank_ha.bank_name) Like '%'+ @bank_name +'%') And ((tbl_bank_ha.bank_shobe) Like '%'+ @bank_shobe +'%') And ((tbl_bank_ha.bank_cod_shobe) Like '%'+ @bank_cod_shobe +'%') And ((tbl_bank_ha.bank_address) Like '%'+ @bank_address +'%'))"
        Using con As New SqlConnection(connectiondb.con_str)

            Dim command As New SqlCommand(query, con)
            command.Parameters.Add("@bank_name", SqlDbType.NVarChar).Value = bank_name.ToString
            command.Parameters.Add("@bank_shobe", SqlDbType.NVarChar).Value = bank_shobe.ToString
            command.Parameters.Add("@bank_cod_shobe", SqlDbType.NVarChar).Value = bank_cod_shobe.ToString
            command.Parameters.Add("@bank_address", SqlDbType.NVarChar).Value = bank_address.ToString

            sda.SelectCommand = command
            sda.SelectCommand.Connection = con
            con.Open()
            dbDataSet.Clear()
            sda.Fill(dbDataSet, "tbl_bank_ha")
            Me.DataGridView1.DataSource = dbDataSet
            Me.DataGridView1.DataMember = "tbl_bank_ha"
            con.Close()
        End Using
    End Sub
End Class
