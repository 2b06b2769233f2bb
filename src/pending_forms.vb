' Temporary: each missing form that other files name, with only the members its callers use, so that
' the whole program compiles. Each form moves out of this file into a real form; then this file goes.

Public Class about
    Inherits Form
End Class

Public Class base_data
    Inherits Form
End Class

Public Class baz_pardakht
    Inherits Form
    Friend WithEvents PictureBox1 As New PictureBox
    Friend WithEvents btn_save As New Button
    Friend WithEvents lbl_ghest_sum As New Label
    Friend WithEvents lbl_id As New Label
    Friend WithEvents lbl_name_family As New Label
    Friend WithEvents lbl_sh_moshtari As New Label
    Friend WithEvents lbl_tarikh As New Label
    Friend WithEvents lbl_vam_mablagh As New Label
    Friend WithEvents lbl_vaziyat As New Label
    Friend WithEvents txt_mablagh As New TextBox
    Public Sub load_data()
    End Sub
    Public Sub load_mande_hesab()
    End Sub
    Public Sub load_sh_tel()
    End Sub
End Class

Public Class change_pass
    Inherits Form
End Class

Public Class cheq
    Inherits Form
End Class

Public Class cheq_pass
    Inherits Form
End Class

Public Class constring
    Inherits Form
End Class

Public Class contact
    Inherits Form
End Class

Public Class daftarche_aghsat
    Inherits Form
    Friend WithEvents GroupBox2 As New GroupBox
    Friend WithEvents PictureBox1 As New PictureBox
    Friend WithEvents lbl_mablagh As New Label
    Friend WithEvents lbl_name_family As New Label
    Friend WithEvents lbl_sh_moshtari As New Label
    Friend WithEvents lbl_vam_no As New Label
    Friend WithEvents lbl_vaziyat As New Label
    Public Sub load_data()
    End Sub
    Public Sub load_sh_tel()
    End Sub
End Class

Public Class font_set
    Inherits Form
End Class

Public Class hesab_search
    Inherits Form
End Class

Public Class mail_setup
    Inherits Form
End Class

Public Class start
    Inherits Form
End Class

Public Class update_software
    Inherits Form
End Class

Public Class user_accounts
    Inherits Form
End Class

Public Class vam_pardakht
    Inherits Form
    Friend WithEvents PictureBox1 As New PictureBox
    Friend WithEvents btn_save As New Button
    Friend WithEvents btn_zamen As New Button
    Friend WithEvents lbl_moshtari_id As New Label
    Friend WithEvents lbl_moshtari_moshakhasat As New Label
    Friend WithEvents txt_mablagh As New TextBox
    Friend WithEvents txt_tozihat As New TextBox
    Public Sub load_data()
    End Sub
End Class
