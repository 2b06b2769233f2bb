Partial Class main2
    Inherits System.Windows.Forms.Form

    'نکته: روال زیر برای طراح ویندوز فرم ضروری می باشد.
    'با استفاده از طراح ویندوز فرم قابل ویرایش می باشد.  
    'با استفاده از ویرایشگر کد آن را ویرایش نکنید.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main2))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_semat = New System.Windows.Forms.Label()
        Me.lbl_user = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.lbl_date = New System.Windows.Forms.Label()
        Me.lbl_time = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_mande_vam = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbl_mande = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbl_sarmaye = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_up = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_name_gharzolhasane = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.گزارشاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ترازمالیاعضاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستاعضاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.چاپکارتعضویتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.چاپدفترچهحسابToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.خلاصهدفترچهحسابToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ریزجسابصندوقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ریزحسابصندوقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ریزحساباعضاToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.گزارشریزماندهحسابهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ماندهبانکAlt8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستکارمزدهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.وضعیتواریزیاعToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.اToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ریزحسابپولهایمتفرقهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ترازصندوقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ترازصندوقAlt7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ترازمالیاعضاToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ترازمالیهمهاعضاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستوامهایپرداختیToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستوامهایاعضاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستاقساطمعوقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.وامنگرفتهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستوامهایتسویهشدهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستوامهایجاریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.چاپدفترچهاقساطToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستضامنینوامهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.شرحچکToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستچکToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستچکهایصندوقToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.نتایجقرعهکشیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.نمودارمنابعصندوقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.شروعToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.امنیتاطلاعاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ایجادنسخهپشتیبانToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بازسازیاطلاعاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.مدیریتکاربریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تغییراطلاعاتکاربریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.مدیریتکاربرانToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تغییرکاربرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.فعالسازیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.دربارهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.پشتیبانیآنلاینToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تالارگفتگوToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.آToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.دریافتراهنماینرمافزارToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.گروهیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.گروهیبامبلغپیشفرضToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.بازپرداختعادیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بازپرداختبادفترچهاقساطToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton5 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.چاپدفترچهحسابToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.خلاصهدفترچهحسابToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton6 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.گزارشریزماندهحسابهاToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ماندهحسابهایبانکیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستکارمزدهاToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.وضعیتواریزیاعضاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ریزخسلبپئلعلینافرقعToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton8 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ترازمالیهمهاعضاToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton7 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستاقساطمعوقToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستافرادوامنگرفتهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستوامهایتسویهشدهToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستوامهایجاریپToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.چاپدفترچهاقساطToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستضامنینوامهاToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton9 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ریزحسابچکToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BtnAqsat = New System.Windows.Forms.Button()
        Me.BtnCheq = New System.Windows.Forms.Button()
        Me.BtnReminder = New System.Windows.Forms.Button()
        Me.BtnSandough = New System.Windows.Forms.Button()
        Me.PnlSarmayeh = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CntMenuUsers = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.کاربرانToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.مدیریتکاربرانToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.تغییرکاربرToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PnlAqsat = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PnlCheq = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PnlReminder = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.lbl_reminder = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.lbl_noskhe = New System.Windows.Forms.Label()
        Me.lbl_noskhe_color = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CntMenuSetting = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.فعالسازیToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.بروزرسانینرمافزارToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.حالتقدیمیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CntMenuOption = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.پشتیبانیآنلاینToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.تالارگفتگوToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.دریافتراهنماینرمافزارToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.دربارهToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CntMenuBackup = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ایجادپشتیبانToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بازیابیفایلپشتیبانToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataSet1 = New gharzolhasane.DataSet1()
        Me.View_pardakht_vamTableAdapter = New gharzolhasane.DataSet1TableAdapters.view_pardakht_vamTableAdapter()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.ToolStrip5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PnlSarmayeh.SuspendLayout()
        Me.CntMenuUsers.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PnlAqsat.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlCheq.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlReminder.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CntMenuSetting.SuspendLayout()
        Me.CntMenuOption.SuspendLayout()
        Me.CntMenuBackup.SuspendLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 2500
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(-36, 415)
        Me.TrackBar2.Maximum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(32, 18)
        Me.TrackBar2.TabIndex = 52
        Me.TrackBar2.TabStop = False
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar2.Value = 1
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.Font = New System.Drawing.Font("IRANSans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(513, 379)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(81, 26)
        Me.Label22.TabIndex = 65
        Me.Label22.Text = "نمایش اطلاعات:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label22.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("IRANSans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(798, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 22)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "کاربر:"
        '
        'lbl_semat
        '
        Me.lbl_semat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_semat.BackColor = System.Drawing.Color.Transparent
        Me.lbl_semat.Font = New System.Drawing.Font("IRANSans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_semat.ForeColor = System.Drawing.Color.White
        Me.lbl_semat.Location = New System.Drawing.Point(409, 7)
        Me.lbl_semat.Name = "lbl_semat"
        Me.lbl_semat.Size = New System.Drawing.Size(164, 24)
        Me.lbl_semat.TabIndex = 8
        Me.lbl_semat.Text = "-"
        '
        'lbl_user
        '
        Me.lbl_user.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_user.BackColor = System.Drawing.Color.Transparent
        Me.lbl_user.Font = New System.Drawing.Font("IRANSans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_user.ForeColor = System.Drawing.Color.White
        Me.lbl_user.Location = New System.Drawing.Point(628, 7)
        Me.lbl_user.Name = "lbl_user"
        Me.lbl_user.Size = New System.Drawing.Size(164, 24)
        Me.lbl_user.TabIndex = 7
        Me.lbl_user.Text = "-"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("IRANSans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(1, 598)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(447, 22)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "تنظیمات ویندوز شما صحیح نیست، با گروه نرم افزاری آرتاک تماس بگیرید"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("IRANSans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(579, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 22)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "عنوان:"
        '
        'TrackBar1
        '
        Me.TrackBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(466, 379)
        Me.TrackBar1.Maximum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(49, 26)
        Me.TrackBar1.TabIndex = 50
        Me.TrackBar1.TabStop = False
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Value = 1
        Me.TrackBar1.Visible = False
        '
        'lbl_date
        '
        Me.lbl_date.AutoSize = True
        Me.lbl_date.BackColor = System.Drawing.Color.Transparent
        Me.lbl_date.Font = New System.Drawing.Font("IRANSans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_date.ForeColor = System.Drawing.Color.White
        Me.lbl_date.Location = New System.Drawing.Point(204, 8)
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.Size = New System.Drawing.Size(74, 22)
        Me.lbl_date.TabIndex = 15
        Me.lbl_date.Text = "0000/00/00"
        Me.lbl_date.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_time
        '
        Me.lbl_time.AutoSize = True
        Me.lbl_time.BackColor = System.Drawing.Color.Transparent
        Me.lbl_time.Font = New System.Drawing.Font("IRANSans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_time.ForeColor = System.Drawing.Color.White
        Me.lbl_time.Location = New System.Drawing.Point(142, 7)
        Me.lbl_time.Name = "lbl_time"
        Me.lbl_time.Size = New System.Drawing.Size(42, 22)
        Me.lbl_time.TabIndex = 1
        Me.lbl_time.Text = "00:00"
        Me.lbl_time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("IRANSans Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Navy
        Me.Label18.Location = New System.Drawing.Point(222, 33)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(97, 22)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "سرمایه صندوق:"
        '
        'lbl_mande_vam
        '
        Me.lbl_mande_vam.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_mande_vam.BackColor = System.Drawing.Color.Transparent
        Me.lbl_mande_vam.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.lbl_mande_vam.ForeColor = System.Drawing.Color.Navy
        Me.lbl_mande_vam.Location = New System.Drawing.Point(81, 56)
        Me.lbl_mande_vam.Name = "lbl_mande_vam"
        Me.lbl_mande_vam.Size = New System.Drawing.Size(138, 21)
        Me.lbl_mande_vam.TabIndex = 45
        Me.lbl_mande_vam.Text = "-"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label21.ForeColor = System.Drawing.Color.Navy
        Me.Label21.Location = New System.Drawing.Point(1, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 23)
        Me.Label21.TabIndex = 51
        Me.Label21.Text = "----"
        '
        'lbl_mande
        '
        Me.lbl_mande.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_mande.BackColor = System.Drawing.Color.Transparent
        Me.lbl_mande.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.lbl_mande.ForeColor = System.Drawing.Color.Navy
        Me.lbl_mande.Location = New System.Drawing.Point(81, 84)
        Me.lbl_mande.Name = "lbl_mande"
        Me.lbl_mande.Size = New System.Drawing.Size(138, 20)
        Me.lbl_mande.TabIndex = 9
        Me.lbl_mande.Text = "-"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("IRANSans Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(222, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(140, 22)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "جمع مانده وام صندوق:"
        '
        'lbl_sarmaye
        '
        Me.lbl_sarmaye.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_sarmaye.BackColor = System.Drawing.Color.Transparent
        Me.lbl_sarmaye.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.lbl_sarmaye.ForeColor = System.Drawing.Color.Navy
        Me.lbl_sarmaye.Location = New System.Drawing.Point(81, 34)
        Me.lbl_sarmaye.Name = "lbl_sarmaye"
        Me.lbl_sarmaye.Size = New System.Drawing.Size(138, 21)
        Me.lbl_sarmaye.TabIndex = 48
        Me.lbl_sarmaye.Text = "-"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("IRANSans Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(222, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 22)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "مانده کل صندوق:"
        '
        'lbl_up
        '
        Me.lbl_up.BackColor = System.Drawing.Color.SteelBlue
        Me.lbl_up.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_up.Font = New System.Drawing.Font("IRANSans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_up.ForeColor = System.Drawing.Color.White
        Me.lbl_up.Location = New System.Drawing.Point(5, 8)
        Me.lbl_up.Name = "lbl_up"
        Me.lbl_up.Size = New System.Drawing.Size(38, 22)
        Me.lbl_up.TabIndex = 30
        Me.lbl_up.Text = "57"
        Me.lbl_up.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.Font = New System.Drawing.Font("IRANSans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(39, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 22)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "شماره آپدیت:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_name_gharzolhasane
        '
        Me.lbl_name_gharzolhasane.BackColor = System.Drawing.Color.SteelBlue
        Me.lbl_name_gharzolhasane.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_name_gharzolhasane.Font = New System.Drawing.Font("IRANSans", 10.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_name_gharzolhasane.ForeColor = System.Drawing.Color.White
        Me.lbl_name_gharzolhasane.Location = New System.Drawing.Point(0, 0)
        Me.lbl_name_gharzolhasane.Name = "lbl_name_gharzolhasane"
        Me.lbl_name_gharzolhasane.Size = New System.Drawing.Size(1046, 40)
        Me.lbl_name_gharzolhasane.TabIndex = 22
        Me.lbl_name_gharzolhasane.Text = "-"
        Me.lbl_name_gharzolhasane.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.MenuStrip1.Font = New System.Drawing.Font("IRANSans", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(35, 35)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.گزارشاتToolStripMenuItem, Me.شروعToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1046, 31)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'گزارشاتToolStripMenuItem
        '
        Me.گزارشاتToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.گزارشاتToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ترازمالیاعضاToolStripMenuItem, Me.ریزجسابصندوقToolStripMenuItem, Me.ترازصندوقToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator3, Me.شرحچکToolStripMenuItem, Me.نتایجقرعهکشیToolStripMenuItem, Me.ToolStripSeparator4, Me.نمودارمنابعصندوقToolStripMenuItem})
        Me.گزارشاتToolStripMenuItem.Name = "گزارشاتToolStripMenuItem"
        Me.گزارشاتToolStripMenuItem.Size = New System.Drawing.Size(64, 27)
        Me.گزارشاتToolStripMenuItem.Text = "گزارشات"
        '
        'ترازمالیاعضاToolStripMenuItem
        '
        Me.ترازمالیاعضاToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.لیستاعضاToolStripMenuItem, Me.چاپکارتعضویتToolStripMenuItem, Me.چاپدفترچهحسابToolStripMenuItem1, Me.خلاصهدفترچهحسابToolStripMenuItem})
        Me.ترازمالیاعضاToolStripMenuItem.Name = "ترازمالیاعضاToolStripMenuItem"
        Me.ترازمالیاعضاToolStripMenuItem.Size = New System.Drawing.Size(206, 24)
        Me.ترازمالیاعضاToolStripMenuItem.Text = "گزارشات عمومی"
        '
        'لیستاعضاToolStripMenuItem
        '
        Me.لیستاعضاToolStripMenuItem.Name = "لیستاعضاToolStripMenuItem"
        Me.لیستاعضاToolStripMenuItem.Size = New System.Drawing.Size(195, 24)
        Me.لیستاعضاToolStripMenuItem.Text = "لیست اعضای صندوق"
        '
        'چاپکارتعضویتToolStripMenuItem
        '
        Me.چاپکارتعضویتToolStripMenuItem.Name = "چاپکارتعضویتToolStripMenuItem"
        Me.چاپکارتعضویتToolStripMenuItem.Size = New System.Drawing.Size(195, 24)
        Me.چاپکارتعضویتToolStripMenuItem.Text = "چاپ کارت عضویت"
        '
        'چاپدفترچهحسابToolStripMenuItem1
        '
        Me.چاپدفترچهحسابToolStripMenuItem1.Name = "چاپدفترچهحسابToolStripMenuItem1"
        Me.چاپدفترچهحسابToolStripMenuItem1.Size = New System.Drawing.Size(195, 24)
        Me.چاپدفترچهحسابToolStripMenuItem1.Text = "چاپ دفترچه حساب"
        '
        'خلاصهدفترچهحسابToolStripMenuItem
        '
        Me.خلاصهدفترچهحسابToolStripMenuItem.Name = "خلاصهدفترچهحسابToolStripMenuItem"
        Me.خلاصهدفترچهحسابToolStripMenuItem.Size = New System.Drawing.Size(195, 24)
        Me.خلاصهدفترچهحسابToolStripMenuItem.Text = "خلاصه دفترچه حساب"
        '
        'ریزجسابصندوقToolStripMenuItem
        '
        Me.ریزجسابصندوقToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ریزحسابصندوقToolStripMenuItem, Me.ریزحساباعضاToolStripMenuItem1, Me.گزارشریزماندهحسابهاToolStripMenuItem, Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem1, Me.ماندهبانکAlt8ToolStripMenuItem, Me.لیستکارمزدهاToolStripMenuItem, Me.وضعیتواریزیاعToolStripMenuItem, Me.ریزحسابپولهایمتفرقهToolStripMenuItem})
        Me.ریزجسابصندوقToolStripMenuItem.Name = "ریزجسابصندوقToolStripMenuItem"
        Me.ریزجسابصندوقToolStripMenuItem.Size = New System.Drawing.Size(206, 24)
        Me.ریزجسابصندوقToolStripMenuItem.Text = "گزارش ریز حساب ها"
        '
        'ریزحسابصندوقToolStripMenuItem
        '
        Me.ریزحسابصندوقToolStripMenuItem.Name = "ریزحسابصندوقToolStripMenuItem"
        Me.ریزحسابصندوقToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.ریزحسابصندوقToolStripMenuItem.Text = "ریز حساب صندوق"
        '
        'ریزحساباعضاToolStripMenuItem1
        '
        Me.ریزحساباعضاToolStripMenuItem1.Name = "ریزحساباعضاToolStripMenuItem1"
        Me.ریزحساباعضاToolStripMenuItem1.Size = New System.Drawing.Size(249, 24)
        Me.ریزحساباعضاToolStripMenuItem1.Text = "ریز حساب اعضا"
        '
        'گزارشریزماندهحسابهاToolStripMenuItem
        '
        Me.گزارشریزماندهحسابهاToolStripMenuItem.Name = "گزارشریزماندهحسابهاToolStripMenuItem"
        Me.گزارشریزماندهحسابهاToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.گزارشریزماندهحسابهاToolStripMenuItem.Text = "گزارش ریز مانده حساب ها"
        '
        'ریزحسابواریزوبرداشتخاصToolStripMenuItem1
        '
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem1.Name = "ریزحسابواریزوبرداشتخاصToolStripMenuItem1"
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem1.Size = New System.Drawing.Size(249, 24)
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem1.Text = "ریز حساب واریز و برداشت خاص"
        '
        'ماندهبانکAlt8ToolStripMenuItem
        '
        Me.ماندهبانکAlt8ToolStripMenuItem.Name = "ماندهبانکAlt8ToolStripMenuItem"
        Me.ماندهبانکAlt8ToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.ماندهبانکAlt8ToolStripMenuItem.Text = "مانده حسابهای بانکی   Alt+8"
        '
        'لیستکارمزدهاToolStripMenuItem
        '
        Me.لیستکارمزدهاToolStripMenuItem.Name = "لیستکارمزدهاToolStripMenuItem"
        Me.لیستکارمزدهاToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.لیستکارمزدهاToolStripMenuItem.Text = "لیست کارمزد ها"
        '
        'وضعیتواریزیاعToolStripMenuItem
        '
        Me.وضعیتواریزیاعToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.اToolStripMenuItem})
        Me.وضعیتواریزیاعToolStripMenuItem.Name = "وضعیتواریزیاعToolStripMenuItem"
        Me.وضعیتواریزیاعToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.وضعیتواریزیاعToolStripMenuItem.Text = "وضعیت واریزی اعضا"
        '
        'اToolStripMenuItem
        '
        Me.اToolStripMenuItem.Name = "اToolStripMenuItem"
        Me.اToolStripMenuItem.Size = New System.Drawing.Size(81, 24)
        Me.اToolStripMenuItem.Text = "ا"
        '
        'ریزحسابپولهایمتفرقهToolStripMenuItem
        '
        Me.ریزحسابپولهایمتفرقهToolStripMenuItem.Name = "ریزحسابپولهایمتفرقهToolStripMenuItem"
        Me.ریزحسابپولهایمتفرقهToolStripMenuItem.Size = New System.Drawing.Size(249, 24)
        Me.ریزحسابپولهایمتفرقهToolStripMenuItem.Text = "ریز حساب پول های متفرقه"
        '
        'ترازصندوقToolStripMenuItem
        '
        Me.ترازصندوقToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ترازصندوقAlt7ToolStripMenuItem, Me.ترازمالیاعضاToolStripMenuItem1, Me.ترازمالیهمهاعضاToolStripMenuItem})
        Me.ترازصندوقToolStripMenuItem.Name = "ترازصندوقToolStripMenuItem"
        Me.ترازصندوقToolStripMenuItem.Size = New System.Drawing.Size(206, 24)
        Me.ترازصندوقToolStripMenuItem.Text = "تراز"
        '
        'ترازصندوقAlt7ToolStripMenuItem
        '
        Me.ترازصندوقAlt7ToolStripMenuItem.Name = "ترازصندوقAlt7ToolStripMenuItem"
        Me.ترازصندوقAlt7ToolStripMenuItem.Size = New System.Drawing.Size(177, 24)
        Me.ترازصندوقAlt7ToolStripMenuItem.Text = "تراز صندوق"
        '
        'ترازمالیاعضاToolStripMenuItem1
        '
        Me.ترازمالیاعضاToolStripMenuItem1.Name = "ترازمالیاعضاToolStripMenuItem1"
        Me.ترازمالیاعضاToolStripMenuItem1.Size = New System.Drawing.Size(177, 24)
        Me.ترازمالیاعضاToolStripMenuItem1.Text = "تراز مالی اعضا"
        '
        'ترازمالیهمهاعضاToolStripMenuItem
        '
        Me.ترازمالیهمهاعضاToolStripMenuItem.Name = "ترازمالیهمهاعضاToolStripMenuItem"
        Me.ترازمالیهمهاعضاToolStripMenuItem.Size = New System.Drawing.Size(177, 24)
        Me.ترازمالیهمهاعضاToolStripMenuItem.Text = "تراز مالی همه اعضا"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.لیستوامهایپرداختیToolStripMenuItem1, Me.لیستوامهایاعضاToolStripMenuItem, Me.لیستاقساطمعوقToolStripMenuItem, Me.وامنگرفتهToolStripMenuItem, Me.لیستوامهایتسویهشدهToolStripMenuItem, Me.لیستوامهایجاریToolStripMenuItem, Me.چاپدفترچهاقساطToolStripMenuItem, Me.لیستضامنینوامهاToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(206, 24)
        Me.ToolStripMenuItem1.Text = "گزارش وام ها"
        '
        'لیستوامهایپرداختیToolStripMenuItem1
        '
        Me.لیستوامهایپرداختیToolStripMenuItem1.Name = "لیستوامهایپرداختیToolStripMenuItem1"
        Me.لیستوامهایپرداختیToolStripMenuItem1.Size = New System.Drawing.Size(221, 24)
        Me.لیستوامهایپرداختیToolStripMenuItem1.Text = "لیست وام های پرداختی"
        '
        'لیستوامهایاعضاToolStripMenuItem
        '
        Me.لیستوامهایاعضاToolStripMenuItem.Name = "لیستوامهایاعضاToolStripMenuItem"
        Me.لیستوامهایاعضاToolStripMenuItem.Size = New System.Drawing.Size(221, 24)
        Me.لیستوامهایاعضاToolStripMenuItem.Text = "وضعیت وام اعضا"
        '
        'لیستاقساطمعوقToolStripMenuItem
        '
        Me.لیستاقساطمعوقToolStripMenuItem.Name = "لیستاقساطمعوقToolStripMenuItem"
        Me.لیستاقساطمعوقToolStripMenuItem.Size = New System.Drawing.Size(221, 24)
        Me.لیستاقساطمعوقToolStripMenuItem.Text = "لیست اقساط معوق"
        '
        'وامنگرفتهToolStripMenuItem
        '
        Me.وامنگرفتهToolStripMenuItem.Name = "وامنگرفتهToolStripMenuItem"
        Me.وامنگرفتهToolStripMenuItem.ShowShortcutKeys = False
        Me.وامنگرفتهToolStripMenuItem.Size = New System.Drawing.Size(221, 24)
        Me.وامنگرفتهToolStripMenuItem.Text = "لیست افراد وام نگرفته"
        '
        'لیستوامهایتسویهشدهToolStripMenuItem
        '
        Me.لیستوامهایتسویهشدهToolStripMenuItem.Name = "لیستوامهایتسویهشدهToolStripMenuItem"
        Me.لیستوامهایتسویهشدهToolStripMenuItem.Size = New System.Drawing.Size(221, 24)
        Me.لیستوامهایتسویهشدهToolStripMenuItem.Text = "لیست وام های تسویه شده"
        '
        'لیستوامهایجاریToolStripMenuItem
        '
        Me.لیستوامهایجاریToolStripMenuItem.Name = "لیستوامهایجاریToolStripMenuItem"
        Me.لیستوامهایجاریToolStripMenuItem.Size = New System.Drawing.Size(221, 24)
        Me.لیستوامهایجاریToolStripMenuItem.Text = "لیست وام های جاری"
        '
        'چاپدفترچهاقساطToolStripMenuItem
        '
        Me.چاپدفترچهاقساطToolStripMenuItem.Name = "چاپدفترچهاقساطToolStripMenuItem"
        Me.چاپدفترچهاقساطToolStripMenuItem.Size = New System.Drawing.Size(221, 24)
        Me.چاپدفترچهاقساطToolStripMenuItem.Text = "چاپ دفترچه اقساط"
        '
        'لیستضامنینوامهاToolStripMenuItem
        '
        Me.لیستضامنینوامهاToolStripMenuItem.Name = "لیستضامنینوامهاToolStripMenuItem"
        Me.لیستضامنینوامهاToolStripMenuItem.Size = New System.Drawing.Size(221, 24)
        Me.لیستضامنینوامهاToolStripMenuItem.Text = "لیست ضامنین وام ها"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(203, 6)
        '
        'شرحچکToolStripMenuItem
        '
        Me.شرحچکToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.لیستچکToolStripMenuItem, Me.لیستچکهایصندوقToolStripMenuItem1, Me.ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem})
        Me.شرحچکToolStripMenuItem.Name = "شرحچکToolStripMenuItem"
        Me.شرحچکToolStripMenuItem.Size = New System.Drawing.Size(206, 24)
        Me.شرحچکToolStripMenuItem.Text = "گزارش چک های صندوق"
        '
        'لیستچکToolStripMenuItem
        '
        Me.لیستچکToolStripMenuItem.Name = "لیستچکToolStripMenuItem"
        Me.لیستچکToolStripMenuItem.Size = New System.Drawing.Size(309, 24)
        Me.لیستچکToolStripMenuItem.Text = "صدور رسید چک"
        '
        'لیستچکهایصندوقToolStripMenuItem1
        '
        Me.لیستچکهایصندوقToolStripMenuItem1.Name = "لیستچکهایصندوقToolStripMenuItem1"
        Me.لیستچکهایصندوقToolStripMenuItem1.Size = New System.Drawing.Size(309, 24)
        Me.لیستچکهایصندوقToolStripMenuItem1.Text = "لیست چک های صندوق"
        '
        'ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem
        '
        Me.ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem.Name = "ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem"
        Me.ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem.Size = New System.Drawing.Size(309, 24)
        Me.ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem.Text = "ریز حساب چک های موثر در حساب صندوق"
        '
        'نتایجقرعهکشیToolStripMenuItem
        '
        Me.نتایجقرعهکشیToolStripMenuItem.Name = "نتایجقرعهکشیToolStripMenuItem"
        Me.نتایجقرعهکشیToolStripMenuItem.Size = New System.Drawing.Size(206, 24)
        Me.نتایجقرعهکشیToolStripMenuItem.Text = "نتایج قرعه کشی"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(203, 6)
        '
        'نمودارمنابعصندوقToolStripMenuItem
        '
        Me.نمودارمنابعصندوقToolStripMenuItem.Name = "نمودارمنابعصندوقToolStripMenuItem"
        Me.نمودارمنابعصندوقToolStripMenuItem.Size = New System.Drawing.Size(206, 24)
        Me.نمودارمنابعصندوقToolStripMenuItem.Text = "نمودار منابع صندوق"
        '
        'شروعToolStripMenuItem
        '
        Me.شروعToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.شروعToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.امنیتاطلاعاتToolStripMenuItem, Me.مدیریتکاربریToolStripMenuItem, Me.تغییرکاربرToolStripMenuItem, Me.فعالسازیToolStripMenuItem, Me.دربارهToolStripMenuItem, Me.پشتیبانیآنلاینToolStripMenuItem, Me.تالارگفتگوToolStripMenuItem, Me.آToolStripMenuItem, Me.دریافتراهنماینرمافزارToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.شروعToolStripMenuItem.Name = "شروعToolStripMenuItem"
        Me.شروعToolStripMenuItem.Size = New System.Drawing.Size(45, 27)
        Me.شروعToolStripMenuItem.Text = "سایر"
        '
        'امنیتاطلاعاتToolStripMenuItem
        '
        Me.امنیتاطلاعاتToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ایجادنسخهپشتیبانToolStripMenuItem, Me.بازسازیاطلاعاتToolStripMenuItem})
        Me.امنیتاطلاعاتToolStripMenuItem.Name = "امنیتاطلاعاتToolStripMenuItem"
        Me.امنیتاطلاعاتToolStripMenuItem.Size = New System.Drawing.Size(248, 24)
        Me.امنیتاطلاعاتToolStripMenuItem.Text = "امنیت اطلاعات"
        '
        'ایجادنسخهپشتیبانToolStripMenuItem
        '
        Me.ایجادنسخهپشتیبانToolStripMenuItem.Name = "ایجادنسخهپشتیبانToolStripMenuItem"
        Me.ایجادنسخهپشتیبانToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.ایجادنسخهپشتیبانToolStripMenuItem.Text = "ایجاد نسخه پشتیبان"
        '
        'بازسازیاطلاعاتToolStripMenuItem
        '
        Me.بازسازیاطلاعاتToolStripMenuItem.Name = "بازسازیاطلاعاتToolStripMenuItem"
        Me.بازسازیاطلاعاتToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.بازسازیاطلاعاتToolStripMenuItem.Text = "بازسازی اطلاعات"
        '
        'مدیریتکاربریToolStripMenuItem
        '
        Me.مدیریتکاربریToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تغییراطلاعاتکاربریToolStripMenuItem, Me.مدیریتکاربرانToolStripMenuItem})
        Me.مدیریتکاربریToolStripMenuItem.Name = "مدیریتکاربریToolStripMenuItem"
        Me.مدیریتکاربریToolStripMenuItem.Size = New System.Drawing.Size(248, 24)
        Me.مدیریتکاربریToolStripMenuItem.Text = "مدیریت کاربری"
        '
        'تغییراطلاعاتکاربریToolStripMenuItem
        '
        Me.تغییراطلاعاتکاربریToolStripMenuItem.Name = "تغییراطلاعاتکاربریToolStripMenuItem"
        Me.تغییراطلاعاتکاربریToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.تغییراطلاعاتکاربریToolStripMenuItem.Text = "تغییر رمز ورود"
        '
        'مدیریتکاربرانToolStripMenuItem
        '
        Me.مدیریتکاربرانToolStripMenuItem.Name = "مدیریتکاربرانToolStripMenuItem"
        Me.مدیریتکاربرانToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.مدیریتکاربرانToolStripMenuItem.Text = "مدیریت کاربران"
        '
        'تغییرکاربرToolStripMenuItem
        '
        Me.تغییرکاربرToolStripMenuItem.Name = "تغییرکاربرToolStripMenuItem"
        Me.تغییرکاربرToolStripMenuItem.Size = New System.Drawing.Size(248, 24)
        Me.تغییرکاربرToolStripMenuItem.Text = "تغییر کاربر"
        '
        'فعالسازیToolStripMenuItem
        '
        Me.فعالسازیToolStripMenuItem.Name = "فعالسازیToolStripMenuItem"
        Me.فعالسازیToolStripMenuItem.Size = New System.Drawing.Size(248, 24)
        Me.فعالسازیToolStripMenuItem.Text = "فعال سازی"
        '
        'دربارهToolStripMenuItem
        '
        Me.دربارهToolStripMenuItem.Name = "دربارهToolStripMenuItem"
        Me.دربارهToolStripMenuItem.Size = New System.Drawing.Size(248, 24)
        Me.دربارهToolStripMenuItem.Text = "درباره"
        '
        'پشتیبانیآنلاینToolStripMenuItem
        '
        Me.پشتیبانیآنلاینToolStripMenuItem.Name = "پشتیبانیآنلاینToolStripMenuItem"
        Me.پشتیبانیآنلاینToolStripMenuItem.Size = New System.Drawing.Size(248, 24)
        Me.پشتیبانیآنلاینToolStripMenuItem.Text = "پشتیبانی آنلاین"
        '
        'تالارگفتگوToolStripMenuItem
        '
        Me.تالارگفتگوToolStripMenuItem.Name = "تالارگفتگوToolStripMenuItem"
        Me.تالارگفتگوToolStripMenuItem.Size = New System.Drawing.Size(248, 24)
        Me.تالارگفتگوToolStripMenuItem.Text = "تالار گفتگو"
        '
        'آToolStripMenuItem
        '
        Me.آToolStripMenuItem.Name = "آToolStripMenuItem"
        Me.آToolStripMenuItem.Size = New System.Drawing.Size(248, 24)
        Me.آToolStripMenuItem.Text = "به روز رسانی (آپدیت)   Alt+u"
        '
        'دریافتراهنماینرمافزارToolStripMenuItem
        '
        Me.دریافتراهنماینرمافزارToolStripMenuItem.Name = "دریافتراهنماینرمافزارToolStripMenuItem"
        Me.دریافتراهنماینرمافزارToolStripMenuItem.Size = New System.Drawing.Size(248, 24)
        Me.دریافتراهنماینرمافزارToolStripMenuItem.Text = "دریافت راهنمای نرم افزار   Alt+h"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(248, 24)
        Me.ToolStripMenuItem2.Text = "حالت قدیمی"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 109)
        Me.ProgressBar1.MarqueeAnimationSpeed = 1
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(180, 10)
        Me.ProgressBar1.Step = 50
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 21
        '
        'Timer3
        '
        Me.Timer3.Interval = 300
        '
        'Timer4
        '
        Me.Timer4.Interval = 25
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Font = New System.Drawing.Font("IRANSans Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1046, 112)
        Me.TabControl1.TabIndex = 77
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.ToolStrip1)
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.ForeColor = System.Drawing.Color.Navy
        Me.TabPage1.Location = New System.Drawing.Point(4, 31)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1038, 77)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "     عملیات جاری     "
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.Font = New System.Drawing.Font("IRANSans Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripButton24, Me.ToolStripDropDownButton2, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripDropDownButton3})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1032, 71)
        Me.ToolStrip1.TabIndex = 22
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton1.Image = My.Resources.Resources.Male_Face_B2_icon
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(62, 68)
        Me.ToolStripButton1.Text = "ثبت اعضا"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton2.Image = My.Resources.Resources.Apps_preferences_contact_list_icon
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(82, 68)
        Me.ToolStripButton2.Text = "افتتاح حساب"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 71)
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton24.Image = My.Resources.Resources.Invoice_icon
        Me.ToolStripButton24.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton24.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Size = New System.Drawing.Size(124, 68)
        Me.ToolStripButton24.Text = "واریز/برداشت انفرادی"
        Me.ToolStripButton24.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.گروهیToolStripMenuItem, Me.گروهیبامبلغپیشفرضToolStripMenuItem})
        Me.ToolStripDropDownButton2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton2.Image = My.Resources.Resources.Invoice
        Me.ToolStripDropDownButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(171, 68)
        Me.ToolStripDropDownButton2.Text = "واریز/برداشت گروهی"
        '
        'گروهیToolStripMenuItem
        '
        Me.گروهیToolStripMenuItem.Image = My.Resources.Resources.Invoice_icon
        Me.گروهیToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.گروهیToolStripMenuItem.Name = "گروهیToolStripMenuItem"
        Me.گروهیToolStripMenuItem.Size = New System.Drawing.Size(229, 46)
        Me.گروهیToolStripMenuItem.Text = "گروهی"
        '
        'گروهیبامبلغپیشفرضToolStripMenuItem
        '
        Me.گروهیبامبلغپیشفرضToolStripMenuItem.Image = My.Resources.Resources.Invoice
        Me.گروهیبامبلغپیشفرضToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.گروهیبامبلغپیشفرضToolStripMenuItem.Name = "گروهیبامبلغپیشفرضToolStripMenuItem"
        Me.گروهیبامبلغپیشفرضToolStripMenuItem.Size = New System.Drawing.Size(229, 46)
        Me.گروهیبامبلغپیشفرضToolStripMenuItem.Text = "گروهی با مبلغ پیشفرض"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 71)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton3.Image = My.Resources.Resources.cash_register_icon2
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(75, 68)
        Me.ToolStripButton3.Text = "پرداخت وام"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.بازپرداختعادیToolStripMenuItem, Me.بازپرداختبادفترچهاقساطToolStripMenuItem})
        Me.ToolStripDropDownButton3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton3.Image = My.Resources.Resources.Money_con
        Me.ToolStripDropDownButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(116, 68)
        Me.ToolStripDropDownButton3.Text = "بازپرداخت"
        '
        'بازپرداختعادیToolStripMenuItem
        '
        Me.بازپرداختعادیToolStripMenuItem.Image = My.Resources.Resources.Money_con
        Me.بازپرداختعادیToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.بازپرداختعادیToolStripMenuItem.Name = "بازپرداختعادیToolStripMenuItem"
        Me.بازپرداختعادیToolStripMenuItem.Size = New System.Drawing.Size(244, 46)
        Me.بازپرداختعادیToolStripMenuItem.Text = "بازپرداخت عادی"
        '
        'بازپرداختبادفترچهاقساطToolStripMenuItem
        '
        Me.بازپرداختبادفترچهاقساطToolStripMenuItem.Image = My.Resources.Resources.Money_group
        Me.بازپرداختبادفترچهاقساطToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.بازپرداختبادفترچهاقساطToolStripMenuItem.Name = "بازپرداختبادفترچهاقساطToolStripMenuItem"
        Me.بازپرداختبادفترچهاقساطToolStripMenuItem.Size = New System.Drawing.Size(244, 46)
        Me.بازپرداختبادفترچهاقساطToolStripMenuItem.Text = "بازپرداخت با دفترچه اقساط"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.ToolStrip2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 31)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1038, 77)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "     امکانات ویژه     "
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.BackColor = System.Drawing.Color.White
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip2.Font = New System.Drawing.Font("IRANSans Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator6, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripSeparator7, Me.ToolStripDropDownButton4})
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(1032, 71)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton4.Image = My.Resources.Resources.check_icon
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(62, 68)
        Me.ToolStripButton4.Text = "ثبت چک"
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton5.Image = My.Resources.Resources.Search_Folder_icon
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(118, 68)
        Me.ToolStripButton5.Text = "تعیین وضعیت چک"
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 71)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton6.Image = My.Resources.Resources.money_icon
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(113, 68)
        Me.ToolStripButton6.Text = "درآمدها و هزینه ها"
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton7.Image = My.Resources.Resources.numbers_black_icon
        Me.ToolStripButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(138, 68)
        Me.ToolStripButton7.Text = "صندوق پول های متفرقه"
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton8.Image = My.Resources.Resources.santa_money_icon
        Me.ToolStripButton8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(74, 68)
        Me.ToolStripButton8.Text = "تسهیم سود"
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 71)
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton9.Image = My.Resources.Resources.Actions_player_time_icon
        Me.ToolStripButton9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(53, 68)
        Me.ToolStripButton9.Text = "یادآوری"
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton10.Image = My.Resources.Resources.call_icon
        Me.ToolStripButton10.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(64, 68)
        Me.ToolStripButton10.Text = "دفتر تلفن"
        Me.ToolStripButton10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton11.Image = My.Resources.Resources.ajout_et_suppression_de_materiel_baggs_icon
        Me.ToolStripButton11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(65, 68)
        Me.ToolStripButton11.Text = "قرعه کشی"
        Me.ToolStripButton11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton12.Image = My.Resources.Resources.priest_icon2
        Me.ToolStripButton12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(90, 68)
        Me.ToolStripButton12.Text = "نوبت دهی وام"
        Me.ToolStripButton12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 71)
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.ToolStripDropDownButton4.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton4.Image = My.Resources.Resources.mail_03_icon
        Me.ToolStripDropDownButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        Me.ToolStripDropDownButton4.Size = New System.Drawing.Size(145, 68)
        Me.ToolStripDropDownButton4.Text = "ارتباط با مشتری"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.mail_03_icon
        Me.ToolStripMenuItem3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(168, 46)
        Me.ToolStripMenuItem3.Text = "ارسال ایمیل"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = My.Resources.Resources.E_mail_icon
        Me.ToolStripMenuItem4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(168, 46)
        Me.ToolStripMenuItem4.Text = "ارسال پیامک"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.ToolStrip3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 31)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1038, 77)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "     اصلاحیه     "
        '
        'ToolStrip3
        '
        Me.ToolStrip3.AutoSize = False
        Me.ToolStrip3.BackColor = System.Drawing.Color.White
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip3.Font = New System.Drawing.Font("IRANSans Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton14, Me.ToolStripButton13, Me.ToolStripSeparator8, Me.ToolStripDropDownButton5})
        Me.ToolStrip3.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(1032, 71)
        Me.ToolStrip3.TabIndex = 0
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton14.Image = My.Resources.Resources.edit_validated_icon
        Me.ToolStripButton14.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(68, 68)
        Me.ToolStripButton14.Text = "اصلاح کلی"
        Me.ToolStripButton14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton13.Image = My.Resources.Resources.edit_validated_icon
        Me.ToolStripButton13.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(84, 68)
        Me.ToolStripButton13.Text = "اصلاح حساب"
        Me.ToolStripButton13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 71)
        '
        'ToolStripDropDownButton5
        '
        Me.ToolStripDropDownButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.ToolStripDropDownButton5.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton5.Image = My.Resources.Resources.shadow
        Me.ToolStripDropDownButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton5.Name = "ToolStripDropDownButton5"
        Me.ToolStripDropDownButton5.Size = New System.Drawing.Size(117, 68)
        Me.ToolStripDropDownButton5.Text = "انتقال وجه"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = My.Resources.Resources.shadow
        Me.ToolStripMenuItem5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(187, 46)
        Me.ToolStripMenuItem5.Text = "انتقال بین بانکی"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = My.Resources.Resources.Invoice
        Me.ToolStripMenuItem6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(187, 46)
        Me.ToolStripMenuItem6.Text = "انتقال بین اعضا"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ToolStrip4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 31)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1038, 77)
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Text = "     اطلاعات پایه     "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ToolStrip4
        '
        Me.ToolStrip4.AutoSize = False
        Me.ToolStrip4.BackColor = System.Drawing.Color.White
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip4.Font = New System.Drawing.Font("IRANSans Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton15, Me.ToolStripButton16, Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripSeparator9, Me.ToolStripButton19, Me.ToolStripButton23, Me.ToolStripButton22, Me.ToolStripButton21, Me.ToolStripButton20})
        Me.ToolStrip4.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(1032, 71)
        Me.ToolStrip4.TabIndex = 0
        Me.ToolStrip4.Text = "ToolStrip4"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.Font = New System.Drawing.Font("IRANSans Light", 9.0!)
        Me.ToolStripButton15.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton15.Image = My.Resources.Resources.document_archive_icon
        Me.ToolStripButton15.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(86, 68)
        Me.ToolStripButton15.Text = "اطلاعات اصلی"
        Me.ToolStripButton15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.Font = New System.Drawing.Font("IRANSans Light", 9.0!)
        Me.ToolStripButton16.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton16.Image = My.Resources.Resources.dollar_folder_icon
        Me.ToolStripButton16.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(106, 68)
        Me.ToolStripButton16.Text = "حساب های بانکی"
        Me.ToolStripButton16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.Font = New System.Drawing.Font("IRANSans Light", 9.0!)
        Me.ToolStripButton17.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton17.Image = My.Resources.Resources.iPhone_icon
        Me.ToolStripButton17.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(108, 68)
        Me.ToolStripButton17.Text = "شماره پیامک اعضا"
        Me.ToolStripButton17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.Font = New System.Drawing.Font("IRANSans Light", 9.0!)
        Me.ToolStripButton18.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton18.Image = My.Resources.Resources.mail_03_icon
        Me.ToolStripButton18.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton18.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Size = New System.Drawing.Size(70, 68)
        Me.ToolStripButton18.Text = "ایمیل اعضا"
        Me.ToolStripButton18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 71)
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.Font = New System.Drawing.Font("IRANSans Light", 9.0!)
        Me.ToolStripButton19.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton19.Image = My.Resources.Resources.E_mail_icon
        Me.ToolStripButton19.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Size = New System.Drawing.Size(69, 68)
        Me.ToolStripButton19.Text = "پنل پیامک"
        Me.ToolStripButton19.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.Font = New System.Drawing.Font("IRANSans Light", 9.0!)
        Me.ToolStripButton23.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton23.Image = My.Resources.Resources.mail_03
        Me.ToolStripButton23.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton23.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Size = New System.Drawing.Size(78, 68)
        Me.ToolStripButton23.Text = "تنظیم ایمیل"
        Me.ToolStripButton23.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.Font = New System.Drawing.Font("IRANSans Light", 9.0!)
        Me.ToolStripButton22.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton22.Image = My.Resources.Resources.fonts_icon
        Me.ToolStripButton22.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton22.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Size = New System.Drawing.Size(86, 68)
        Me.ToolStripButton22.Text = "فونت گزارشات"
        Me.ToolStripButton22.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.Font = New System.Drawing.Font("IRANSans Light", 9.0!)
        Me.ToolStripButton21.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton21.Image = My.Resources.Resources.folder_search_icon
        Me.ToolStripButton21.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(81, 68)
        Me.ToolStripButton21.Text = "تغییر صندوق"
        Me.ToolStripButton21.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.Font = New System.Drawing.Font("IRANSans Light", 9.0!)
        Me.ToolStripButton20.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton20.Image = My.Resources.Resources.Actions_document_save_as_icon
        Me.ToolStripButton20.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Size = New System.Drawing.Size(113, 68)
        Me.ToolStripButton20.Text = "مسیر فایل پشتیبان"
        Me.ToolStripButton20.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.ToolStrip5)
        Me.TabPage8.Location = New System.Drawing.Point(4, 31)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1038, 77)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = "     گزارشات     "
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'ToolStrip5
        '
        Me.ToolStrip5.BackColor = System.Drawing.Color.White
        Me.ToolStrip5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip5.Font = New System.Drawing.Font("IRANSans Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton6, Me.ToolStripDropDownButton8, Me.ToolStripDropDownButton7, Me.ToolStripDropDownButton9, Me.ToolStripSeparator10, Me.ToolStripButton25, Me.ToolStripButton26})
        Me.ToolStrip5.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.Size = New System.Drawing.Size(1038, 77)
        Me.ToolStrip5.TabIndex = 23
        Me.ToolStrip5.Text = "ToolStrip5"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.AutoSize = False
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.چاپدفترچهحسابToolStripMenuItem, Me.خلاصهدفترچهحسابToolStripMenuItem1})
        Me.ToolStripDropDownButton1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.Apps_preferences_contact_list_icon
        Me.ToolStripDropDownButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(144, 74)
        Me.ToolStripDropDownButton1.Text = "گزارشات عمومی"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Font = New System.Drawing.Font("IRANSans Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem7.Image = My.Resources.Resources.Male_Face_B2_icon
        Me.ToolStripMenuItem7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(217, 46)
        Me.ToolStripMenuItem7.Text = "لیست اعضای صندوق"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = My.Resources.Resources.Apps_preferences_contact_list_icon
        Me.ToolStripMenuItem8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(217, 46)
        Me.ToolStripMenuItem8.Text = "چاپ کارت عضویت"
        '
        'چاپدفترچهحسابToolStripMenuItem
        '
        Me.چاپدفترچهحسابToolStripMenuItem.Image = My.Resources.Resources.Money_group
        Me.چاپدفترچهحسابToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.چاپدفترچهحسابToolStripMenuItem.Name = "چاپدفترچهحسابToolStripMenuItem"
        Me.چاپدفترچهحسابToolStripMenuItem.Size = New System.Drawing.Size(217, 46)
        Me.چاپدفترچهحسابToolStripMenuItem.Text = "چاپ دفترچه حساب"
        '
        'خلاصهدفترچهحسابToolStripMenuItem1
        '
        Me.خلاصهدفترچهحسابToolStripMenuItem1.Image = My.Resources.Resources.Invoice_icon
        Me.خلاصهدفترچهحسابToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.خلاصهدفترچهحسابToolStripMenuItem1.Name = "خلاصهدفترچهحسابToolStripMenuItem1"
        Me.خلاصهدفترچهحسابToolStripMenuItem1.Size = New System.Drawing.Size(217, 46)
        Me.خلاصهدفترچهحسابToolStripMenuItem1.Text = "خلاصه دفترچه حساب"
        '
        'ToolStripDropDownButton6
        '
        Me.ToolStripDropDownButton6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.گزارشریزماندهحسابهاToolStripMenuItem1, Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem, Me.ماندهحسابهایبانکیToolStripMenuItem, Me.لیستکارمزدهاToolStripMenuItem1, Me.وضعیتواریزیاعضاToolStripMenuItem, Me.ریزخسلبپئلعلینافرقعToolStripMenuItem})
        Me.ToolStripDropDownButton6.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton6.Image = My.Resources.Resources.document_write_icon
        Me.ToolStripDropDownButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton6.Name = "ToolStripDropDownButton6"
        Me.ToolStripDropDownButton6.Size = New System.Drawing.Size(116, 74)
        Me.ToolStripDropDownButton6.Text = "ریز حسابها"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = My.Resources.Resources.document_write_icon
        Me.ToolStripMenuItem9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(270, 46)
        Me.ToolStripMenuItem9.Text = "ریز حساب صندوق"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Image = My.Resources.Resources.document_write_icon
        Me.ToolStripMenuItem10.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(270, 46)
        Me.ToolStripMenuItem10.Text = "ریز حساب اعضا"
        '
        'گزارشریزماندهحسابهاToolStripMenuItem1
        '
        Me.گزارشریزماندهحسابهاToolStripMenuItem1.Image = My.Resources.Resources.Apps_preferences_contact_list_icon
        Me.گزارشریزماندهحسابهاToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.گزارشریزماندهحسابهاToolStripMenuItem1.Name = "گزارشریزماندهحسابهاToolStripMenuItem1"
        Me.گزارشریزماندهحسابهاToolStripMenuItem1.Size = New System.Drawing.Size(270, 46)
        Me.گزارشریزماندهحسابهاToolStripMenuItem1.Text = "گزارش ریز مانده حساب ها"
        '
        'ریزحسابواریزوبرداشتخاصToolStripMenuItem
        '
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem.Image = My.Resources.Resources.money_icon
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem.Name = "ریزحسابواریزوبرداشتخاصToolStripMenuItem"
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem.Size = New System.Drawing.Size(270, 46)
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem.Text = "ریز حساب واریز و برداشت خاص"
        '
        'ماندهحسابهایبانکیToolStripMenuItem
        '
        Me.ماندهحسابهایبانکیToolStripMenuItem.Image = My.Resources.Resources.dollar_folder_icon
        Me.ماندهحسابهایبانکیToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ماندهحسابهایبانکیToolStripMenuItem.Name = "ماندهحسابهایبانکیToolStripMenuItem"
        Me.ماندهحسابهایبانکیToolStripMenuItem.Size = New System.Drawing.Size(270, 46)
        Me.ماندهحسابهایبانکیToolStripMenuItem.Text = "مانده حساب های بانکی"
        '
        'لیستکارمزدهاToolStripMenuItem1
        '
        Me.لیستکارمزدهاToolStripMenuItem1.Image = My.Resources.Resources.Money_con
        Me.لیستکارمزدهاToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.لیستکارمزدهاToolStripMenuItem1.Name = "لیستکارمزدهاToolStripMenuItem1"
        Me.لیستکارمزدهاToolStripMenuItem1.Size = New System.Drawing.Size(270, 46)
        Me.لیستکارمزدهاToolStripMenuItem1.Text = "لیست کارمزدها"
        '
        'وضعیتواریزیاعضاToolStripMenuItem
        '
        Me.وضعیتواریزیاعضاToolStripMenuItem.Image = My.Resources.Resources.Invoice_icon
        Me.وضعیتواریزیاعضاToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.وضعیتواریزیاعضاToolStripMenuItem.Name = "وضعیتواریزیاعضاToolStripMenuItem"
        Me.وضعیتواریزیاعضاToolStripMenuItem.Size = New System.Drawing.Size(270, 46)
        Me.وضعیتواریزیاعضاToolStripMenuItem.Text = "وضعیت واریزی اعضا"
        '
        'ریزخسلبپئلعلینافرقعToolStripMenuItem
        '
        Me.ریزخسلبپئلعلینافرقعToolStripMenuItem.Image = My.Resources.Resources.numbers_black_icon
        Me.ریزخسلبپئلعلینافرقعToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ریزخسلبپئلعلینافرقعToolStripMenuItem.Name = "ریزخسلبپئلعلینافرقعToolStripMenuItem"
        Me.ریزخسلبپئلعلینافرقعToolStripMenuItem.Size = New System.Drawing.Size(270, 46)
        Me.ریزخسلبپئلعلینافرقعToolStripMenuItem.Text = "ریز حساب پول های متفرقه"
        '
        'ToolStripDropDownButton8
        '
        Me.ToolStripDropDownButton8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ترازمالیهمهاعضاToolStripMenuItem1})
        Me.ToolStripDropDownButton8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton8.Image = My.Resources.Resources.Balance_icon
        Me.ToolStripDropDownButton8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton8.Name = "ToolStripDropDownButton8"
        Me.ToolStripDropDownButton8.Size = New System.Drawing.Size(80, 74)
        Me.ToolStripDropDownButton8.Text = "تراز"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Image = My.Resources.Resources.Balance_icon
        Me.ToolStripMenuItem13.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(201, 46)
        Me.ToolStripMenuItem13.Text = "تراز صندوق"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Image = My.Resources.Resources.Balance_icon
        Me.ToolStripMenuItem14.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(201, 46)
        Me.ToolStripMenuItem14.Text = "تراز مالی اعضا"
        '
        'ترازمالیهمهاعضاToolStripMenuItem1
        '
        Me.ترازمالیهمهاعضاToolStripMenuItem1.Image = My.Resources.Resources.Balance_icon
        Me.ترازمالیهمهاعضاToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ترازمالیهمهاعضاToolStripMenuItem1.Name = "ترازمالیهمهاعضاToolStripMenuItem1"
        Me.ترازمالیهمهاعضاToolStripMenuItem1.Size = New System.Drawing.Size(201, 46)
        Me.ترازمالیهمهاعضاToolStripMenuItem1.Text = "تراز مالی همه اعضا"
        '
        'ToolStripDropDownButton7
        '
        Me.ToolStripDropDownButton7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.لیستاقساطمعوقToolStripMenuItem1, Me.لیستافرادوامنگرفتهToolStripMenuItem, Me.لیستوامهایتسویهشدهToolStripMenuItem1, Me.لیستوامهایجاریپToolStripMenuItem, Me.چاپدفترچهاقساطToolStripMenuItem1, Me.لیستضامنینوامهاToolStripMenuItem1})
        Me.ToolStripDropDownButton7.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton7.Image = My.Resources.Resources.cash_register_icon2
        Me.ToolStripDropDownButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton7.Name = "ToolStripDropDownButton7"
        Me.ToolStripDropDownButton7.Size = New System.Drawing.Size(125, 74)
        Me.ToolStripDropDownButton7.Text = "گزارش وامها"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = My.Resources.Resources.cash_register_icon2
        Me.ToolStripMenuItem11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(243, 46)
        Me.ToolStripMenuItem11.Text = "لیست وام های پرداختی"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = My.Resources.Resources.cash_register_icon2
        Me.ToolStripMenuItem12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(243, 46)
        Me.ToolStripMenuItem12.Text = "وضعیت وام اعضا"
        '
        'لیستاقساطمعوقToolStripMenuItem1
        '
        Me.لیستاقساطمعوقToolStripMenuItem1.Image = My.Resources.Resources.Money_con2
        Me.لیستاقساطمعوقToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.لیستاقساطمعوقToolStripMenuItem1.Name = "لیستاقساطمعوقToolStripMenuItem1"
        Me.لیستاقساطمعوقToolStripMenuItem1.Size = New System.Drawing.Size(243, 46)
        Me.لیستاقساطمعوقToolStripMenuItem1.Text = "لیست اقساط معوق"
        '
        'لیستافرادوامنگرفتهToolStripMenuItem
        '
        Me.لیستافرادوامنگرفتهToolStripMenuItem.Image = My.Resources.Resources.Male_Face_B2_icon
        Me.لیستافرادوامنگرفتهToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.لیستافرادوامنگرفتهToolStripMenuItem.Name = "لیستافرادوامنگرفتهToolStripMenuItem"
        Me.لیستافرادوامنگرفتهToolStripMenuItem.Size = New System.Drawing.Size(243, 46)
        Me.لیستافرادوامنگرفتهToolStripMenuItem.Text = "لیست افراد وام نگرفته"
        '
        'لیستوامهایتسویهشدهToolStripMenuItem1
        '
        Me.لیستوامهایتسویهشدهToolStripMenuItem1.Image = My.Resources.Resources.cash_register_icon2
        Me.لیستوامهایتسویهشدهToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.لیستوامهایتسویهشدهToolStripMenuItem1.Name = "لیستوامهایتسویهشدهToolStripMenuItem1"
        Me.لیستوامهایتسویهشدهToolStripMenuItem1.Size = New System.Drawing.Size(243, 46)
        Me.لیستوامهایتسویهشدهToolStripMenuItem1.Text = "لیست وام های تسویه شده"
        '
        'لیستوامهایجاریپToolStripMenuItem
        '
        Me.لیستوامهایجاریپToolStripMenuItem.Image = My.Resources.Resources.cash_register_icon2
        Me.لیستوامهایجاریپToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.لیستوامهایجاریپToolStripMenuItem.Name = "لیستوامهایجاریپToolStripMenuItem"
        Me.لیستوامهایجاریپToolStripMenuItem.Size = New System.Drawing.Size(243, 46)
        Me.لیستوامهایجاریپToolStripMenuItem.Text = "لیست وام های جاری"
        '
        'چاپدفترچهاقساطToolStripMenuItem1
        '
        Me.چاپدفترچهاقساطToolStripMenuItem1.Image = My.Resources.Resources.Apps_preferences_contact_list_icon
        Me.چاپدفترچهاقساطToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.چاپدفترچهاقساطToolStripMenuItem1.Name = "چاپدفترچهاقساطToolStripMenuItem1"
        Me.چاپدفترچهاقساطToolStripMenuItem1.Size = New System.Drawing.Size(243, 46)
        Me.چاپدفترچهاقساطToolStripMenuItem1.Text = "چاپ دفترچه اقساط"
        '
        'لیستضامنینوامهاToolStripMenuItem1
        '
        Me.لیستضامنینوامهاToolStripMenuItem1.Image = My.Resources.Resources.priest_icon2
        Me.لیستضامنینوامهاToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.لیستضامنینوامهاToolStripMenuItem1.Name = "لیستضامنینوامهاToolStripMenuItem1"
        Me.لیستضامنینوامهاToolStripMenuItem1.Size = New System.Drawing.Size(243, 46)
        Me.لیستضامنینوامهاToolStripMenuItem1.Text = "لیست ضامنین وام ها"
        '
        'ToolStripDropDownButton9
        '
        Me.ToolStripDropDownButton9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ریزحسابچکToolStripMenuItem})
        Me.ToolStripDropDownButton9.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton9.Image = My.Resources.Resources.check_icon
        Me.ToolStripDropDownButton9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton9.Name = "ToolStripDropDownButton9"
        Me.ToolStripDropDownButton9.Size = New System.Drawing.Size(139, 74)
        Me.ToolStripDropDownButton9.Text = "گزارش چک ها"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Image = My.Resources.Resources.check_icon
        Me.ToolStripMenuItem15.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(316, 46)
        Me.ToolStripMenuItem15.Text = "صدور رسید چک"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Image = My.Resources.Resources.check_icon
        Me.ToolStripMenuItem16.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(316, 46)
        Me.ToolStripMenuItem16.Text = "لیست چک های صندوق"
        '
        'ریزحسابچکToolStripMenuItem
        '
        Me.ریزحسابچکToolStripMenuItem.Image = My.Resources.Resources.Search_Folder_icon
        Me.ریزحسابچکToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ریزحسابچکToolStripMenuItem.Name = "ریزحسابچکToolStripMenuItem"
        Me.ریزحسابچکToolStripMenuItem.Size = New System.Drawing.Size(316, 46)
        Me.ریزحسابچکToolStripMenuItem.Text = "ریز حساب چکهای موثر در حساب صندوق"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 77)
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton25.Image = My.Resources.Resources.ajout_et_suppression_de_materiel_baggs_icon
        Me.ToolStripButton25.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton25.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.Size = New System.Drawing.Size(95, 74)
        Me.ToolStripButton25.Text = "نتایج قرعه کشی"
        Me.ToolStripButton25.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton26.Image = My.Resources.Resources.Pie_chart_icon
        Me.ToolStripButton26.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton26.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Size = New System.Drawing.Size(75, 74)
        Me.ToolStripButton26.Text = "نمودار منابع"
        Me.ToolStripButton26.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel4.Controls.Add(Me.BtnAqsat)
        Me.Panel4.Controls.Add(Me.BtnCheq)
        Me.Panel4.Controls.Add(Me.BtnReminder)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.lbl_up)
        Me.Panel4.Controls.Add(Me.lbl_semat)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.lbl_user)
        Me.Panel4.Controls.Add(Me.lbl_time)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.lbl_date)
        Me.Panel4.Controls.Add(Me.BtnSandough)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 622)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1046, 36)
        Me.Panel4.TabIndex = 83
        '
        'BtnAqsat
        '
        Me.BtnAqsat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAqsat.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnAqsat.BackgroundImage = CType(resources.GetObject("BtnAqsat.BackgroundImage"), System.Drawing.Image)
        Me.BtnAqsat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnAqsat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnAqsat.FlatAppearance.BorderSize = 0
        Me.BtnAqsat.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.BtnAqsat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAqsat.Location = New System.Drawing.Point(869, 3)
        Me.BtnAqsat.Name = "BtnAqsat"
        Me.BtnAqsat.Size = New System.Drawing.Size(38, 30)
        Me.BtnAqsat.TabIndex = 85
        Me.BtnAqsat.UseVisualStyleBackColor = False
        '
        'BtnCheq
        '
        Me.BtnCheq.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCheq.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnCheq.BackgroundImage = CType(resources.GetObject("BtnCheq.BackgroundImage"), System.Drawing.Image)
        Me.BtnCheq.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnCheq.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCheq.FlatAppearance.BorderSize = 0
        Me.BtnCheq.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.BtnCheq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCheq.Location = New System.Drawing.Point(911, 3)
        Me.BtnCheq.Name = "BtnCheq"
        Me.BtnCheq.Size = New System.Drawing.Size(38, 30)
        Me.BtnCheq.TabIndex = 84
        Me.BtnCheq.UseVisualStyleBackColor = False
        '
        'BtnReminder
        '
        Me.BtnReminder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnReminder.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnReminder.BackgroundImage = CType(resources.GetObject("BtnReminder.BackgroundImage"), System.Drawing.Image)
        Me.BtnReminder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnReminder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnReminder.FlatAppearance.BorderSize = 0
        Me.BtnReminder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.BtnReminder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnReminder.Location = New System.Drawing.Point(954, 3)
        Me.BtnReminder.Name = "BtnReminder"
        Me.BtnReminder.Size = New System.Drawing.Size(38, 30)
        Me.BtnReminder.TabIndex = 83
        Me.BtnReminder.UseVisualStyleBackColor = False
        '
        'BtnSandough
        '
        Me.BtnSandough.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSandough.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnSandough.BackgroundImage = CType(resources.GetObject("BtnSandough.BackgroundImage"), System.Drawing.Image)
        Me.BtnSandough.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnSandough.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSandough.FlatAppearance.BorderSize = 0
        Me.BtnSandough.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.BtnSandough.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSandough.Location = New System.Drawing.Point(998, 3)
        Me.BtnSandough.Name = "BtnSandough"
        Me.BtnSandough.Size = New System.Drawing.Size(38, 30)
        Me.BtnSandough.TabIndex = 87
        Me.BtnSandough.UseVisualStyleBackColor = False
        '
        'PnlSarmayeh
        '
        Me.PnlSarmayeh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlSarmayeh.BackColor = System.Drawing.Color.LightYellow
        Me.PnlSarmayeh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlSarmayeh.Controls.Add(Me.Label6)
        Me.PnlSarmayeh.Controls.Add(Me.Label21)
        Me.PnlSarmayeh.Controls.Add(Me.lbl_sarmaye)
        Me.PnlSarmayeh.Controls.Add(Me.lbl_mande_vam)
        Me.PnlSarmayeh.Controls.Add(Me.Label17)
        Me.PnlSarmayeh.Controls.Add(Me.lbl_mande)
        Me.PnlSarmayeh.Controls.Add(Me.Label4)
        Me.PnlSarmayeh.Controls.Add(Me.Label18)
        Me.PnlSarmayeh.ForeColor = System.Drawing.Color.Black
        Me.PnlSarmayeh.Location = New System.Drawing.Point(675, 457)
        Me.PnlSarmayeh.Name = "PnlSarmayeh"
        Me.PnlSarmayeh.Size = New System.Drawing.Size(367, 122)
        Me.PnlSarmayeh.TabIndex = 84
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.SteelBlue
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(365, 23)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "موجودی صندوق"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CntMenuUsers
        '
        Me.CntMenuUsers.Font = New System.Drawing.Font("IRANSans", 10.0!)
        Me.CntMenuUsers.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.کاربرانToolStripMenuItem, Me.مدیریتکاربرانToolStripMenuItem1, Me.تغییرکاربرToolStripMenuItem1})
        Me.CntMenuUsers.Name = "CntMenuUsers"
        Me.CntMenuUsers.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CntMenuUsers.ShowImageMargin = False
        Me.CntMenuUsers.Size = New System.Drawing.Size(152, 88)
        '
        'کاربرانToolStripMenuItem
        '
        Me.کاربرانToolStripMenuItem.BackColor = System.Drawing.Color.SteelBlue
        Me.کاربرانToolStripMenuItem.Font = New System.Drawing.Font("IRANSans", 10.0!)
        Me.کاربرانToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.کاربرانToolStripMenuItem.Name = "کاربرانToolStripMenuItem"
        Me.کاربرانToolStripMenuItem.Size = New System.Drawing.Size(151, 28)
        Me.کاربرانToolStripMenuItem.Text = "تغییر رمز ورود"
        '
        'مدیریتکاربرانToolStripMenuItem1
        '
        Me.مدیریتکاربرانToolStripMenuItem1.AutoSize = False
        Me.مدیریتکاربرانToolStripMenuItem1.BackColor = System.Drawing.Color.SteelBlue
        Me.مدیریتکاربرانToolStripMenuItem1.Font = New System.Drawing.Font("IRANSans", 10.0!)
        Me.مدیریتکاربرانToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.مدیریتکاربرانToolStripMenuItem1.Name = "مدیریتکاربرانToolStripMenuItem1"
        Me.مدیریتکاربرانToolStripMenuItem1.Size = New System.Drawing.Size(158, 28)
        Me.مدیریتکاربرانToolStripMenuItem1.Text = "مدیریت کاربران"
        '
        'تغییرکاربرToolStripMenuItem1
        '
        Me.تغییرکاربرToolStripMenuItem1.AutoSize = False
        Me.تغییرکاربرToolStripMenuItem1.BackColor = System.Drawing.Color.SteelBlue
        Me.تغییرکاربرToolStripMenuItem1.Font = New System.Drawing.Font("IRANSans", 10.0!)
        Me.تغییرکاربرToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.تغییرکاربرToolStripMenuItem1.Name = "تغییرکاربرToolStripMenuItem1"
        Me.تغییرکاربرToolStripMenuItem1.Size = New System.Drawing.Size(158, 28)
        Me.تغییرکاربرToolStripMenuItem1.Text = "خروج کاربر"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.PnlAqsat)
        Me.Panel1.Controls.Add(Me.PnlCheq)
        Me.Panel1.Controls.Add(Me.PnlReminder)
        Me.Panel1.Controls.Add(Me.DataGridView2)
        Me.Panel1.Controls.Add(Me.lbl_noskhe)
        Me.Panel1.Controls.Add(Me.lbl_noskhe_color)
        Me.Panel1.Controls.Add(Me.PnlSarmayeh)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.DataGridView4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.DataGridView3)
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("IRANSans", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1046, 618)
        Me.Panel1.TabIndex = 0
        '
        'PnlAqsat
        '
        Me.PnlAqsat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlAqsat.BackColor = System.Drawing.Color.LightYellow
        Me.PnlAqsat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PnlAqsat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlAqsat.Controls.Add(Me.Label20)
        Me.PnlAqsat.Controls.Add(Me.PictureBox13)
        Me.PnlAqsat.Controls.Add(Me.Label15)
        Me.PnlAqsat.Controls.Add(Me.Label13)
        Me.PnlAqsat.Controls.Add(Me.Label14)
        Me.PnlAqsat.ForeColor = System.Drawing.Color.Black
        Me.PnlAqsat.Location = New System.Drawing.Point(96, 449)
        Me.PnlAqsat.Name = "PnlAqsat"
        Me.PnlAqsat.Size = New System.Drawing.Size(367, 122)
        Me.PnlAqsat.TabIndex = 87
        Me.PnlAqsat.Visible = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.SteelBlue
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label20.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(365, 23)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "اقساط معوق"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox13
        '
        Me.PictureBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox13.BackgroundImage = CType(resources.GetObject("PictureBox13.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Location = New System.Drawing.Point(11, 28)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 42
        Me.PictureBox13.TabStop = False
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(45, 28)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(311, 26)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "---"
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(45, 82)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(311, 26)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "---"
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label14.ForeColor = System.Drawing.Color.Navy
        Me.Label14.Location = New System.Drawing.Point(45, 55)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(311, 26)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "---"
        '
        'PnlCheq
        '
        Me.PnlCheq.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlCheq.BackColor = System.Drawing.Color.LightYellow
        Me.PnlCheq.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlCheq.Controls.Add(Me.Label19)
        Me.PnlCheq.Controls.Add(Me.Label12)
        Me.PnlCheq.Controls.Add(Me.Label11)
        Me.PnlCheq.Controls.Add(Me.PictureBox11)
        Me.PnlCheq.Controls.Add(Me.Label10)
        Me.PnlCheq.ForeColor = System.Drawing.Color.Black
        Me.PnlCheq.Location = New System.Drawing.Point(308, 367)
        Me.PnlCheq.Name = "PnlCheq"
        Me.PnlCheq.Size = New System.Drawing.Size(367, 122)
        Me.PnlCheq.TabIndex = 86
        Me.PnlCheq.Visible = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.SteelBlue
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label19.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(365, 23)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "چک ها"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(43, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(306, 25)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "---"
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(43, 59)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(306, 25)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "---"
        '
        'PictureBox11
        '
        Me.PictureBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox11.BackgroundImage = CType(resources.GetObject("PictureBox11.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Location = New System.Drawing.Point(14, 31)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 36
        Me.PictureBox11.TabStop = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(42, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(307, 25)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "---"
        '
        'PnlReminder
        '
        Me.PnlReminder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlReminder.BackColor = System.Drawing.Color.LightYellow
        Me.PnlReminder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlReminder.Controls.Add(Me.Label7)
        Me.PnlReminder.Controls.Add(Me.PictureBox10)
        Me.PnlReminder.Controls.Add(Me.lbl_reminder)
        Me.PnlReminder.Controls.Add(Me.Label8)
        Me.PnlReminder.Controls.Add(Me.Label9)
        Me.PnlReminder.ForeColor = System.Drawing.Color.Black
        Me.PnlReminder.Location = New System.Drawing.Point(667, 371)
        Me.PnlReminder.Name = "PnlReminder"
        Me.PnlReminder.Size = New System.Drawing.Size(367, 122)
        Me.PnlReminder.TabIndex = 85
        Me.PnlReminder.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.SteelBlue
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(365, 23)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "یادآوری"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox10
        '
        Me.PictureBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Location = New System.Drawing.Point(4, 30)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 35
        Me.PictureBox10.TabStop = False
        '
        'lbl_reminder
        '
        Me.lbl_reminder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_reminder.BackColor = System.Drawing.Color.Transparent
        Me.lbl_reminder.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.lbl_reminder.ForeColor = System.Drawing.Color.Navy
        Me.lbl_reminder.Location = New System.Drawing.Point(33, 32)
        Me.lbl_reminder.Name = "lbl_reminder"
        Me.lbl_reminder.Size = New System.Drawing.Size(321, 24)
        Me.lbl_reminder.TabIndex = 2
        Me.lbl_reminder.Text = "---"
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(33, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(321, 24)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "---"
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("IRANSans", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(33, 87)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(321, 24)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "---"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(-295, 477)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(290, 102)
        Me.DataGridView2.TabIndex = 20
        '
        'lbl_noskhe
        '
        Me.lbl_noskhe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_noskhe.BackColor = System.Drawing.Color.Transparent
        Me.lbl_noskhe.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl_noskhe.ForeColor = System.Drawing.Color.Black
        Me.lbl_noskhe.Location = New System.Drawing.Point(54, 620)
        Me.lbl_noskhe.Name = "lbl_noskhe"
        Me.lbl_noskhe.Size = New System.Drawing.Size(79, 17)
        Me.lbl_noskhe.TabIndex = 1
        Me.lbl_noskhe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_noskhe_color
        '
        Me.lbl_noskhe_color.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_noskhe_color.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_noskhe_color.Font = New System.Drawing.Font("Times New Roman", 18.25!)
        Me.lbl_noskhe_color.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl_noskhe_color.Location = New System.Drawing.Point(15, 619)
        Me.lbl_noskhe_color.Name = "lbl_noskhe_color"
        Me.lbl_noskhe_color.Size = New System.Drawing.Size(32, 18)
        Me.lbl_noskhe_color.TabIndex = 37
        Me.lbl_noskhe_color.Text = "*"
        Me.lbl_noskhe_color.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(377, 175)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(298, 29)
        Me.Panel2.TabIndex = 77
        Me.Panel2.Visible = False
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(714, 206)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.Size = New System.Drawing.Size(49, 35)
        Me.DataGridView4.TabIndex = 46
        Me.DataGridView4.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Location = New System.Drawing.Point(94, 492)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(536, 26)
        Me.Panel3.TabIndex = 78
        Me.Panel3.Visible = False
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(867, 187)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(79, 54)
        Me.DataGridView3.TabIndex = 43
        Me.DataGridView3.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(812, 259)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(211, 36)
        Me.DataGridView1.TabIndex = 19
        Me.DataGridView1.Visible = False
        '
        'Label5
        '
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Location = New System.Drawing.Point(844, 298)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 24)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "4564"
        Me.Label5.Visible = False
        '
        'CntMenuSetting
        '
        Me.CntMenuSetting.Font = New System.Drawing.Font("IRANSans", 10.0!)
        Me.CntMenuSetting.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.فعالسازیToolStripMenuItem1, Me.بروزرسانینرمافزارToolStripMenuItem, Me.حالتقدیمیToolStripMenuItem})
        Me.CntMenuSetting.Name = "CntMenuSetting"
        Me.CntMenuSetting.ShowImageMargin = False
        Me.CntMenuSetting.Size = New System.Drawing.Size(170, 88)
        '
        'فعالسازیToolStripMenuItem1
        '
        Me.فعالسازیToolStripMenuItem1.BackColor = System.Drawing.Color.SteelBlue
        Me.فعالسازیToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.فعالسازیToolStripMenuItem1.Name = "فعالسازیToolStripMenuItem1"
        Me.فعالسازیToolStripMenuItem1.Size = New System.Drawing.Size(169, 28)
        Me.فعالسازیToolStripMenuItem1.Text = "فعالسازی"
        '
        'بروزرسانینرمافزارToolStripMenuItem
        '
        Me.بروزرسانینرمافزارToolStripMenuItem.BackColor = System.Drawing.Color.SteelBlue
        Me.بروزرسانینرمافزارToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.بروزرسانینرمافزارToolStripMenuItem.Name = "بروزرسانینرمافزارToolStripMenuItem"
        Me.بروزرسانینرمافزارToolStripMenuItem.Size = New System.Drawing.Size(169, 28)
        Me.بروزرسانینرمافزارToolStripMenuItem.Text = "بروزرسانی نرم افزار"
        '
        'حالتقدیمیToolStripMenuItem
        '
        Me.حالتقدیمیToolStripMenuItem.BackColor = System.Drawing.Color.SteelBlue
        Me.حالتقدیمیToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.حالتقدیمیToolStripMenuItem.Name = "حالتقدیمیToolStripMenuItem"
        Me.حالتقدیمیToolStripMenuItem.Size = New System.Drawing.Size(169, 28)
        Me.حالتقدیمیToolStripMenuItem.Text = "حالت قدیمی"
        '
        'CntMenuOption
        '
        Me.CntMenuOption.BackColor = System.Drawing.Color.White
        Me.CntMenuOption.Font = New System.Drawing.Font("IRANSans", 10.0!)
        Me.CntMenuOption.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.پشتیبانیآنلاینToolStripMenuItem1, Me.تالارگفتگوToolStripMenuItem1, Me.دریافتراهنماینرمافزارToolStripMenuItem1, Me.دربارهToolStripMenuItem1})
        Me.CntMenuOption.Name = "CntMenuOption"
        Me.CntMenuOption.ShowImageMargin = False
        Me.CntMenuOption.Size = New System.Drawing.Size(208, 116)
        '
        'پشتیبانیآنلاینToolStripMenuItem1
        '
        Me.پشتیبانیآنلاینToolStripMenuItem1.BackColor = System.Drawing.Color.SteelBlue
        Me.پشتیبانیآنلاینToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.پشتیبانیآنلاینToolStripMenuItem1.Name = "پشتیبانیآنلاینToolStripMenuItem1"
        Me.پشتیبانیآنلاینToolStripMenuItem1.Size = New System.Drawing.Size(207, 28)
        Me.پشتیبانیآنلاینToolStripMenuItem1.Text = "پشتیبانی آنلاین"
        '
        'تالارگفتگوToolStripMenuItem1
        '
        Me.تالارگفتگوToolStripMenuItem1.BackColor = System.Drawing.Color.SteelBlue
        Me.تالارگفتگوToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.تالارگفتگوToolStripMenuItem1.Name = "تالارگفتگوToolStripMenuItem1"
        Me.تالارگفتگوToolStripMenuItem1.Size = New System.Drawing.Size(207, 28)
        Me.تالارگفتگوToolStripMenuItem1.Text = "تالار گفتگو"
        '
        'دریافتراهنماینرمافزارToolStripMenuItem1
        '
        Me.دریافتراهنماینرمافزارToolStripMenuItem1.BackColor = System.Drawing.Color.SteelBlue
        Me.دریافتراهنماینرمافزارToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.دریافتراهنماینرمافزارToolStripMenuItem1.Name = "دریافتراهنماینرمافزارToolStripMenuItem1"
        Me.دریافتراهنماینرمافزارToolStripMenuItem1.Size = New System.Drawing.Size(207, 28)
        Me.دریافتراهنماینرمافزارToolStripMenuItem1.Text = "دریافت راهنمای نرم افزار"
        '
        'دربارهToolStripMenuItem1
        '
        Me.دربارهToolStripMenuItem1.BackColor = System.Drawing.Color.SteelBlue
        Me.دربارهToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.دربارهToolStripMenuItem1.Name = "دربارهToolStripMenuItem1"
        Me.دربارهToolStripMenuItem1.Size = New System.Drawing.Size(207, 28)
        Me.دربارهToolStripMenuItem1.Text = "درباره "
        '
        'CntMenuBackup
        '
        Me.CntMenuBackup.Font = New System.Drawing.Font("IRANSans", 10.0!)
        Me.CntMenuBackup.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ایجادپشتیبانToolStripMenuItem, Me.بازیابیفایلپشتیبانToolStripMenuItem})
        Me.CntMenuBackup.Name = "CntMenuBackup"
        Me.CntMenuBackup.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CntMenuBackup.ShowImageMargin = False
        Me.CntMenuBackup.Size = New System.Drawing.Size(184, 60)
        '
        'ایجادپشتیبانToolStripMenuItem
        '
        Me.ایجادپشتیبانToolStripMenuItem.BackColor = System.Drawing.Color.SteelBlue
        Me.ایجادپشتیبانToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ایجادپشتیبانToolStripMenuItem.Name = "ایجادپشتیبانToolStripMenuItem"
        Me.ایجادپشتیبانToolStripMenuItem.Size = New System.Drawing.Size(183, 28)
        Me.ایجادپشتیبانToolStripMenuItem.Text = "ایجاد پشتیبان"
        '
        'بازیابیفایلپشتیبانToolStripMenuItem
        '
        Me.بازیابیفایلپشتیبانToolStripMenuItem.BackColor = System.Drawing.Color.SteelBlue
        Me.بازیابیفایلپشتیبانToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.بازیابیفایلپشتیبانToolStripMenuItem.Name = "بازیابیفایلپشتیبانToolStripMenuItem"
        Me.بازیابیفایلپشتیبانToolStripMenuItem.Size = New System.Drawing.Size(183, 28)
        Me.بازیابیفایلپشتیبانToolStripMenuItem.Text = "بازیابی فایل پشتیبان"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'View_pardakht_vamTableAdapter
        '
        Me.View_pardakht_vamTableAdapter.ClearBeforeFill = True
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.SteelBlue
        Me.Button34.BackgroundImage = CType(resources.GetObject("Button34.BackgroundImage"), System.Drawing.Image)
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Location = New System.Drawing.Point(188, 4)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(39, 31)
        Me.Button34.TabIndex = 74
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SteelBlue
        Me.Button1.BackgroundImage = My.Resources.Resources._0__98_
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(232, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(36, 30)
        Me.Button1.TabIndex = 73
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.SteelBlue
        Me.Button38.BackgroundImage = My.Resources.Resources.Apple_classic_10Icon_5px_grid_04_512
        Me.Button38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button38.Location = New System.Drawing.Point(143, 4)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(40, 32)
        Me.Button38.TabIndex = 86
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.SteelBlue
        Me.Button37.BackgroundImage = My.Resources.Resources.user_icon
        Me.Button37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Location = New System.Drawing.Point(99, 4)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(38, 30)
        Me.Button37.TabIndex = 85
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.SteelBlue
        Me.Button36.BackgroundImage = CType(resources.GetObject("Button36.BackgroundImage"), System.Drawing.Image)
        Me.Button36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Location = New System.Drawing.Point(53, 4)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(40, 32)
        Me.Button36.TabIndex = 82
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.SteelBlue
        Me.Button35.BackgroundImage = CType(resources.GetObject("Button35.BackgroundImage"), System.Drawing.Image)
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SteelBlue
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Location = New System.Drawing.Point(7, 8)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(40, 26)
        Me.Button35.TabIndex = 81
        Me.Button35.UseVisualStyleBackColor = False
        '
        'main2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1046, 658)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.TrackBar2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lbl_name_gharzolhasane)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("IRANSans", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(993, 574)
        Me.Name = "main2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "نرم افزار حسابداری قرض الحسنه خانوادگی آرتاک"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.ToolStrip5.ResumeLayout(False)
        Me.ToolStrip5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.PnlSarmayeh.ResumeLayout(False)
        Me.PnlSarmayeh.PerformLayout()
        Me.CntMenuUsers.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.PnlAqsat.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlCheq.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlReminder.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CntMenuSetting.ResumeLayout(False)
        Me.CntMenuOption.ResumeLayout(False)
        Me.CntMenuBackup.ResumeLayout(False)
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
