' Declares the controls and data-access fields of a Windows Forms window: a menu strip with nested
' items, labels, picture boxes, panels, two timers, two grids, two track bars and a progress bar.
' The constructor builds the controls. A single OleDb connection, command, adapter and DataSet are
' held as fields, so every method of the class uses the same objects. Any method that reuses them
' must first set what the previous use left behind.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents. A method of this class that names one in a Handles
    ''' clause is attached when the field is assigned, and moves to the new control if the field is
    ''' reassigned. Until assignment each field is Nothing.
    ''' </summary>
    Friend WithEvents Panel1 As Panel
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents شروعToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents اطلاعاتپایهToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents امنیتاطلاعاتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents عملیاتجاریToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents گزارشاتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lbl_noskhe As Label
    Friend WithEvents lbl_time As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ایجادنسخهپشتیبانToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents بازسازیاطلاعاتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents مدیریتکاربریToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تغییراطلاعاتکاربریToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents مدیریتکاربرانToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ایجادحسابجدیدToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents واریزوبرداشتاعضاToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents پرداختوامToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents بازپرداختاقساطToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents چکهایواردهوصادرهToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lbl_reminder As Label
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents lbl_mande As Label
    Friend WithEvents lbl_semat As Label
    Friend WithEvents lbl_user As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents pic_close As PictureBox
    Friend WithEvents pic_min As PictureBox
    Friend WithEvents pic_close2 As PictureBox
    Friend WithEvents Pic_min_2 As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents اصلاحیهToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents اصلاحسندToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents دربارهToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lbl_date As Label
    Friend WithEvents تغییرکاربرToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label5 As Label
    Friend WithEvents ثبتناممشتریجدیدToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents ریزجسابصندوقToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents شرحچکToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents نتایجقرعهکشیToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents lbl_name_gharzolhasane As Label
    Friend WithEvents لیستوامهایتسویهشدهToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents چاپدفترچهاقساطToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents Panel3 As Panel
    Friend WithEvents TrackBar2 As TrackBar
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents pic_max2 As PictureBox
    Friend WithEvents pic_max As PictureBox
    Friend WithEvents لیستوامهایجاریToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ریزحسابصندوقپولهایمتفرقهToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents وضعیتواریزیاعضاToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents انتخابفایلصندوقToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents انتقالوجهبینحساباعضاToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Timer3 As Timer
    Friend WithEvents بصورتتکیToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents بصورتگروهیToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents گروهیبامبلغپیشفرضToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' InitializeComponent must run before anything touches a control field, because those fields
    ''' stay Nothing until it assigns them.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' New Point() starts at (0, 0). Point is a structure, so assigning it copies the X and Y
    ''' values rather than sharing a reference.
    ''' </summary>
    Dim mPrevPos As Point = New Point()
    ''' <summary>
    ''' Created with no connection string, so ConnectionString must be assigned before Open is
    ''' called, or Open throws InvalidOperationException.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' One DataSet shared by the whole form. Filling a table name that already exists and has no
    ''' primary key appends rows, so rows pile up across fills unless the table is cleared first.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' This one command is reused. Its Connection, CommandText and Parameters keep their last
    ''' values between uses, so stale parameters must be cleared before new ones are added.
    ''' </summary>
    Dim cmd As OleDbCommand = New OleDbCommand
    ''' <summary>
    ''' Starts with no SelectCommand, so Fill fails until one is set. When Fill finds the connection
    ''' closed, it opens the connection and closes it again afterwards.
    ''' </summary>
    Dim sda As New OleDbDataAdapter
    ''' <summary>
    ''' ArrayList stores items as Object, so values read back must be converted to their real type.
    ''' </summary>
    Dim arr As New ArrayList
    Dim row_table_image As String

End Class
