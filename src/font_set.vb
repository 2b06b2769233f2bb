''' <summary>
''' Lets the user choose a font family and size and stores them in My.Settings. On load, the
''' installed font families are listed and the saved values are shown. Saving needs a font name and
''' a numeric size, and it closes the form after the settings are saved.
''' </summary>
Public Class font_set
    Private Sub font_set_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' FontFamily.Families lists the fonts installed on this machine.
        For Each family As FontFamily In FontFamily.Families
            cmb_font.Items.Add(family.Name)
        Next
        cmb_font.Text = My.Settings.font
        txt_font_size.Text = My.Settings.font_size
    End Sub

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        ' Only emptiness is checked for the font name. A typed name that is not in the list is
        ' accepted.
        If cmb_font.Text = "" Or Not IsNumeric(txt_font_size.Text) Then
            MessageBox.Show("لطفا فونت و اندازه عددی آن را وارد نمایید", msg_str.title_msg_buzz)
            Exit Sub
        End If
        My.Settings.font = cmb_font.Text
        My.Settings.font_size = txt_font_size.Text
        My.Settings.Save()
        MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
        Close()
    End Sub
End Class
