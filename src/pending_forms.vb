' Temporary: each missing form that other files name, with only the members its callers use, so that
' the whole program compiles. Each form moves out of this file into a real form; then this file goes.

Public Class about
    Inherits Form
End Class

Public Class base_data
    Inherits Form
End Class

Public Class change_pass
    Inherits Form
End Class

Public Class constring
    Inherits Form
End Class

Public Class contact
    Inherits Form
End Class

Public Class font_set
    Inherits Form
End Class

Public Class mail_setup
    Inherits Form
End Class

Public Class update_software
    Inherits Form
End Class

Public Class user_accounts
    Inherits Form
End Class
