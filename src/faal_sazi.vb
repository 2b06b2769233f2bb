' Defines Button1's handler, which shows a short Persian message; a set of public Persian strings
' for message titles and for save, edit, delete, duplicate and error notices; and shared state for
' printing a DataGridView through a PrintDocument.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms.MessageBox
Public Class faal_sazi
    ''' <summary>
    ''' Public instance fields, so each instance carries its own copy that other code can read or
    ''' replace.
    ''' </summary>
    Public title_msg_info As String = "پیام اطلاعاتی"
    Public title_msg_buzz As String = "پیام هشدار"
    Public save_msg As String = "اطلاعات  وارد شده با موفقیت ذخیره شد"
    Public edit_msg As String = "اطلاعات موجود با موفقیت ویرایش شد"
    Public del_msg As String = "آیا مایل به حذف اطلاعات می باشید؟"
    Public del_ok As String = "اطلاعات با موفقیت حذف شد"
    Public tekrari As String = "اطلاعات وارد شده تکراری می باشد"
    Public error_msg As String = "متاسفانه در انجام عملیات مورد نظر خطایی رخ داده است"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MessageBox.Show("فعال شد")
    End Sub
    ''' <summary>
    ''' Shared fields hold one value per type, not per instance, so whatever one print run leaves in
    ''' them, including the column lists, is still there for the next.
    ''' </summary>
    Private Shared StrFormat As StringFormat
    Private Shared StrFormatComboBox As StringFormat
    Private Shared CellButton As Button
    Private Shared CellCheckBox As CheckBox
    Private Shared CellComboBox As ComboBox
    Private Shared TotalWidth As Short
    Private Shared RowPos As Short
    Private Shared NewPage As Boolean
    Private Shared PageNo As Short
    Private Shared ColumnLefts As ArrayList = New ArrayList()
    Private Shared ColumnWidths As ArrayList = New ArrayList()
    Private Shared ColumnTypes As ArrayList = New ArrayList()
    Private Shared CellHeight As Short
    Private Shared RowsPerPage As Short

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to this shared document's events.
    ''' </summary>
    Private Shared WithEvents PrintDoc As PrintDocument = New PrintDocument()
    Private Shared PrintTitle As [String] = "ss3399819"
    Private Shared dgv As DataGridView
    Private Shared SelectedColumns As List(Of String) = New List(Of String)()
    Private Shared AvailableColumns As List(Of String) = New List(Of String)()
    Private Shared PrintAllRows As Boolean = True
    Private Shared FitToPageWidth As Boolean = True
    Private Shared HeaderHeight As Short = 0
End Class
