' Stands in for backup_restore.exe, the tool the program starts from its own folder to back up or
' restore the fund's data: it copies the database DB.mdb beside it to the backup file DB.bck, or back.
Module backup_restore
    ' The program starts it as <folder>\backup_restore.exe; Mono keeps that backslash in the path.
    ReadOnly folder As String = IO.Path.GetDirectoryName(Application.ExecutablePath.Replace("\", "/"))
    ReadOnly database As String = IO.Path.Combine(folder, "DB.mdb")
    ReadOnly backup As String = IO.Path.Combine(folder, "DB.bck")

    Sub Main()
        Dim form As New Form With {.Text = "backup_restore", .RightToLeft = RightToLeft.Yes,
            .ClientSize = New Size(300, 90), .StartPosition = FormStartPosition.CenterScreen}
        Add(form, "ایجاد نسخه پشتیبان", 10, database, backup)
        Add(form, "بازیابی فایل پشتیبان", 50, backup, database)
        Application.Run(form)
    End Sub

    Sub Add(form As Form, text As String, top As Integer, source As String, target As String)
        Dim button As New Button With {.Text = text, .Bounds = New Rectangle(10, top, 280, 30)}
        AddHandler button.Click, Sub()
                                     Try
                                         IO.File.Copy(source, target, True)
                                         form.Close()
                                     Catch ex As Exception
                                         MessageBox.Show(ex.Message, text)
                                     End Try
                                 End Sub
        form.Controls.Add(button)
    End Sub
End Module
