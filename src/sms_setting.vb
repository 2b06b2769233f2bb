''' <summary>
''' Edits the SMS panel settings. Load reads the panel row into the boxes, and sets the checkbox
''' from My.Settings. Save requires the user, the password and the sender number, then asks the
''' service for the panel's credit with them. It then updates the row by its id and stores the
''' checkbox as "1" or "0". A failed read leaves the boxes empty; a failed save shows the error with
''' its message.
''' </summary>
Public Class sms_setting
    Dim con As New OleDbConnection
    Private Sub connect()
        ' No Close here; each handler closes after its own use, and both catches close as well.
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub sms_setting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            cmd.CommandText = "SELECT id, p_user, p_pass, p_number, mobile FROM tbl_sms_panel"
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "tbl_sms_panel")
            con.Close()
            ' tbl_sms_panel keeps one row (seeded with p_user '0'); the form edits that row.
            With ds.Tables("tbl_sms_panel").Rows(0)
                lbl_id.Text = .Item(0).ToString
                txt_user.Text = .Item(1).ToString
                txt_pass.Text = .Item(2).ToString
                txt_number.Text = .Item(3).ToString
                txt_mobile.Text = .Item(4).ToString
            End With
        Catch ex As Exception
            con.Close()
        End Try
        ' The setting holds "1" or "0" as text; any value other than "1" leaves the box unchecked.
        chk_tarakonesh.Checked = (My.Settings.send_tarakonesh_sms = "1")
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        If txt_user.Text = "" Or txt_pass.Text = "" Or txt_number.Text = "" Then
            MessageBox.Show(daftar.naghes, msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            ' The panel's service checks the user and password; when it refuses, its answer is shown
            ' and nothing is saved.
            Dim credit As String = New Webreference.Send().GetCredit(txt_user.Text, txt_pass.Text)
            lbl_credit.Text = "اعتبار پنل: " & credit
            Dim cmd As New OleDbCommand
            ' OLE DB binds markers by position, so the Add calls below follow the SET list and
            ' then id.
            cmd.CommandText = "UPDATE tbl_sms_panel SET p_user=@p_user, p_pass=@p_pass, p_number=@p_number, mobile=@mobile WHERE id=@id"
            cmd.Parameters.Add("@p_user", OleDbType.WChar).Value = txt_user.Text
            cmd.Parameters.Add("@p_pass", OleDbType.WChar).Value = txt_pass.Text
            cmd.Parameters.Add("@p_number", OleDbType.WChar).Value = txt_number.Text
            cmd.Parameters.Add("@mobile", OleDbType.WChar).Value = txt_mobile.Text
            ' lbl_id was filled from the row read at load, which ties this update to that row.
            cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' Reached only after the service call and the update succeed, since any exception
            ' jumps to the catch and skips it.
            My.Settings.send_tarakonesh_sms = If(chk_tarakonesh.Checked, "1", "0")
            My.Settings.Save()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub
End Class
