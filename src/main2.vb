' Declares the controls of a Windows Forms window and the data-access objects its code shares. The
' controls are panels, buttons, labels, four DataGridView grids, three tool strips with buttons
' and drop-down buttons, and four context menus with their items. They are declared as Friend
' WithEvents fields, so other parts of this partial class can bind handlers with Handles clauses,
' and other code in the same assembly can reach them. All of the form's methods share one
' OleDbConnection, DataSet, OleDbCommand and OleDbDataAdapter. Because these are shared rather
' than created per call, the state one method leaves on them, such as an open connection, set
' command text or filled tables, is what the next method sees.
Imports System.Data.OleDb
Imports System.Math
Imports System.ComponentModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class main2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a different control to one of these fields detaches the
    ''' Handles-bound handlers from the old instance and attaches them to the new one. Setting a
    ''' field to Nothing silently stops its events from reaching those handlers.
    ''' </summary>
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button34 As System.Windows.Forms.Button
    ''' <summary>
    ''' Identifiers written in Persian script are ordinary VB names. Renaming one means updating
    ''' every Handles clause and reference that uses it, or the build fails.
    ''' </summary>
    Friend WithEvents ریزحسابپولهایمتفرقهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PnlSarmayeh As System.Windows.Forms.Panel
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    ''' <summary>
    ''' This menu and CntMenuSetting, CntMenuOption and CntMenuBackup are ContextMenuStrip
    ''' instances. A menu only appears where a control's ContextMenuStrip property is set to it or
    ''' where code calls Show on it.
    ''' </summary>
    Friend WithEvents CntMenuUsers As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents کاربرانToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents مدیریتکاربرانToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تغییرکاربرToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_noskhe_color As System.Windows.Forms.Label
    Friend WithEvents lbl_noskhe As System.Windows.Forms.Label
    ''' <summary>
    ''' Each grid is a separate field, so code that binds data must name the exact grid. Binding the
    ''' same DataSet table to two grids makes them share one data source.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The tool strip buttons declared below raise Click through their own WithEvents fields. The
    ''' separators only group items visually and raise no events of interest.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents گروهیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گروهیبامبلغپیشفرضToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents بازپرداختعادیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بازپرداختبادفترچهاقساطToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents لیستکارمزدهاToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents وضعیتواریزیاعضاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ریزخسلبپئلعلینافرقعToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ترازمالیهمهاعضاToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ریزحسابچکToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستاقساطمعوقToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستافرادوامنگرفتهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستوامهایتسویهشدهToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستوامهایجاریپToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents چاپدفترچهاقساطToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستضامنینوامهاToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CntMenuSetting As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents فعالسازیToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بروزرسانینرمافزارToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents حالتقدیمیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CntMenuOption As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents دربارهToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents پشتیبانیآنلاینToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تالارگفتگوToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents دریافتراهنماینرمافزارToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CntMenuBackup As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ایجادپشتیبانToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بازیابیفایلپشتیبانToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PnlAqsat As System.Windows.Forms.Panel
    Friend WithEvents PnlCheq As System.Windows.Forms.Panel
    Friend WithEvents BtnSandough As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

    ''' <summary>
    ''' A Point is a value type, so this field starts as (0,0) and never holds Nothing. Code that
    ''' reads it before any assignment gets that origin.
    ''' </summary>
    Private mPrevPos As Point
    ''' <summary>
    ''' Dim at class level declares Private fields. Calling Open on a connection that is already open
    ''' throws InvalidOperationException, so code that opens it must also close it before opening again.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' The DataSet lives for the whole form. OleDbDataAdapter.Fill into a table name that already
    ''' exists adds rows to that table rather than replacing it, unless the table is cleared first
    ''' or a primary key lets rows merge.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' A freshly created OleDbCommand has no Connection and no CommandText. Both must be set before
    ''' ExecuteNonQuery or ExecuteReader, or those calls throw InvalidOperationException. Settings
    ''' from an earlier use carry over to the next one.
    ''' </summary>
    Dim cmd As New OleDbCommand
    ''' <summary>
    ''' The adapter starts with no SelectCommand, so Fill throws until one is assigned. Fill opens
    ''' and then closes the connection itself only if the connection was closed when Fill began.
    ''' </summary>
    Dim sda As New OleDbDataAdapter
    ''' <summary>
    ''' Declared without New, this field is Nothing until some code assigns a list. Calling Add or
    ''' Count on it before that throws NullReferenceException.
    ''' </summary>
    Dim arr As ArrayList

    ''' <summary>
    ''' A String field starts as Nothing, not an empty string. String.IsNullOrEmpty treats both the
    ''' same, but calling instance methods such as Trim on Nothing throws.
    ''' </summary>
    Dim row_table_image As String
End Class
