''' <summary>
''' The message titles and texts the forms show.
''' </summary>
Module msg_str
    ''' <summary>
    ''' Captions success messages in the forms below; title_msg_buzz captions their error and
    ''' validation messages.
    ''' </summary>
    Public title_msg_info As String = "پیام اطلاعاتی"
    Public title_msg_buzz As String = "پیام هشدار"
    Public save_msg As String = "اطلاعات  وارد شده با موفقیت ذخیره شد"
    Public edit_msg As String = "اطلاعات موجود با موفقیت ویرایش شد"
    Public del_msg As String = "آیا مایل به حذف اطلاعات می باشید؟"
    Public del_ok As String = "اطلاعات با موفقیت حذف شد"
    Public error_msg As String = "متاسفانه در انجام عملیات مورد نظر خطایی رخ داده است"
End Module
