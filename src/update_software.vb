Public Class update_software
    Private Sub update_software_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        lbl_update.Text = My.Settings.update
    End Sub

    ''' <summary>
    ''' Opens the vendor's update page as main2's Alt+U does; where no browser can be started the
    ''' address is shown instead.
    ''' </summary>
    Private Sub btn_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_update.Click
        Dim proceso As New System.Diagnostics.Process
        proceso.StartInfo.FileName = "http://software-vendor.example/updates/"
        Try
            proceso.Start()
        Catch ex As Exception
            MessageBox.Show("نرم افزار قادر به بازکردن آدرس نمی باشد" & Environment.NewLine & proceso.StartInfo.FileName, "خطای سیستمی", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
