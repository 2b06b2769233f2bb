''' <summary>
''' Sends one text to chosen members' mobile numbers through the SMS panel's web service. Load reads
''' the panel's user, password and sender number, fills the grid with every member mobile and marks
''' every row to be sent. Button2 and Button3 unmark or mark all rows through the combo column.
''' Button1 sends to the marked rows and logs each returned id in the second grid. A failure during
''' load is swallowed, which leaves the form partly filled.
''' </summary>
Public Class send_sms
    ''' <summary>
    ''' Kept out of view and passed with the user name to the service on each send.
    ''' </summary>
    Dim p_pass As String

    Private Sub send_sms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Try
            ' Reads row 0 of the panel table; an empty table makes Rows(0) throw, and the empty
            ' catch leaves the labels blank.
            With jadval("SELECT p_user, p_pass, p_number FROM tbl_sms_panel").Rows(0)
                lbl_user.Text = .Item(0).ToString
                p_pass = .Item(1).ToString
                lbl_number.Text = .Item(2).ToString
            End With
            DataGridView1.DataSource = jadval("SELECT tbl_moshtari.id, tbl_moshtari.name, tbl_moshtari.family, tbl_moshtari.pedar, tbl_moshtari_mobile.mobile FROM tbl_moshtari_mobile INNER JOIN tbl_moshtari ON tbl_moshtari_mobile.moshtari_id = tbl_moshtari.id")
            ' Column 0 is the designer's combo column bbbbb, so id is 1, name 2, family 3, pedar 4 and mobile 5.
            With DataGridView1
                .Columns(1).Visible = False
                .Columns(2).HeaderText = "نام"
                .Columns(3).HeaderText = "نام خانوادگی"
                .Columns(4).HeaderText = "نام پدر"
                .Columns(5).HeaderText = "شماره همراه"
            End With
            ' Marks every row once the grid is filled, so by default all listed members receive
            ' the text.
            Button3_Click(Button3, EventArgs.Empty)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim rows As New List(Of DataGridViewRow)
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Only rows whose combo cell holds exactly this value, the one Button3 writes, are
            ' sent.
            If row.Cells(0).Value = "ارسال شود" Then rows.Add(row)
        Next
        If rows.Count = 0 Then
            MessageBox.Show("هیچ گیرنده ای برای پیامک انتخاب نشده است", msg_str.title_msg_buzz)
            Exit Sub
        End If
        If RichTextBox1.Text = "" Then
            MessageBox.Show("لطفا متن پیامک را وارد نمایید", msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            ' One text to every marked number, from the panel's sender number; the service answers
            ' with one id (or its refusal) per number, in the same order. Type "1" is a plain text.
            Dim numbers = rows.Select(Function(row) CStr(row.Cells(5).Value)).ToArray()
            Dim ids() As String = New Webreference.Send().SendSMS(lbl_number.Text, numbers, RichTextBox1.Text, "1", lbl_user.Text, p_pass)
            ' Pairs ids(k) with rows(k) and numbers(k) by index, relying on the service answering
            ' in the order of the numbers.
            For k = 0 To rows.Count - 1
                DataGridView2.Rows.Add(ids(k), rows(k).Cells(2).Value, rows(k).Cells(3).Value, numbers(k))
            Next
            MessageBox.Show("پیامک ها به سامانه پیامک سپرده شد", msg_str.title_msg_info)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Writes the other combo value, so Button1 finds no recipient until rows are marked
            ' again.
            row.Cells(0).Value = "ارسال نشود"
        Next
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        For Each row As DataGridViewRow In DataGridView1.Rows
            row.Cells(0).Value = "ارسال شود"
        Next
    End Sub
End Class
