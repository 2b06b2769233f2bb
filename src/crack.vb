' Lets the user pick a customer from tbl_moshtariyan and hand it to the kharid form. On load,
' load_all fills the class-level DataSet through the shared connection, command and adapter, and
' the grid is bound to it. Each filter box reruns one parameterized LIKE query into a fresh
' DataSet and rebinds the grid. Choosing a row copies its id, name and family into kharid, then
' closes this form.
Imports System.Data.SqlClient
Public Class crack
    ''' <summary>
    ''' Shared by load_all, UID and the Load handler; the filter handlers declare local con and cmd
    ''' that shadow these.
    ''' </summary>
    Dim ds As New DataSet
    Dim cmd As New SqlCommand
    Dim sda As New SqlDataAdapter
    Dim con As New SqlConnection
    Dim arr As New ArrayList
    ''' <summary>
    ''' Must run while con is closed, since a SqlConnection's connection string can only be set
    ''' then; every caller here runs it before Open and closes afterwards.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = con_str
    End Sub
    Private Function load_all() As DataSet

        Call connect()
        ' Empties the existing table so a repeat call refills it rather than appending the same
        ' rows twice.
        ds.Clear()
        cmd.CommandText = "SELECT jensiyat,name,family,father_name,tozihat,id FROM tbl_moshtariyan"
        cmd.Connection = con
        sda.SelectCommand = cmd
        sda.SelectCommand.Connection = con
        ' Opened explicitly, so Fill leaves it open and the Close below is needed.
        con.Open()
        sda.Fill(ds, "tbl_moshtariyan")

        con.Close()
        Return ds
    End Function
    ''' <summary>
    ''' The parameter shadows the field cmd; the passed command is bound to the shared connection
    ''' and run with ExecuteNonQuery between Open and Close.
    ''' </summary>
    Private Sub UID(ByVal cmd As SqlCommand)
        Call connect()

        cmd.Connection = con
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub
    Private Sub moshtari_find_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call load_all()
        Call UID(cmd)
        ' Bound to the DataSet filled by load_all; the table name must match the one given to
        ' Fill.
        DataGridView1.DataSource = ds
        DataGridView1.DataMember = "tbl_moshtariyan"
        With DataGridView1
            ' Indices follow the SELECT column order: 0 jensiyat, 1 name, 2 family, 3 father_name,
            ' 4 tozihat, 5 id.
            .Columns.Item(0).Width = 58
            .Columns.Item(1).Width = 118
            .Columns.Item(2).Width = 143
            .Columns.Item(3).Width = 95
            .Columns.Item(4).Width = 210
            ' A width of 1 keeps the id column in the grid, where btn_select reads it, while
            ' leaving it nearly invisible.
            .Columns.Item(5).Width = 1
            .Columns.Item(0).HeaderText = "جنسیت"
            .Columns.Item(1).HeaderText = "نام"
            .Columns.Item(2).HeaderText = "نام خانوادگی"
            .Columns.Item(3).HeaderText = "نام پدر"
            .Columns.Item(4).HeaderText = "توضیحات"
            .Columns.Item(5).HeaderText = "شناسه"
        End With
    End Sub
    Private Sub btn_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_select.Click
        Dim i As Integer
        ' With no current row there is nothing to copy, so the form stays open.
        If DataGridView1.CurrentRow Is Nothing Then Return
        i = DataGridView1.CurrentRow.Index

        ' Values go to kharid only when it is showing; either way this form closes below.
        If kharid.Visible = True Then
            kharid.lbl_moshtari_id.Text = DataGridView1.Item(5, i).Value
            ' Convert.ToString turns a DBNull cell into an empty string.
            kharid.lbl_moshtari_name.Text = Convert.ToString(DataGridView1.Item(1, i).Value)
            kharid.lbl_moshtari_family.Text = Convert.ToString(DataGridView1.Item(2, i).Value)
            kharid.txt_babat.Focus()
        End If

        Me.Close()
    End Sub


    Private Sub txt_name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_name.TextChanged
        Dim da As New SqlDataAdapter
        Dim dt As New DataSet


        Dim fname As String
        fname = txt_name.Text


        Dim fna, ton As String

        fna = txt_family.Text
        ton = txt_tozihat.Text

        Dim strqu As String
        ' Each box is a substring match, and the three conditions are ANDed. Typing "ali" in the
        ' name box gives name LIKE '%ali%'. An empty box gives '%%', which matches any value, and
        ' a NULL in name, family or tozihat is compared as empty text.
        strqu = "SELECT jensiyat,name,family,father_name,tozihat,id FROM tbl_moshtariyan WHERE ((ISNULL(tbl_moshtariyan.name, N'') Like '%'+ @name +'%') And (ISNULL(tbl_moshtariyan.family, N'') Like '%'+ @family +'%') And (ISNULL(tbl_moshtariyan.tozihat, N'') Like '%'+ @tozihat +'%'))"

        Using con As New SqlConnection(con_str)

            Dim cmd As New SqlCommand(strqu, con)

            ' Typed as NVarChar so Persian text compares as Unicode; as parameters, a quote typed
            ' in a box is data, not SQL, though % and _ still act as LIKE wildcards.
            cmd.Parameters.Add("@name", SqlDbType.NVarChar).Value = fname.ToString()
            cmd.Parameters.Add("@family", SqlDbType.NVarChar).Value = fna.ToString()
            cmd.Parameters.Add("@tozihat", SqlDbType.NVarChar).Value = ton.ToString()

            da.SelectCommand = cmd
            da.SelectCommand.Connection = con

            con.Open()
            dt.Clear()
            da.Fill(dt, "tbl_moshtariyan")

            ' Rebinding to this new DataSet replaces the one loaded at startup.
            DataGridView1.DataSource = dt
            DataGridView1.DataMember = "tbl_moshtariyan"
            con.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Same query and binding as txt_name_TextChanged, reading all three boxes again.
    ''' </summary>
    Private Sub txt_family_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_family.TextChanged
        Dim da As New SqlDataAdapter
        Dim dt As New DataSet


        Dim fname As String
        fname = txt_name.Text


        Dim fna, ton As String

        fna = txt_family.Text
        ton = txt_tozihat.Text

        Dim strqu As String
        strqu = "SELECT jensiyat,name,family,father_name,tozihat,id FROM tbl_moshtariyan WHERE ((ISNULL(tbl_moshtariyan.name, N'') Like '%'+ @name +'%') And (ISNULL(tbl_moshtariyan.family, N'') Like '%'+ @family +'%') And (ISNULL(tbl_moshtariyan.tozihat, N'') Like '%'+ @tozihat +'%'))"


        Using con As New SqlConnection(con_str)

            Dim cmd As New SqlCommand(strqu, con)

            cmd.Parameters.Add("@name", SqlDbType.NVarChar).Value = fname.ToString()
            cmd.Parameters.Add("@family", SqlDbType.NVarChar).Value = fna.ToString()
            cmd.Parameters.Add("@tozihat", SqlDbType.NVarChar).Value = ton.ToString()

            da.SelectCommand = cmd
            da.SelectCommand.Connection = con

            con.Open()
            dt.Clear()
            da.Fill(dt, "tbl_moshtariyan")

            DataGridView1.DataSource = dt
            DataGridView1.DataMember = "tbl_moshtariyan"
            con.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Also reads all three boxes, so name 'ali' with tozihat 'x' shows only rows matching both,
    ''' whichever box was typed in last.
    ''' </summary>
    Private Sub txt_tozihat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_tozihat.TextChanged
        Dim da As New SqlDataAdapter
        Dim dt As New DataSet


        Dim fname As String
        fname = txt_name.Text


        Dim fna, ton As String

        fna = txt_family.Text
        ton = txt_tozihat.Text

        Dim strqu As String
        strqu = "SELECT jensiyat,name,family,father_name,tozihat,id FROM tbl_moshtariyan WHERE ((ISNULL(tbl_moshtariyan.name, N'') Like '%'+ @name +'%') And (ISNULL(tbl_moshtariyan.family, N'') Like '%'+ @family +'%') And (ISNULL(tbl_moshtariyan.tozihat, N'') Like '%'+ @tozihat +'%'))"


        Using con As New SqlConnection(con_str)

            Dim cmd As New SqlCommand(strqu, con)

            cmd.Parameters.Add("@name", SqlDbType.NVarChar).Value = fname.ToString()
            cmd.Parameters.Add("@family", SqlDbType.NVarChar).Value = fna.ToString()
            cmd.Parameters.Add("@tozihat", SqlDbType.NVarChar).Value = ton.ToString()

            da.SelectCommand = cmd
            da.SelectCommand.Connection = con

            con.Open()
            dt.Clear()
            da.Fill(dt, "tbl_moshtariyan")

            DataGridView1.DataSource = dt
            DataGridView1.DataMember = "tbl_moshtariyan"
            con.Close()
        End Using
    End Sub
End Class
