' Searches the View_search_vam view with four text filters and shows up to 300 matching rows in
' DataGridView1. On a double-click, it copies the chosen row into whichever of baz_pardakht,
' rep_vam and daftarche_aghsat is visible, then hides itself. load_data runs on form load, on
' every text change in the four filter boxes and when CheckBox1 toggles. Each run opens its own
' connection from connectiondb.con_str. Grid column indexes 0 to 10 are used for formatting and
' for copying values, so the view's column order must stay fixed.
Imports System.Data.OleDb
Public Class vam_search
    ''' <summary>
    ''' Only given a connection string in connect and closed in the catch handlers; the queries
    ''' below use their own Using connections.
    ''' </summary>
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    ''' <summary>
    ''' Each filter is wrapped in % on both sides, so an empty box matches any non-null value and
    ''' typing 12 in txt_id matches ids 12, 512 and 1203. All four conditions must hold, and in SQL
    ''' a NULL in a filtered column makes LIKE fail, so such rows never show.
    ''' </summary>
    Private Sub load_data()
        Try

            ' Checked means no condition on tozihat; unchecked adds a NOT LIKE on a fixed Persian
            ' phrase, which drops rows whose tozihat contains it.
            If CheckBox1.Checked = True Then
                Dim da As New OleDbDataAdapter()
                Dim ds As New DataSet()
                Dim id As String = txt_id.Text
                Dim sh_hesab As String = txt_sh_hesab.Text
                Dim name As String = txt_name.Text
                Dim family As String = txt_family.Text
                ' TOP 300 caps the rows fetched, since this query reruns on every keystroke.
                Dim qr As String = "SELECT top 300 * FROM View_search_vam where (((View_search_vam.id) Like '%'+ @id +'%') And ((View_search_vam.sh_hesab) Like '%'+ @sh_hesab +'%') And ((View_search_vam.name) Like '%'+ @name +'%') And ((View_search_vam.family) Like '%'+ @family +'%')) "

                Using dbconnection As New OleDb.OleDbConnection(connectiondb.con_str)
                    Dim cmd As New OleDbCommand(qr, dbconnection)

                    ' OleDb binds parameters by position, not by name, so these Add calls must
                    ' follow the order of the placeholders in qr: id, sh_hesab, name, family.
                    cmd.Parameters.Add("@id", OleDbType.WChar).Value = id.ToString
                    cmd.Parameters.Add("@sh_hesab", OleDbType.WChar).Value = sh_hesab.ToString
                    cmd.Parameters.Add("@name", OleDbType.WChar).Value = name.ToString
                    cmd.Parameters.Add("@family", OleDbType.WChar).Value = family.ToString

                    da.SelectCommand = cmd
                    da.SelectCommand.Connection = dbconnection
                    dbconnection.Open()
                    ds.Clear()
                    ' Fill creates a table named View_search_vam in ds, which is the name
                    ' DataMember then selects for the grid.
                    da.Fill(ds, "View_search_vam")
                    DataGridView1.DataSource = ds
                    DataGridView1.DataMember = "View_search_vam"

                    dbconnection.Close()
                End Using
            Else
                Dim da As New OleDbDataAdapter()
                Dim ds As New DataSet()
                Dim id As String = txt_id.Text
                Dim sh_hesab As String = txt_sh_hesab.Text
                Dim name As String = txt_name.Text
                Dim family As String = txt_family.Text
                ' The tozihat condition is a literal rather than a placeholder, so family is still
                ' the fourth parameter bound. Rows with a NULL tozihat also fail NOT LIKE and are
                ' dropped.
                Dim qr As String = "SELECT top 300 * FROM View_search_vam where (((View_search_vam.id) Like '%'+ @id +'%') And ((View_search_vam.sh_hesab) Like '%'+ @sh_hesab +'%') And ((View_search_vam.name) Like '%'+ @name +'%') And ((View_search_vam.tozihat) not Like '%'+ 'تسویه شده' +'%' ) And ((View_search_vam.family) Like '%'+ @family +'%'))"

                Using dbconnection As New OleDb.OleDbConnection(connectiondb.con_str)
                    Dim cmd As New OleDbCommand(qr, dbconnection)

                    cmd.Parameters.Add("@id", OleDbType.WChar).Value = id.ToString
                    cmd.Parameters.Add("@sh_hesab", OleDbType.WChar).Value = sh_hesab.ToString
                    cmd.Parameters.Add("@name", OleDbType.WChar).Value = name.ToString
                    cmd.Parameters.Add("@family", OleDbType.WChar).Value = family.ToString

                    da.SelectCommand = cmd
                    da.SelectCommand.Connection = dbconnection
                    dbconnection.Open()
                    ds.Clear()
                    da.Fill(ds, "View_search_vam")
                    DataGridView1.DataSource = ds
                    DataGridView1.DataMember = "View_search_vam"

                    dbconnection.Close()
                End Using

            End If
            ' Runs after binding and needs at least 11 columns; fewer makes Columns(n) throw, and
            ' the handler below shows that error. Columns 5 and 9 are only hidden, so their values
            ' can still be read.
            With DataGridView1

                .Columns(0).Width = 60
                .Columns(1).Width = 70
                .Columns(2).Width = 100
                .Columns(3).Width = 100
                .Columns(4).Width = 100
                .Columns(5).Visible = False
                .Columns(6).Width = 97
                .Columns(7).Width = 95
                .Columns(8).Width = 100
                .Columns(9).Visible = False
                .Columns(10).Width = 150
                .Columns(0).HeaderText = "شماره تسهیلات"
                .Columns(1).HeaderText = "شماره مشتری"
                .Columns(2).HeaderText = "نام"
                .Columns(3).HeaderText = "نام خانوادگی"
                .Columns(4).HeaderText = "نام پدر"
                .Columns(5).HeaderText = "شماره شناسنامه"
                .Columns(6).HeaderText = "کد ملی"
                .Columns(7).HeaderText = "تاریخ وام"
                .Columns(8).HeaderText = "مبلغ"
                .Columns(9).HeaderText = "نوع واریز"
                .Columns(10).HeaderText = "توضیحات"

            End With
        Catch ex As Exception
            ' If the query fails before DataSource is set, the grid keeps its previous rows.
            MessageBox.Show(ex.Message)
            con.Close()
        End Try
    End Sub
    Private Sub vam_search_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The first load runs with empty filters, listing the first 300 rows (excluding the phrase
        ' rows while CheckBox1 is unchecked).
        Me.Icon = main.Icon
        load_data()
    End Sub

    Private Sub txt_id_TextChanged(sender As Object, e As System.EventArgs) Handles txt_id.TextChanged

        load_data()
    End Sub
    Private Sub txt_sh_hesab_TextChanged(sender As Object, e As System.EventArgs) Handles txt_sh_hesab.TextChanged
        load_data()
    End Sub

    Private Sub txt_name_TextChanged(sender As Object, e As System.EventArgs) Handles txt_name.TextChanged
        load_data()
    End Sub

    Private Sub txt_family_TextChanged(sender As Object, e As System.EventArgs) Handles txt_family.TextChanged
        load_data()
    End Sub

    ''' <summary>
    ''' The row is taken from CurrentRow, not e.RowIndex. Each target form is checked on its own, so
    ''' every visible one is filled before this form hides.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            Dim i As Integer
            i = DataGridView1.CurrentRow.Index
            If baz_pardakht.Visible = True Then

                baz_pardakht.lbl_id.Text = DataGridView1.Item(0, i).Value
                ' Joins column 2, column 3, a fixed Persian word and column 4 into one display
                ' line.
                baz_pardakht.lbl_name_family.Text = DataGridView1.Item(2, i).Value & " " & DataGridView1.Item(3, i).Value & " فرزند " & DataGridView1.Item(4, i).Value
                baz_pardakht.lbl_vam_mablagh.Text = DataGridView1.Item(8, i).Value
                baz_pardakht.lbl_tarikh.Text = DataGridView1.Item(7, i).Value
                baz_pardakht.lbl_vaziyat.Text = DataGridView1.Item(10, i).Value
                baz_pardakht.lbl_sh_moshtari.Text = DataGridView1.Item(1, i).Value
                baz_pardakht.txt_mablagh.Enabled = True
                baz_pardakht.btn_save.Enabled = True

                ' lbl_id and lbl_sh_moshtari are filled before these three loaders run.
                baz_pardakht.load_sh_tel()
                baz_pardakht.load_data()
                baz_pardakht.load_mande_hesab()


                Try

                    ' The photo path comes from column 6 under a pic folder beside the executable;
                    ' a value of 123 gives <appdir>\pic\123.jpg. A 250x280 copy is shown and the
                    ' loaded image is disposed, which releases the file lock that Image.FromFile
                    ' holds. A missing or unreadable file falls back to PictureBox1.Image.
                    baz_pardakht.PictureBox1.BackgroundImage = Image.FromFile(My.Application.Info.DirectoryPath & "\pic\" & DataGridView1.Item(6, i).Value & ".jpg")

                    Dim ma As Image
                    ma = baz_pardakht.PictureBox1.BackgroundImage
                    Dim picture As Image = New Bitmap(ma, 250, 280)
                    baz_pardakht.PictureBox1.BackgroundImage = picture
                    ma.Dispose()
                Catch ex As Exception
                    baz_pardakht.PictureBox1.BackgroundImage = baz_pardakht.PictureBox1.Image
                End Try
            End If
            If rep_vam.Visible = True Then

                rep_vam.LBL_HESAB_NO.Text = DataGridView1.Item(0, i).Value
                rep_vam.lbl_moshtari.Text = DataGridView1.Item(2, i).Value & " " & DataGridView1.Item(3, i).Value & " فرزند " & DataGridView1.Item(4, i).Value & " - کد ملی : " & DataGridView1.Item(6, i).Value & " " & DataGridView1.Item(10, i).Value

                ' Column 0, the name parts and column 10 are saved as name_header, and column 8 as
                ' mande_hesab. Both are stored in settings before rep_vam.load_data runs.
                My.Settings.name_header = "شماره: " & DataGridView1.Item(0, i).Value & "متعلق به " & DataGridView1.Item(2, i).Value & " " & DataGridView1.Item(3, i).Value & " فرزند " & DataGridView1.Item(4, i).Value & ", " & DataGridView1.Item(10, i).Value
                My.Settings.mande_hesab = DataGridView1.Item(8, i).Value
                My.Settings.Save()

                rep_vam.load_data()
            End If
            If daftarche_aghsat.Visible Then
                daftarche_aghsat.lbl_vam_no.Text = DataGridView1.Item(0, i).Value
                daftarche_aghsat.lbl_name_family.Text = DataGridView1.Item(2, i).Value & " " & DataGridView1.Item(3, i).Value & " فرزند " & DataGridView1.Item(4, i).Value
                ' The cell value is converted to a number and negated, so 5000 shows as -5000. A
                ' non-numeric cell throws, and the outer handler shows the message.
                daftarche_aghsat.lbl_mablagh.Text = -1 * DataGridView1.Item(8, i).Value
                daftarche_aghsat.lbl_vaziyat.Text = DataGridView1.Item(10, i).Value

                daftarche_aghsat.GroupBox2.Enabled = True
                daftarche_aghsat.lbl_sh_moshtari.Text = DataGridView1.Item(1, i).Value

                daftarche_aghsat.load_data()
                daftarche_aghsat.load_sh_tel()

                Try

                    ' Same photo lookup and 250x280 resize as for baz_pardakht, with the same
                    ' fallback to PictureBox1.Image.
                    daftarche_aghsat.PictureBox1.BackgroundImage = Image.FromFile(My.Application.Info.DirectoryPath & "\pic\" & DataGridView1.Item(6, i).Value & ".jpg")

                    Dim ma As Image
                    ma = daftarche_aghsat.PictureBox1.BackgroundImage
                    Dim picture As Image = New Bitmap(ma, 250, 280)
                    daftarche_aghsat.PictureBox1.BackgroundImage = picture
                    ma.Dispose()
                Catch ex As Exception
                    daftarche_aghsat.PictureBox1.BackgroundImage = daftarche_aghsat.PictureBox1.Image
                End Try
            End If
            Me.Hide()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Public variant for baz_pardakht only. Its name label also appends column 6 with a label, and
    ''' it leaves lbl_vaziyat, lbl_sh_moshtari and the photo unset. It skips load_sh_tel, disposes
    ''' this form instead of hiding it and swallows any exception silently.
    ''' </summary>
    Public Sub load_bazpardakht()
        Try


            Dim i As Integer
            i = DataGridView1.CurrentRow.Index
            If baz_pardakht.Visible = True Then

                baz_pardakht.lbl_id.Text = DataGridView1.Item(0, i).Value
                baz_pardakht.lbl_name_family.Text = DataGridView1.Item(2, i).Value & " " & DataGridView1.Item(3, i).Value & " فرزند " & DataGridView1.Item(4, i).Value & " - کد ملی : " & DataGridView1.Item(6, i).Value
                baz_pardakht.lbl_vam_mablagh.Text = DataGridView1.Item(8, i).Value
                baz_pardakht.lbl_tarikh.Text = DataGridView1.Item(7, i).Value
                baz_pardakht.txt_mablagh.Enabled = True
                baz_pardakht.btn_save.Enabled = True

                baz_pardakht.load_data()
                baz_pardakht.load_mande_hesab()
            End If
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Re-queries so rows with the tozihat phrase are added when checked and removed when
    ''' unchecked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        load_data()
    End Sub
End Class
