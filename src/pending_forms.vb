' Temporary: each missing form that other files name, with only the members its callers use, so that
' the whole program compiles. Each form moves out of this file into a real form; then this file goes.

Public Class aza_transfer
    Inherits Form
End Class

Public Class bank_search
    Inherits Form
End Class

Public Class banks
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

Public Class cheq
    Inherits Form
End Class

Public Class cheq_pass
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

Public Class eftetah
    Inherits Form
    Friend WithEvents PictureBox1 As New PictureBox
    Friend WithEvents btn_del As New Button
    Friend WithEvents btn_save As New Button
    Friend WithEvents lbl_hesab_no As New Label
    Friend WithEvents lbl_moshtari_id As New Label
    Friend WithEvents lbl_moshtari_moshakhasat As New Label
    Public Sub load_data()
    End Sub
End Class

Public Class email_aza
    Inherits Form
    Friend WithEvents btn_save As New Button
    Friend WithEvents lbl_moshtari_id As New Label
    Friend WithEvents lbl_moshtari_moshakhasat As New Label
    Public Sub load_data()
    End Sub
End Class

Public Class eslahiye
    Inherits Form
End Class

Public Class hesab_search
    Inherits Form
End Class

Public Class mande_bank
    Inherits Form
End Class

Public Class mobile_sabt
    Inherits Form
    Friend WithEvents btn_save As New Button
    Friend WithEvents lbl_moshtari_id As New Label
    Friend WithEvents lbl_moshtari_moshakhasat As New Label
    Public Sub load_data()
    End Sub
End Class

Public Class moshtari
    Inherits Form
End Class

Public Class motofareghe
    Inherits Form
End Class

Public Class rep_aghsat_moavagh
    Inherits Form
End Class

Public Class rep_kart_ozviyat
    Inherits Form
End Class

Public Class rep_kholase_daftarche
    Inherits Form
End Class

Public Class rep_null_vam
    Inherits Form
End Class

Public Class rep_pool_motofareghe
    Inherits Form
End Class

Public Class rep_taraz_all
    Inherits Form
End Class

Public Class rep_vam_jari
    Inherits Form
End Class

Public Class rep_vam_tasvie
    Inherits Form
End Class

Public Class rep_variz_vaziyat
    Inherits Form
End Class

Public Class rep_zamen
    Inherits Form
End Class

Public Class send_sms
    Inherits Form
End Class

Public Class sms_setting
    Inherits Form
End Class

Public Class sood
    Inherits Form
End Class

Public Class start
    Inherits Form
End Class

Public Class vam_nobat
    Inherits Form
    Friend WithEvents btn_save As New Button
    Friend WithEvents lbl_moshtari_id As New Label
    Friend WithEvents lbl_moshtari_moshakhasat As New Label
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

Public Class variz_bardasht
    Inherits Form
End Class

Public Class variz_bardasht_group
    Inherits Form
End Class

Public Class variz_bardasht_group2
    Inherits Form
End Class

Public Class variz_bardasht_sandogh
    Inherits Form
End Class
