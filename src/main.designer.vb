Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_sarmaye = New System.Windows.Forms.Label()
        Me.lbl_user = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_semat = New System.Windows.Forms.Label()
        Me.lbl_mande = New System.Windows.Forms.Label()
        Me.lbl_mande_vam = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.ViewpardakhtvamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.lbl_time = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.lbl_date = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.lbl_up = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbl_name_gharzolhasane = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_reminder = New System.Windows.Forms.Label()
        Me.lbl_noskhe = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.شروعToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.اطلاعاتپایهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.اطلاعاتاصلیصندوقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.معرفیبانکهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تنظیماتپنلپیامکوتاهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ثبتشمارهتلفنهمراهاعضاجهتارسالپیامکToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تنطیماتایمیلصندوقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.معرفیایمیلاعضاToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.تنظیماتفونتگزارشهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.انتخابفایلصندوقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.عملیاتجاریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ثبتناممشتریجدیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ایجادحسابجدیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.واریزوبرداشتاعضاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بصورتتکیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بصورتگروهیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.گروهیبامبلغپیشفرضToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.پرداختوامToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بازپرداختاقساطToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بازپرداختاقساطبادفترچهقسطToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.چکهایواردهوصادرهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.امکاناتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.جستجووتعیینتکلیفچکToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.واریزوبرداشتهایخاصToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.صندوقپولهایمتفرقهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تسهیمسودبینحسابهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.یادآورامورToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.دفترتلفنToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.قرعهکشیToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ارسالایمیلبهاعضاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.پنلارسالپیامکوتاهsmsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.نوبتدهیپرداختوامToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.ریزحسابصندوقپولهایمتفرقهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.وضعیتواریزیاعضاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.شرحچکToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستچکToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستچکهایصندوقToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.نتایجقرعهکشیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.نمودارمنابعصندوقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.اصلاحیهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.اصلاحسندToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.اصلاحهمهتراکنشهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.انتقالوجهبینحسابهایبانکیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.انتقالوجهبینحساباعضاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_noskhe_color = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pic_min = New System.Windows.Forms.PictureBox()
        Me.pic_close = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pic_close2 = New System.Windows.Forms.PictureBox()
        Me.Pic_min_2 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.pic_max2 = New System.Windows.Forms.PictureBox()
        Me.pic_max = New System.Windows.Forms.PictureBox()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewpardakhtvamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pic_min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_close2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_min_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_max2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_max, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.TrackBar1)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.DataGridView4)
        Me.Panel1.Controls.Add(Me.DataGridView3)
        Me.Panel1.Controls.Add(Me.PictureBox13)
        Me.Panel1.Controls.Add(Me.lbl_time)
        Me.Panel1.Controls.Add(Me.PictureBox12)
        Me.Panel1.Controls.Add(Me.PictureBox11)
        Me.Panel1.Controls.Add(Me.PictureBox10)
        Me.Panel1.Controls.Add(Me.lbl_date)
        Me.Panel1.Controls.Add(Me.PictureBox9)
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.Panel1.Controls.Add(Me.lbl_up)
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lbl_name_gharzolhasane)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.DataGridView2)
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.lbl_reminder)
        Me.Panel1.Controls.Add(Me.lbl_noskhe)
        Me.Panel1.Controls.Add(Me.MenuStrip1)
        Me.Panel1.Controls.Add(Me.lbl_noskhe_color)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.Panel1.Location = New System.Drawing.Point(1, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(798, 531)
        Me.Panel1.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.lbl_sarmaye)
        Me.Panel3.Controls.Add(Me.lbl_user)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.lbl_semat)
        Me.Panel3.Controls.Add(Me.lbl_mande)
        Me.Panel3.Controls.Add(Me.lbl_mande_vam)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Location = New System.Drawing.Point(-27, 111)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(216, 232)
        Me.Panel3.TabIndex = 51
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(61, 182)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 17)
        Me.Label21.TabIndex = 51
        Me.Label21.Text = "-"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(39, 141)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 17)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "-"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(68, 97)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 17)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(164, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "کاربر:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(159, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "عنوان:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(106, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "مانده کل صندوق:"
        '
        'lbl_sarmaye
        '
        Me.lbl_sarmaye.ForeColor = System.Drawing.Color.Black
        Me.lbl_sarmaye.Location = New System.Drawing.Point(38, 116)
        Me.lbl_sarmaye.Name = "lbl_sarmaye"
        Me.lbl_sarmaye.Size = New System.Drawing.Size(156, 22)
        Me.lbl_sarmaye.TabIndex = 48
        Me.lbl_sarmaye.Text = "-"
        '
        'lbl_user
        '
        Me.lbl_user.ForeColor = System.Drawing.Color.Black
        Me.lbl_user.Location = New System.Drawing.Point(38, 32)
        Me.lbl_user.Name = "lbl_user"
        Me.lbl_user.Size = New System.Drawing.Size(156, 22)
        Me.lbl_user.TabIndex = 7
        Me.lbl_user.Text = "-"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(114, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(84, 18)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "سرمایه صندوق:"
        '
        'lbl_semat
        '
        Me.lbl_semat.ForeColor = System.Drawing.Color.Black
        Me.lbl_semat.Location = New System.Drawing.Point(38, 75)
        Me.lbl_semat.Name = "lbl_semat"
        Me.lbl_semat.Size = New System.Drawing.Size(156, 22)
        Me.lbl_semat.TabIndex = 8
        Me.lbl_semat.Text = "-"
        '
        'lbl_mande
        '
        Me.lbl_mande.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_mande.Location = New System.Drawing.Point(38, 204)
        Me.lbl_mande.Name = "lbl_mande"
        Me.lbl_mande.Size = New System.Drawing.Size(156, 17)
        Me.lbl_mande.TabIndex = 9
        Me.lbl_mande.Text = "-"
        '
        'lbl_mande_vam
        '
        Me.lbl_mande_vam.ForeColor = System.Drawing.Color.Navy
        Me.lbl_mande_vam.Location = New System.Drawing.Point(37, 159)
        Me.lbl_mande_vam.Name = "lbl_mande_vam"
        Me.lbl_mande_vam.Size = New System.Drawing.Size(156, 22)
        Me.lbl_mande_vam.TabIndex = 45
        Me.lbl_mande_vam.Text = "-"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(78, 139)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(122, 18)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "جمع مانده وام صندوق:"
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(28, 455)
        Me.TrackBar1.Maximum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(32, 18)
        Me.TrackBar1.TabIndex = 50
        Me.TrackBar1.TabStop = False
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Value = 1
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.Label16.ForeColor = System.Drawing.Color.DarkRed
        Me.Label16.Location = New System.Drawing.Point(227, 121)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(499, 78)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "سطوح دسترسی مسیر نصب برنامه با مشکل روبرو شده.لطفا برنامه را به مسیر دیگری انتقا" & _
            "ل دهید. برای اطلاعات بیشتر با گروه نرم افزاری zennetra تماس بگیرید" & ChrW(13) & ChrW(10) & "مسیر" & _
            " نصب برنامه:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AutoGenerateColumns = True
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.DataSource = Me.ViewpardakhtvamBindingSource
        Me.DataGridView4.Location = New System.Drawing.Point(807, 175)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView4.TabIndex = 46
        '
        'ViewpardakhtvamBindingSource
        '
        Me.ViewpardakhtvamBindingSource.DataMember = "view_pardakht_vam"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(819, 127)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView3.TabIndex = 43
        '
        'PictureBox13
        '
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Location = New System.Drawing.Point(207, 353)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox13.TabIndex = 42
        Me.PictureBox13.TabStop = False
        '
        'lbl_time
        '
        Me.lbl_time.BackColor = System.Drawing.Color.Transparent
        Me.lbl_time.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.lbl_time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_time.Location = New System.Drawing.Point(30, 358)
        Me.lbl_time.Name = "lbl_time"
        Me.lbl_time.Size = New System.Drawing.Size(116, 19)
        Me.lbl_time.TabIndex = 1
        Me.lbl_time.Text = "00:00:00"
        Me.lbl_time.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.Apps_accessories_calculator_icon
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Location = New System.Drawing.Point(258, 39)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(41, 39)
        Me.PictureBox12.TabIndex = 38
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Location = New System.Drawing.Point(207, 497)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox11.TabIndex = 36
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Location = New System.Drawing.Point(207, 428)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox10.TabIndex = 35
        Me.PictureBox10.TabStop = False
        '
        'lbl_date
        '
        Me.lbl_date.BackColor = System.Drawing.Color.Transparent
        Me.lbl_date.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.lbl_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_date.Location = New System.Drawing.Point(31, 383)
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.Size = New System.Drawing.Size(115, 19)
        Me.lbl_date.TabIndex = 15
        Me.lbl_date.Text = "0000/00/00"
        Me.lbl_date.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.dollar_folder_icon
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Location = New System.Drawing.Point(311, 39)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(41, 39)
        Me.PictureBox9.TabIndex = 32
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.mail_03_icon
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Location = New System.Drawing.Point(364, 39)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(41, 39)
        Me.PictureBox8.TabIndex = 31
        Me.PictureBox8.TabStop = False
        '
        'lbl_up
        '
        Me.lbl_up.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.lbl_up.ForeColor = System.Drawing.Color.Black
        Me.lbl_up.Location = New System.Drawing.Point(27, 482)
        Me.lbl_up.Name = "lbl_up"
        Me.lbl_up.Size = New System.Drawing.Size(30, 19)
        Me.lbl_up.TabIndex = 30
        Me.lbl_up.Text = "71.3"
        Me.lbl_up.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.Balance_icon
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = My.Resources.Resources.Money_group
        Me.PictureBox7.Location = New System.Drawing.Point(417, 39)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(41, 39)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 29
        Me.PictureBox7.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.Search_Folder_icon
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Location = New System.Drawing.Point(470, 39)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(41, 39)
        Me.PictureBox4.TabIndex = 28
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.check_icon
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Location = New System.Drawing.Point(523, 39)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(41, 39)
        Me.PictureBox5.TabIndex = 27
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.Invoice
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Location = New System.Drawing.Point(576, 39)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(41, 39)
        Me.PictureBox6.TabIndex = 26
        Me.PictureBox6.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.Money_con
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(629, 39)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(41, 39)
        Me.PictureBox3.TabIndex = 25
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.cash_register_icon2
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(682, 39)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(41, 39)
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Invoice_icon
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(735, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 39)
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'lbl_name_gharzolhasane
        '
        Me.lbl_name_gharzolhasane.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.lbl_name_gharzolhasane.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_name_gharzolhasane.Location = New System.Drawing.Point(31, 92)
        Me.lbl_name_gharzolhasane.Name = "lbl_name_gharzolhasane"
        Me.lbl_name_gharzolhasane.Size = New System.Drawing.Size(734, 21)
        Me.lbl_name_gharzolhasane.TabIndex = 22
        Me.lbl_name_gharzolhasane.Text = "-"
        Me.lbl_name_gharzolhasane.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(5, 84)
        Me.ProgressBar1.MarqueeAnimationSpeed = 1
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(789, 6)
        Me.ProgressBar1.Step = 50
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 21
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(806, 289)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(290, 102)
        Me.DataGridView2.TabIndex = 20
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(823, 184)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(290, 102)
        Me.DataGridView1.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Location = New System.Drawing.Point(132, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 24)
        Me.Label5.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(229, 496)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(521, 18)
        Me.Label10.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(230, 477)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(520, 18)
        Me.Label11.TabIndex = 13
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(230, 457)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(520, 18)
        Me.Label12.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(231, 425)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(519, 19)
        Me.Label9.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(231, 404)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(519, 19)
        Me.Label8.TabIndex = 10
        '
        'lbl_reminder
        '
        Me.lbl_reminder.BackColor = System.Drawing.Color.Transparent
        Me.lbl_reminder.ForeColor = System.Drawing.Color.Navy
        Me.lbl_reminder.Location = New System.Drawing.Point(231, 382)
        Me.lbl_reminder.Name = "lbl_reminder"
        Me.lbl_reminder.Size = New System.Drawing.Size(519, 19)
        Me.lbl_reminder.TabIndex = 2
        '
        'lbl_noskhe
        '
        Me.lbl_noskhe.BackColor = System.Drawing.Color.Transparent
        Me.lbl_noskhe.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl_noskhe.ForeColor = System.Drawing.Color.White
        Me.lbl_noskhe.Location = New System.Drawing.Point(61, 511)
        Me.lbl_noskhe.Name = "lbl_noskhe"
        Me.lbl_noskhe.Size = New System.Drawing.Size(79, 17)
        Me.lbl_noskhe.TabIndex = 1
        Me.lbl_noskhe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.head
        Me.MenuStrip1.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(35, 35)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.شروعToolStripMenuItem, Me.عملیاتجاریToolStripMenuItem, Me.امکاناتToolStripMenuItem, Me.گزارشاتToolStripMenuItem, Me.اصلاحیهToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(798, 26)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'شروعToolStripMenuItem
        '
        Me.شروعToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.اطلاعاتپایهToolStripMenuItem, Me.امنیتاطلاعاتToolStripMenuItem, Me.مدیریتکاربریToolStripMenuItem, Me.تغییرکاربرToolStripMenuItem, Me.فعالسازیToolStripMenuItem, Me.دربارهToolStripMenuItem, Me.پشتیبانیآنلاینToolStripMenuItem, Me.تالارگفتگوToolStripMenuItem, Me.آToolStripMenuItem, Me.دریافتراهنماینرمافزارToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.شروعToolStripMenuItem.Name = "شروعToolStripMenuItem"
        Me.شروعToolStripMenuItem.Size = New System.Drawing.Size(47, 22)
        Me.شروعToolStripMenuItem.Text = "شروع"
        '
        'اطلاعاتپایهToolStripMenuItem
        '
        Me.اطلاعاتپایهToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.اطلاعاتاصلیصندوقToolStripMenuItem, Me.معرفیبانکهاToolStripMenuItem, Me.تنظیماتپنلپیامکوتاهToolStripMenuItem, Me.ثبتشمارهتلفنهمراهاعضاجهتارسالپیامکToolStripMenuItem, Me.تنطیماتایمیلصندوقToolStripMenuItem, Me.معرفیایمیلاعضاToolStripMenuItem1, Me.تنظیماتفونتگزارشهاToolStripMenuItem, Me.انتخابفایلصندوقToolStripMenuItem})
        Me.اطلاعاتپایهToolStripMenuItem.Image = My.Resources.Resources.document_archive_icon
        Me.اطلاعاتپایهToolStripMenuItem.Name = "اطلاعاتپایهToolStripMenuItem"
        Me.اطلاعاتپایهToolStripMenuItem.Size = New System.Drawing.Size(254, 42)
        Me.اطلاعاتپایهToolStripMenuItem.Text = "اطلاعات پایه و تنظیمات سیستم"
        '
        'اطلاعاتاصلیصندوقToolStripMenuItem
        '
        Me.اطلاعاتاصلیصندوقToolStripMenuItem.Image = My.Resources.Resources.readme_icon
        Me.اطلاعاتاصلیصندوقToolStripMenuItem.Name = "اطلاعاتاصلیصندوقToolStripMenuItem"
        Me.اطلاعاتاصلیصندوقToolStripMenuItem.Size = New System.Drawing.Size(325, 42)
        Me.اطلاعاتاصلیصندوقToolStripMenuItem.Text = "درج اطلاعات اصلی صندوق"
        '
        'معرفیبانکهاToolStripMenuItem
        '
        Me.معرفیبانکهاToolStripMenuItem.Image = My.Resources.Resources.dollar_folder_icon
        Me.معرفیبانکهاToolStripMenuItem.Name = "معرفیبانکهاToolStripMenuItem"
        Me.معرفیبانکهاToolStripMenuItem.Size = New System.Drawing.Size(325, 42)
        Me.معرفیبانکهاToolStripMenuItem.Text = "معرفی حساب های بانکی صندوق"
        '
        'تنظیماتپنلپیامکوتاهToolStripMenuItem
        '
        Me.تنظیماتپنلپیامکوتاهToolStripMenuItem.Image = My.Resources.Resources.E_mail_icon
        Me.تنظیماتپنلپیامکوتاهToolStripMenuItem.Name = "تنظیماتپنلپیامکوتاهToolStripMenuItem"
        Me.تنظیماتپنلپیامکوتاهToolStripMenuItem.Size = New System.Drawing.Size(325, 42)
        Me.تنظیماتپنلپیامکوتاهToolStripMenuItem.Text = "تنظیم پنل پیامک (sms)"
        '
        'ثبتشمارهتلفنهمراهاعضاجهتارسالپیامکToolStripMenuItem
        '
        Me.ثبتشمارهتلفنهمراهاعضاجهتارسالپیامکToolStripMenuItem.Image = My.Resources.Resources.call_icon
        Me.ثبتشمارهتلفنهمراهاعضاجهتارسالپیامکToolStripMenuItem.Name = "ثبتشمارهتلفنهمراهاعضاجهتارسالپیامکToolStripMenuItem"
        Me.ثبتشمارهتلفنهمراهاعضاجهتارسالپیامکToolStripMenuItem.Size = New System.Drawing.Size(325, 42)
        Me.ثبتشمارهتلفنهمراهاعضاجهتارسالپیامکToolStripMenuItem.Text = "ثبت شماره تلفن همراه اعضا جهت ارسال پیامک"
        '
        'تنطیماتایمیلصندوقToolStripMenuItem
        '
        Me.تنطیماتایمیلصندوقToolStripMenuItem.Image = My.Resources.Resources.mail_03_icon
        Me.تنطیماتایمیلصندوقToolStripMenuItem.Name = "تنطیماتایمیلصندوقToolStripMenuItem"
        Me.تنطیماتایمیلصندوقToolStripMenuItem.Size = New System.Drawing.Size(325, 42)
        Me.تنطیماتایمیلصندوقToolStripMenuItem.Text = "تنطیم ایمیل صندوق"
        '
        'معرفیایمیلاعضاToolStripMenuItem1
        '
        Me.معرفیایمیلاعضاToolStripMenuItem1.Image = My.Resources.Resources.mail_03_icon
        Me.معرفیایمیلاعضاToolStripMenuItem1.Name = "معرفیایمیلاعضاToolStripMenuItem1"
        Me.معرفیایمیلاعضاToolStripMenuItem1.Size = New System.Drawing.Size(325, 42)
        Me.معرفیایمیلاعضاToolStripMenuItem1.Text = "معرفی ایمیل اعضا"
        '
        'تنظیماتفونتگزارشهاToolStripMenuItem
        '
        Me.تنظیماتفونتگزارشهاToolStripMenuItem.Image = My.Resources.Resources.fonts_icon
        Me.تنظیماتفونتگزارشهاToolStripMenuItem.Name = "تنظیماتفونتگزارشهاToolStripMenuItem"
        Me.تنظیماتفونتگزارشهاToolStripMenuItem.Size = New System.Drawing.Size(325, 42)
        Me.تنظیماتفونتگزارشهاToolStripMenuItem.Text = "تنظیم فونت گزارش ها"
        '
        'انتخابفایلصندوقToolStripMenuItem
        '
        Me.انتخابفایلصندوقToolStripMenuItem.Image = My.Resources.Resources.folder_search_icon
        Me.انتخابفایلصندوقToolStripMenuItem.Name = "انتخابفایلصندوقToolStripMenuItem"
        Me.انتخابفایلصندوقToolStripMenuItem.Size = New System.Drawing.Size(325, 42)
        Me.انتخابفایلصندوقToolStripMenuItem.Text = "انتخاب فایل صندوق"
        '
        'امنیتاطلاعاتToolStripMenuItem
        '
        Me.امنیتاطلاعاتToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ایجادنسخهپشتیبانToolStripMenuItem, Me.بازسازیاطلاعاتToolStripMenuItem})
        Me.امنیتاطلاعاتToolStripMenuItem.Image = My.Resources.Resources.Actions_document_save_as_icon
        Me.امنیتاطلاعاتToolStripMenuItem.Name = "امنیتاطلاعاتToolStripMenuItem"
        Me.امنیتاطلاعاتToolStripMenuItem.Size = New System.Drawing.Size(254, 42)
        Me.امنیتاطلاعاتToolStripMenuItem.Text = "امنیت اطلاعات"
        '
        'ایجادنسخهپشتیبانToolStripMenuItem
        '
        Me.ایجادنسخهپشتیبانToolStripMenuItem.Image = My.Resources.Resources.Actions_document_save_as_icon
        Me.ایجادنسخهپشتیبانToolStripMenuItem.Name = "ایجادنسخهپشتیبانToolStripMenuItem"
        Me.ایجادنسخهپشتیبانToolStripMenuItem.Size = New System.Drawing.Size(199, 42)
        Me.ایجادنسخهپشتیبانToolStripMenuItem.Text = "ایجاد نسخه پشتیبان"
        '
        'بازسازیاطلاعاتToolStripMenuItem
        '
        Me.بازسازیاطلاعاتToolStripMenuItem.Image = My.Resources.Resources.Windows_Live_Mesh
        Me.بازسازیاطلاعاتToolStripMenuItem.Name = "بازسازیاطلاعاتToolStripMenuItem"
        Me.بازسازیاطلاعاتToolStripMenuItem.Size = New System.Drawing.Size(199, 42)
        Me.بازسازیاطلاعاتToolStripMenuItem.Text = "بازسازی اطلاعات"
        '
        'مدیریتکاربریToolStripMenuItem
        '
        Me.مدیریتکاربریToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تغییراطلاعاتکاربریToolStripMenuItem, Me.مدیریتکاربرانToolStripMenuItem})
        Me.مدیریتکاربریToolStripMenuItem.Image = My.Resources.Resources.Addressbook_icon
        Me.مدیریتکاربریToolStripMenuItem.Name = "مدیریتکاربریToolStripMenuItem"
        Me.مدیریتکاربریToolStripMenuItem.Size = New System.Drawing.Size(254, 42)
        Me.مدیریتکاربریToolStripMenuItem.Text = "مدیریت کاربری"
        '
        'تغییراطلاعاتکاربریToolStripMenuItem
        '
        Me.تغییراطلاعاتکاربریToolStripMenuItem.Image = My.Resources.Resources.Actions_contact_new_icon
        Me.تغییراطلاعاتکاربریToolStripMenuItem.Name = "تغییراطلاعاتکاربریToolStripMenuItem"
        Me.تغییراطلاعاتکاربریToolStripMenuItem.Size = New System.Drawing.Size(169, 42)
        Me.تغییراطلاعاتکاربریToolStripMenuItem.Text = "تغییر رمز ورود"
        '
        'مدیریتکاربرانToolStripMenuItem
        '
        Me.مدیریتکاربرانToolStripMenuItem.Image = My.Resources.Resources.Addressbook_icon
        Me.مدیریتکاربرانToolStripMenuItem.Name = "مدیریتکاربرانToolStripMenuItem"
        Me.مدیریتکاربرانToolStripMenuItem.Size = New System.Drawing.Size(169, 42)
        Me.مدیریتکاربرانToolStripMenuItem.Text = "مدیریت کاربران"
        '
        'تغییرکاربرToolStripMenuItem
        '
        Me.تغییرکاربرToolStripMenuItem.Image = My.Resources.Resources.User_Files_icon
        Me.تغییرکاربرToolStripMenuItem.Name = "تغییرکاربرToolStripMenuItem"
        Me.تغییرکاربرToolStripMenuItem.Size = New System.Drawing.Size(254, 42)
        Me.تغییرکاربرToolStripMenuItem.Text = "تغییر کاربر"
        '
        'فعالسازیToolStripMenuItem
        '
        Me.فعالسازیToolStripMenuItem.Image = My.Resources.Resources.Register_icon
        Me.فعالسازیToolStripMenuItem.Name = "فعالسازیToolStripMenuItem"
        Me.فعالسازیToolStripMenuItem.Size = New System.Drawing.Size(254, 42)
        Me.فعالسازیToolStripMenuItem.Text = "فعال سازی"
        '
        'دربارهToolStripMenuItem
        '
        Me.دربارهToolStripMenuItem.Image = My.Resources.Resources.About_icon
        Me.دربارهToolStripMenuItem.Name = "دربارهToolStripMenuItem"
        Me.دربارهToolStripMenuItem.Size = New System.Drawing.Size(254, 42)
        Me.دربارهToolStripMenuItem.Text = "درباره"
        '
        'پشتیبانیآنلاینToolStripMenuItem
        '
        Me.پشتیبانیآنلاینToolStripMenuItem.Image = My.Resources.Resources.web_icon
        Me.پشتیبانیآنلاینToolStripMenuItem.Name = "پشتیبانیآنلاینToolStripMenuItem"
        Me.پشتیبانیآنلاینToolStripMenuItem.Size = New System.Drawing.Size(254, 42)
        Me.پشتیبانیآنلاینToolStripMenuItem.Text = "پشتیبانی آنلاین"
        '
        'تالارگفتگوToolStripMenuItem
        '
        Me.تالارگفتگوToolStripMenuItem.Image = My.Resources.Resources.Male_Face_B2_icon
        Me.تالارگفتگوToolStripMenuItem.Name = "تالارگفتگوToolStripMenuItem"
        Me.تالارگفتگوToolStripMenuItem.Size = New System.Drawing.Size(254, 42)
        Me.تالارگفتگوToolStripMenuItem.Text = "تالار گفتگو"
        '
        'آToolStripMenuItem
        '
        Me.آToolStripMenuItem.Image = My.Resources.Resources.update_icon
        Me.آToolStripMenuItem.Name = "آToolStripMenuItem"
        Me.آToolStripMenuItem.Size = New System.Drawing.Size(254, 42)
        Me.آToolStripMenuItem.Text = "به روز رسانی (آپدیت)   Alt+u"
        '
        'دریافتراهنماینرمافزارToolStripMenuItem
        '
        Me.دریافتراهنماینرمافزارToolStripMenuItem.Image = My.Resources.Resources.Help_and_Support_icon
        Me.دریافتراهنماینرمافزارToolStripMenuItem.Name = "دریافتراهنماینرمافزارToolStripMenuItem"
        Me.دریافتراهنماینرمافزارToolStripMenuItem.Size = New System.Drawing.Size(254, 42)
        Me.دریافتراهنماینرمافزارToolStripMenuItem.Text = "دریافت راهنمای نرم افزار   Alt+h"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.Actions_dialog_close_icon
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(254, 42)
        Me.ToolStripMenuItem2.Text = "خروج"
        '
        'عملیاتجاریToolStripMenuItem
        '
        Me.عملیاتجاریToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ثبتناممشتریجدیدToolStripMenuItem, Me.ایجادحسابجدیدToolStripMenuItem, Me.واریزوبرداشتاعضاToolStripMenuItem, Me.ToolStripSeparator1, Me.پرداختوامToolStripMenuItem, Me.بازپرداختاقساطToolStripMenuItem, Me.بازپرداختاقساطبادفترچهقسطToolStripMenuItem, Me.ToolStripSeparator2, Me.چکهایواردهوصادرهToolStripMenuItem})
        Me.عملیاتجاریToolStripMenuItem.Name = "عملیاتجاریToolStripMenuItem"
        Me.عملیاتجاریToolStripMenuItem.Size = New System.Drawing.Size(85, 22)
        Me.عملیاتجاریToolStripMenuItem.Text = "عملیات جاری"
        '
        'ثبتناممشتریجدیدToolStripMenuItem
        '
        Me.ثبتناممشتریجدیدToolStripMenuItem.Image = My.Resources.Resources.Male_Face_B2_icon
        Me.ثبتناممشتریجدیدToolStripMenuItem.Name = "ثبتناممشتریجدیدToolStripMenuItem"
        Me.ثبتناممشتریجدیدToolStripMenuItem.Size = New System.Drawing.Size(301, 42)
        Me.ثبتناممشتریجدیدToolStripMenuItem.Text = "ثبت عضو جدید   Alt+0"
        '
        'ایجادحسابجدیدToolStripMenuItem
        '
        Me.ایجادحسابجدیدToolStripMenuItem.Image = My.Resources.Resources.Apps_preferences_contact_list_icon
        Me.ایجادحسابجدیدToolStripMenuItem.Name = "ایجادحسابجدیدToolStripMenuItem"
        Me.ایجادحسابجدیدToolStripMenuItem.Size = New System.Drawing.Size(301, 42)
        Me.ایجادحسابجدیدToolStripMenuItem.Text = "مدیریت حساب اعضا     Alt+M"
        '
        'واریزوبرداشتاعضاToolStripMenuItem
        '
        Me.واریزوبرداشتاعضاToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.بصورتتکیToolStripMenuItem, Me.بصورتگروهیToolStripMenuItem, Me.گروهیبامبلغپیشفرضToolStripMenuItem})
        Me.واریزوبرداشتاعضاToolStripMenuItem.Image = My.Resources.Resources.Invoice_icon
        Me.واریزوبرداشتاعضاToolStripMenuItem.Name = "واریزوبرداشتاعضاToolStripMenuItem"
        Me.واریزوبرداشتاعضاToolStripMenuItem.Size = New System.Drawing.Size(301, 42)
        Me.واریزوبرداشتاعضاToolStripMenuItem.Text = "واریز و برداشت اعضا   Alt+1"
        '
        'بصورتتکیToolStripMenuItem
        '
        Me.بصورتتکیToolStripMenuItem.Image = My.Resources.Resources.Invoice_icon
        Me.بصورتتکیToolStripMenuItem.Name = "بصورتتکیToolStripMenuItem"
        Me.بصورتتکیToolStripMenuItem.Size = New System.Drawing.Size(221, 42)
        Me.بصورتتکیToolStripMenuItem.Text = "انفرادی   Alt+1"
        '
        'بصورتگروهیToolStripMenuItem
        '
        Me.بصورتگروهیToolStripMenuItem.Image = My.Resources.Resources.Invoice
        Me.بصورتگروهیToolStripMenuItem.Name = "بصورتگروهیToolStripMenuItem"
        Me.بصورتگروهیToolStripMenuItem.Size = New System.Drawing.Size(221, 42)
        Me.بصورتگروهیToolStripMenuItem.Text = "گروهی    Alt+9"
        '
        'گروهیبامبلغپیشفرضToolStripMenuItem
        '
        Me.گروهیبامبلغپیشفرضToolStripMenuItem.Image = My.Resources.Resources.Invoice
        Me.گروهیبامبلغپیشفرضToolStripMenuItem.Name = "گروهیبامبلغپیشفرضToolStripMenuItem"
        Me.گروهیبامبلغپیشفرضToolStripMenuItem.Size = New System.Drawing.Size(221, 42)
        Me.گروهیبامبلغپیشفرضToolStripMenuItem.Text = "گروهی با مبلغ پیش فرض"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(298, 6)
        '
        'پرداختوامToolStripMenuItem
        '
        Me.پرداختوامToolStripMenuItem.Image = My.Resources.Resources.cash_register_icon2
        Me.پرداختوامToolStripMenuItem.Name = "پرداختوامToolStripMenuItem"
        Me.پرداختوامToolStripMenuItem.Size = New System.Drawing.Size(301, 42)
        Me.پرداختوامToolStripMenuItem.Text = "پرداخت وام   Alt+2"
        '
        'بازپرداختاقساطToolStripMenuItem
        '
        Me.بازپرداختاقساطToolStripMenuItem.Image = My.Resources.Resources.Money_con
        Me.بازپرداختاقساطToolStripMenuItem.Name = "بازپرداختاقساطToolStripMenuItem"
        Me.بازپرداختاقساطToolStripMenuItem.Size = New System.Drawing.Size(301, 42)
        Me.بازپرداختاقساطToolStripMenuItem.Text = "باز پرداخت اقساط   Alt+3"
        '
        'بازپرداختاقساطبادفترچهقسطToolStripMenuItem
        '
        Me.بازپرداختاقساطبادفترچهقسطToolStripMenuItem.Image = My.Resources.Resources.Money_group
        Me.بازپرداختاقساطبادفترچهقسطToolStripMenuItem.Name = "بازپرداختاقساطبادفترچهقسطToolStripMenuItem"
        Me.بازپرداختاقساطبادفترچهقسطToolStripMenuItem.Size = New System.Drawing.Size(301, 42)
        Me.بازپرداختاقساطبادفترچهقسطToolStripMenuItem.Text = "بازپرداخت اقساط با دفترچه قسط   Alt+7  "
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(298, 6)
        '
        'چکهایواردهوصادرهToolStripMenuItem
        '
        Me.چکهایواردهوصادرهToolStripMenuItem.Image = My.Resources.Resources.check_icon
        Me.چکهایواردهوصادرهToolStripMenuItem.Name = "چکهایواردهوصادرهToolStripMenuItem"
        Me.چکهایواردهوصادرهToolStripMenuItem.Size = New System.Drawing.Size(301, 42)
        Me.چکهایواردهوصادرهToolStripMenuItem.Text = "چک های دریافتی و صادره   Alt+4"
        '
        'امکاناتToolStripMenuItem
        '
        Me.امکاناتToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.جستجووتعیینتکلیفچکToolStripMenuItem, Me.واریزوبرداشتهایخاصToolStripMenuItem, Me.صندوقپولهایمتفرقهToolStripMenuItem, Me.تسهیمسودبینحسابهاToolStripMenuItem, Me.یادآورامورToolStripMenuItem, Me.دفترتلفنToolStripMenuItem1, Me.قرعهکشیToolStripMenuItem1, Me.ارسالایمیلبهاعضاToolStripMenuItem, Me.پنلارسالپیامکوتاهsmsToolStripMenuItem, Me.نوبتدهیپرداختوامToolStripMenuItem})
        Me.امکاناتToolStripMenuItem.Name = "امکاناتToolStripMenuItem"
        Me.امکاناتToolStripMenuItem.Size = New System.Drawing.Size(81, 22)
        Me.امکاناتToolStripMenuItem.Text = "امکانات ویژه"
        '
        'جستجووتعیینتکلیفچکToolStripMenuItem
        '
        Me.جستجووتعیینتکلیفچکToolStripMenuItem.Image = My.Resources.Resources.Search_Folder_icon
        Me.جستجووتعیینتکلیفچکToolStripMenuItem.Name = "جستجووتعیینتکلیفچکToolStripMenuItem"
        Me.جستجووتعیینتکلیفچکToolStripMenuItem.Size = New System.Drawing.Size(354, 42)
        Me.جستجووتعیینتکلیفچکToolStripMenuItem.Text = "اعلام وصول و پاس شدن چک   Alt+5"
        '
        'واریزوبرداشتهایخاصToolStripMenuItem
        '
        Me.واریزوبرداشتهایخاصToolStripMenuItem.Image = My.Resources.Resources.money_icon
        Me.واریزوبرداشتهایخاصToolStripMenuItem.Name = "واریزوبرداشتهایخاصToolStripMenuItem"
        Me.واریزوبرداشتهایخاصToolStripMenuItem.Size = New System.Drawing.Size(354, 42)
        Me.واریزوبرداشتهایخاصToolStripMenuItem.Text = "واریز و برداشت های خاص(هزینه ها و درآمد ها)"
        '
        'صندوقپولهایمتفرقهToolStripMenuItem
        '
        Me.صندوقپولهایمتفرقهToolStripMenuItem.Image = My.Resources.Resources.numbers_black_icon
        Me.صندوقپولهایمتفرقهToolStripMenuItem.Name = "صندوقپولهایمتفرقهToolStripMenuItem"
        Me.صندوقپولهایمتفرقهToolStripMenuItem.Size = New System.Drawing.Size(354, 42)
        Me.صندوقپولهایمتفرقهToolStripMenuItem.Text = "صندوق پول های متفرقه"
        '
        'تسهیمسودبینحسابهاToolStripMenuItem
        '
        Me.تسهیمسودبینحسابهاToolStripMenuItem.Image = My.Resources.Resources.santa_money_icon
        Me.تسهیمسودبینحسابهاToolStripMenuItem.Name = "تسهیمسودبینحسابهاToolStripMenuItem"
        Me.تسهیمسودبینحسابهاToolStripMenuItem.Size = New System.Drawing.Size(354, 42)
        Me.تسهیمسودبینحسابهاToolStripMenuItem.Text = "تسهیم سود بین حساب ها"
        '
        'یادآورامورToolStripMenuItem
        '
        Me.یادآورامورToolStripMenuItem.Image = My.Resources.Resources.Actions_player_time_icon
        Me.یادآورامورToolStripMenuItem.Name = "یادآورامورToolStripMenuItem"
        Me.یادآورامورToolStripMenuItem.Size = New System.Drawing.Size(354, 42)
        Me.یادآورامورToolStripMenuItem.Text = "یاد آور امور مهم صندوق"
        '
        'دفترتلفنToolStripMenuItem1
        '
        Me.دفترتلفنToolStripMenuItem1.Image = My.Resources.Resources.call_icon
        Me.دفترتلفنToolStripMenuItem1.Name = "دفترتلفنToolStripMenuItem1"
        Me.دفترتلفنToolStripMenuItem1.Size = New System.Drawing.Size(354, 42)
        Me.دفترتلفنToolStripMenuItem1.Text = "دفترتلفن   Alt+6"
        '
        'قرعهکشیToolStripMenuItem1
        '
        Me.قرعهکشیToolStripMenuItem1.Image = My.Resources.Resources.ajout_et_suppression_de_materiel_baggs_icon
        Me.قرعهکشیToolStripMenuItem1.Name = "قرعهکشیToolStripMenuItem1"
        Me.قرعهکشیToolStripMenuItem1.Size = New System.Drawing.Size(354, 42)
        Me.قرعهکشیToolStripMenuItem1.Text = "قرعه کشی"
        '
        'ارسالایمیلبهاعضاToolStripMenuItem
        '
        Me.ارسالایمیلبهاعضاToolStripMenuItem.Image = My.Resources.Resources.mail_03_icon
        Me.ارسالایمیلبهاعضاToolStripMenuItem.Name = "ارسالایمیلبهاعضاToolStripMenuItem"
        Me.ارسالایمیلبهاعضاToolStripMenuItem.Size = New System.Drawing.Size(354, 42)
        Me.ارسالایمیلبهاعضاToolStripMenuItem.Text = "ارسال وضعیت حسابها به ایمیل اعضا   Alt+e"
        '
        'پنلارسالپیامکوتاهsmsToolStripMenuItem
        '
        Me.پنلارسالپیامکوتاهsmsToolStripMenuItem.Image = My.Resources.Resources.E_mail_icon
        Me.پنلارسالپیامکوتاهsmsToolStripMenuItem.Name = "پنلارسالپیامکوتاهsmsToolStripMenuItem"
        Me.پنلارسالپیامکوتاهsmsToolStripMenuItem.Size = New System.Drawing.Size(354, 42)
        Me.پنلارسالپیامکوتاهsmsToolStripMenuItem.Text = "پنل ارسال پیام کوتاه (sms)(به اینترنت متصل باشید)"
        '
        'نوبتدهیپرداختوامToolStripMenuItem
        '
        Me.نوبتدهیپرداختوامToolStripMenuItem.Image = My.Resources.Resources.priest_icon2
        Me.نوبتدهیپرداختوامToolStripMenuItem.Name = "نوبتدهیپرداختوامToolStripMenuItem"
        Me.نوبتدهیپرداختوامToolStripMenuItem.Size = New System.Drawing.Size(354, 42)
        Me.نوبتدهیپرداختوامToolStripMenuItem.Text = "نوبت دهی  پرداخت وام"
        '
        'گزارشاتToolStripMenuItem
        '
        Me.گزارشاتToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ترازمالیاعضاToolStripMenuItem, Me.ریزجسابصندوقToolStripMenuItem, Me.ترازصندوقToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator3, Me.شرحچکToolStripMenuItem, Me.نتایجقرعهکشیToolStripMenuItem, Me.ToolStripSeparator4, Me.نمودارمنابعصندوقToolStripMenuItem})
        Me.گزارشاتToolStripMenuItem.Name = "گزارشاتToolStripMenuItem"
        Me.گزارشاتToolStripMenuItem.Size = New System.Drawing.Size(59, 22)
        Me.گزارشاتToolStripMenuItem.Text = "گزارشات"
        '
        'ترازمالیاعضاToolStripMenuItem
        '
        Me.ترازمالیاعضاToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.لیستاعضاToolStripMenuItem, Me.چاپکارتعضویتToolStripMenuItem, Me.چاپدفترچهحسابToolStripMenuItem1, Me.خلاصهدفترچهحسابToolStripMenuItem})
        Me.ترازمالیاعضاToolStripMenuItem.Image = My.Resources.Resources.Apps_preferences_contact_list_icon
        Me.ترازمالیاعضاToolStripMenuItem.Name = "ترازمالیاعضاToolStripMenuItem"
        Me.ترازمالیاعضاToolStripMenuItem.Size = New System.Drawing.Size(215, 42)
        Me.ترازمالیاعضاToolStripMenuItem.Text = "گزارشات عمومی"
        '
        'لیستاعضاToolStripMenuItem
        '
        Me.لیستاعضاToolStripMenuItem.Image = My.Resources.Resources.Male_Face_B2_icon
        Me.لیستاعضاToolStripMenuItem.Name = "لیستاعضاToolStripMenuItem"
        Me.لیستاعضاToolStripMenuItem.Size = New System.Drawing.Size(202, 42)
        Me.لیستاعضاToolStripMenuItem.Text = "لیست اعضای صندوق"
        '
        'چاپکارتعضویتToolStripMenuItem
        '
        Me.چاپکارتعضویتToolStripMenuItem.Image = My.Resources.Resources.Actions_contact_new_icon
        Me.چاپکارتعضویتToolStripMenuItem.Name = "چاپکارتعضویتToolStripMenuItem"
        Me.چاپکارتعضویتToolStripMenuItem.Size = New System.Drawing.Size(202, 42)
        Me.چاپکارتعضویتToolStripMenuItem.Text = "چاپ کارت عضویت"
        '
        'چاپدفترچهحسابToolStripMenuItem1
        '
        Me.چاپدفترچهحسابToolStripMenuItem1.Image = My.Resources.Resources.edit_icon
        Me.چاپدفترچهحسابToolStripMenuItem1.Name = "چاپدفترچهحسابToolStripMenuItem1"
        Me.چاپدفترچهحسابToolStripMenuItem1.Size = New System.Drawing.Size(202, 42)
        Me.چاپدفترچهحسابToolStripMenuItem1.Text = "چاپ دفترچه حساب"
        '
        'خلاصهدفترچهحسابToolStripMenuItem
        '
        Me.خلاصهدفترچهحسابToolStripMenuItem.Image = My.Resources.Resources.Invoice_icon
        Me.خلاصهدفترچهحسابToolStripMenuItem.Name = "خلاصهدفترچهحسابToolStripMenuItem"
        Me.خلاصهدفترچهحسابToolStripMenuItem.Size = New System.Drawing.Size(202, 42)
        Me.خلاصهدفترچهحسابToolStripMenuItem.Text = "خلاصه دفترچه حساب"
        '
        'ریزجسابصندوقToolStripMenuItem
        '
        Me.ریزجسابصندوقToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ریزحسابصندوقToolStripMenuItem, Me.ریزحساباعضاToolStripMenuItem1, Me.گزارشریزماندهحسابهاToolStripMenuItem, Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem1, Me.ماندهبانکAlt8ToolStripMenuItem, Me.لیستکارمزدهاToolStripMenuItem, Me.ریزحسابصندوقپولهایمتفرقهToolStripMenuItem, Me.وضعیتواریزیاعضاToolStripMenuItem})
        Me.ریزجسابصندوقToolStripMenuItem.Image = My.Resources.Resources.document_write_icon
        Me.ریزجسابصندوقToolStripMenuItem.Name = "ریزجسابصندوقToolStripMenuItem"
        Me.ریزجسابصندوقToolStripMenuItem.Size = New System.Drawing.Size(215, 42)
        Me.ریزجسابصندوقToolStripMenuItem.Text = "گزارش ریز حساب ها"
        '
        'ریزحسابصندوقToolStripMenuItem
        '
        Me.ریزحسابصندوقToolStripMenuItem.Image = My.Resources.Resources.document_write_icon
        Me.ریزحسابصندوقToolStripMenuItem.Name = "ریزحسابصندوقToolStripMenuItem"
        Me.ریزحسابصندوقToolStripMenuItem.Size = New System.Drawing.Size(269, 42)
        Me.ریزحسابصندوقToolStripMenuItem.Text = "ریز حساب صندوق"
        '
        'ریزحساباعضاToolStripMenuItem1
        '
        Me.ریزحساباعضاToolStripMenuItem1.Image = My.Resources.Resources.document_write_icon
        Me.ریزحساباعضاToolStripMenuItem1.Name = "ریزحساباعضاToolStripMenuItem1"
        Me.ریزحساباعضاToolStripMenuItem1.Size = New System.Drawing.Size(269, 42)
        Me.ریزحساباعضاToolStripMenuItem1.Text = "ریز حساب اعضا"
        '
        'گزارشریزماندهحسابهاToolStripMenuItem
        '
        Me.گزارشریزماندهحسابهاToolStripMenuItem.Image = My.Resources.Resources.Apps_preferences_contact_list_icon
        Me.گزارشریزماندهحسابهاToolStripMenuItem.Name = "گزارشریزماندهحسابهاToolStripMenuItem"
        Me.گزارشریزماندهحسابهاToolStripMenuItem.Size = New System.Drawing.Size(269, 42)
        Me.گزارشریزماندهحسابهاToolStripMenuItem.Text = "گزارش ریز مانده حساب ها"
        '
        'ریزحسابواریزوبرداشتخاصToolStripMenuItem1
        '
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem1.Image = My.Resources.Resources.money_icon
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem1.Name = "ریزحسابواریزوبرداشتخاصToolStripMenuItem1"
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem1.Size = New System.Drawing.Size(269, 42)
        Me.ریزحسابواریزوبرداشتخاصToolStripMenuItem1.Text = "ریز حساب واریز و برداشت خاص"
        '
        'ماندهبانکAlt8ToolStripMenuItem
        '
        Me.ماندهبانکAlt8ToolStripMenuItem.Image = My.Resources.Resources.dollar_folder_icon
        Me.ماندهبانکAlt8ToolStripMenuItem.Name = "ماندهبانکAlt8ToolStripMenuItem"
        Me.ماندهبانکAlt8ToolStripMenuItem.Size = New System.Drawing.Size(269, 42)
        Me.ماندهبانکAlt8ToolStripMenuItem.Text = "مانده حسابهای بانکی   Alt+8"
        '
        'لیستکارمزدهاToolStripMenuItem
        '
        Me.لیستکارمزدهاToolStripMenuItem.Image = My.Resources.Resources.Money_con
        Me.لیستکارمزدهاToolStripMenuItem.Name = "لیستکارمزدهاToolStripMenuItem"
        Me.لیستکارمزدهاToolStripMenuItem.Size = New System.Drawing.Size(269, 42)
        Me.لیستکارمزدهاToolStripMenuItem.Text = "لیست کارمزد ها"
        '
        'ریزحسابصندوقپولهایمتفرقهToolStripMenuItem
        '
        Me.ریزحسابصندوقپولهایمتفرقهToolStripMenuItem.Image = My.Resources.Resources.numbers_black_icon
        Me.ریزحسابصندوقپولهایمتفرقهToolStripMenuItem.Name = "ریزحسابصندوقپولهایمتفرقهToolStripMenuItem"
        Me.ریزحسابصندوقپولهایمتفرقهToolStripMenuItem.Size = New System.Drawing.Size(269, 42)
        Me.ریزحسابصندوقپولهایمتفرقهToolStripMenuItem.Text = "ریز حساب صندوق پول های متفرقه"
        '
        'وضعیتواریزیاعضاToolStripMenuItem
        '
        Me.وضعیتواریزیاعضاToolStripMenuItem.Image = My.Resources.Resources.Invoice_icon
        Me.وضعیتواریزیاعضاToolStripMenuItem.Name = "وضعیتواریزیاعضاToolStripMenuItem"
        Me.وضعیتواریزیاعضاToolStripMenuItem.Size = New System.Drawing.Size(269, 42)
        Me.وضعیتواریزیاعضاToolStripMenuItem.Text = "وضعیت واریزی اعضا"
        '
        'ترازصندوقToolStripMenuItem
        '
        Me.ترازصندوقToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ترازصندوقAlt7ToolStripMenuItem, Me.ترازمالیاعضاToolStripMenuItem1, Me.ترازمالیهمهاعضاToolStripMenuItem})
        Me.ترازصندوقToolStripMenuItem.Image = My.Resources.Resources.Balance_icon
        Me.ترازصندوقToolStripMenuItem.Name = "ترازصندوقToolStripMenuItem"
        Me.ترازصندوقToolStripMenuItem.Size = New System.Drawing.Size(215, 42)
        Me.ترازصندوقToolStripMenuItem.Text = "تراز"
        '
        'ترازصندوقAlt7ToolStripMenuItem
        '
        Me.ترازصندوقAlt7ToolStripMenuItem.Image = My.Resources.Resources.Balance_icon
        Me.ترازصندوقAlt7ToolStripMenuItem.Name = "ترازصندوقAlt7ToolStripMenuItem"
        Me.ترازصندوقAlt7ToolStripMenuItem.Size = New System.Drawing.Size(186, 42)
        Me.ترازصندوقAlt7ToolStripMenuItem.Text = "تراز صندوق"
        '
        'ترازمالیاعضاToolStripMenuItem1
        '
        Me.ترازمالیاعضاToolStripMenuItem1.Image = My.Resources.Resources.Balance_icon
        Me.ترازمالیاعضاToolStripMenuItem1.Name = "ترازمالیاعضاToolStripMenuItem1"
        Me.ترازمالیاعضاToolStripMenuItem1.Size = New System.Drawing.Size(186, 42)
        Me.ترازمالیاعضاToolStripMenuItem1.Text = "تراز مالی اعضا"
        '
        'ترازمالیهمهاعضاToolStripMenuItem
        '
        Me.ترازمالیهمهاعضاToolStripMenuItem.Image = My.Resources.Resources.Balance_icon
        Me.ترازمالیهمهاعضاToolStripMenuItem.Name = "ترازمالیهمهاعضاToolStripMenuItem"
        Me.ترازمالیهمهاعضاToolStripMenuItem.Size = New System.Drawing.Size(186, 42)
        Me.ترازمالیهمهاعضاToolStripMenuItem.Text = "تراز مالی همه اعضا"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.لیستوامهایپرداختیToolStripMenuItem1, Me.لیستوامهایاعضاToolStripMenuItem, Me.لیستاقساطمعوقToolStripMenuItem, Me.وامنگرفتهToolStripMenuItem, Me.لیستوامهایتسویهشدهToolStripMenuItem, Me.لیستوامهایجاریToolStripMenuItem, Me.چاپدفترچهاقساطToolStripMenuItem, Me.ToolStripMenuItem3})
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.cash_register_icon2
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(215, 42)
        Me.ToolStripMenuItem1.Text = "گزارش وام ها"
        '
        'لیستوامهایپرداختیToolStripMenuItem1
        '
        Me.لیستوامهایپرداختیToolStripMenuItem1.Image = My.Resources.Resources.cash_register_icon2
        Me.لیستوامهایپرداختیToolStripMenuItem1.Name = "لیستوامهایپرداختیToolStripMenuItem1"
        Me.لیستوامهایپرداختیToolStripMenuItem1.Size = New System.Drawing.Size(230, 42)
        Me.لیستوامهایپرداختیToolStripMenuItem1.Text = "لیست وام های پرداختی"
        '
        'لیستوامهایاعضاToolStripMenuItem
        '
        Me.لیستوامهایاعضاToolStripMenuItem.Image = My.Resources.Resources.cash_register_icon2
        Me.لیستوامهایاعضاToolStripMenuItem.Name = "لیستوامهایاعضاToolStripMenuItem"
        Me.لیستوامهایاعضاToolStripMenuItem.Size = New System.Drawing.Size(230, 42)
        Me.لیستوامهایاعضاToolStripMenuItem.Text = "وضعیت وام اعضا"
        '
        'لیستاقساطمعوقToolStripMenuItem
        '
        Me.لیستاقساطمعوقToolStripMenuItem.Image = My.Resources.Resources.Money_con2
        Me.لیستاقساطمعوقToolStripMenuItem.Name = "لیستاقساطمعوقToolStripMenuItem"
        Me.لیستاقساطمعوقToolStripMenuItem.Size = New System.Drawing.Size(230, 42)
        Me.لیستاقساطمعوقToolStripMenuItem.Text = "لیست اقساط معوق"
        '
        'وامنگرفتهToolStripMenuItem
        '
        Me.وامنگرفتهToolStripMenuItem.Image = My.Resources.Resources.Male_Face_B2_icon
        Me.وامنگرفتهToolStripMenuItem.Name = "وامنگرفتهToolStripMenuItem"
        Me.وامنگرفتهToolStripMenuItem.ShowShortcutKeys = False
        Me.وامنگرفتهToolStripMenuItem.Size = New System.Drawing.Size(230, 42)
        Me.وامنگرفتهToolStripMenuItem.Text = "لیست افراد وام نگرفته"
        '
        'لیستوامهایتسویهشدهToolStripMenuItem
        '
        Me.لیستوامهایتسویهشدهToolStripMenuItem.Image = My.Resources.Resources.cash_register_icon2
        Me.لیستوامهایتسویهشدهToolStripMenuItem.Name = "لیستوامهایتسویهشدهToolStripMenuItem"
        Me.لیستوامهایتسویهشدهToolStripMenuItem.Size = New System.Drawing.Size(230, 42)
        Me.لیستوامهایتسویهشدهToolStripMenuItem.Text = "لیست وام های تسویه شده"
        '
        'لیستوامهایجاریToolStripMenuItem
        '
        Me.لیستوامهایجاریToolStripMenuItem.Image = My.Resources.Resources.cash_register_icon2
        Me.لیستوامهایجاریToolStripMenuItem.Name = "لیستوامهایجاریToolStripMenuItem"
        Me.لیستوامهایجاریToolStripMenuItem.Size = New System.Drawing.Size(230, 42)
        Me.لیستوامهایجاریToolStripMenuItem.Text = "لیست وام های جاری"
        '
        'چاپدفترچهاقساطToolStripMenuItem
        '
        Me.چاپدفترچهاقساطToolStripMenuItem.Image = My.Resources.Resources.Apps_preferences_contact_list_icon
        Me.چاپدفترچهاقساطToolStripMenuItem.Name = "چاپدفترچهاقساطToolStripMenuItem"
        Me.چاپدفترچهاقساطToolStripMenuItem.Size = New System.Drawing.Size(230, 42)
        Me.چاپدفترچهاقساطToolStripMenuItem.Text = "چاپ دفترچه اقساط"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.Addressbook_icon
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(230, 42)
        Me.ToolStripMenuItem3.Text = "لیست ضامنین وام"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(212, 6)
        '
        'شرحچکToolStripMenuItem
        '
        Me.شرحچکToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.لیستچکToolStripMenuItem, Me.لیستچکهایصندوقToolStripMenuItem1, Me.ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem})
        Me.شرحچکToolStripMenuItem.Image = My.Resources.Resources.check_icon
        Me.شرحچکToolStripMenuItem.Name = "شرحچکToolStripMenuItem"
        Me.شرحچکToolStripMenuItem.Size = New System.Drawing.Size(215, 42)
        Me.شرحچکToolStripMenuItem.Text = "گزارش چک های صندوق"
        '
        'لیستچکToolStripMenuItem
        '
        Me.لیستچکToolStripMenuItem.Image = My.Resources.Resources.check_icon
        Me.لیستچکToolStripMenuItem.Name = "لیستچکToolStripMenuItem"
        Me.لیستچکToolStripMenuItem.Size = New System.Drawing.Size(309, 42)
        Me.لیستچکToolStripMenuItem.Text = "صدور رسید چک"
        '
        'لیستچکهایصندوقToolStripMenuItem1
        '
        Me.لیستچکهایصندوقToolStripMenuItem1.Image = My.Resources.Resources.check_icon
        Me.لیستچکهایصندوقToolStripMenuItem1.Name = "لیستچکهایصندوقToolStripMenuItem1"
        Me.لیستچکهایصندوقToolStripMenuItem1.Size = New System.Drawing.Size(309, 42)
        Me.لیستچکهایصندوقToolStripMenuItem1.Text = "لیست چک های صندوق"
        '
        'ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem
        '
        Me.ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem.Image = My.Resources.Resources.check_icon
        Me.ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem.Name = "ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem"
        Me.ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem.Size = New System.Drawing.Size(309, 42)
        Me.ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem.Text = "ریز حساب چک های موثر در حساب صندوق"
        '
        'نتایجقرعهکشیToolStripMenuItem
        '
        Me.نتایجقرعهکشیToolStripMenuItem.Image = My.Resources.Resources.ajout_et_suppression_de_materiel_baggs_icon
        Me.نتایجقرعهکشیToolStripMenuItem.Name = "نتایجقرعهکشیToolStripMenuItem"
        Me.نتایجقرعهکشیToolStripMenuItem.Size = New System.Drawing.Size(215, 42)
        Me.نتایجقرعهکشیToolStripMenuItem.Text = "نتایج قرعه کشی"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(212, 6)
        '
        'نمودارمنابعصندوقToolStripMenuItem
        '
        Me.نمودارمنابعصندوقToolStripMenuItem.Image = My.Resources.Resources.Pie_chart_icon
        Me.نمودارمنابعصندوقToolStripMenuItem.Name = "نمودارمنابعصندوقToolStripMenuItem"
        Me.نمودارمنابعصندوقToolStripMenuItem.Size = New System.Drawing.Size(215, 42)
        Me.نمودارمنابعصندوقToolStripMenuItem.Text = "نمودار منابع صندوق"
        '
        'اصلاحیهToolStripMenuItem
        '
        Me.اصلاحیهToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.اصلاحسندToolStripMenuItem, Me.اصلاحهمهتراکنشهاToolStripMenuItem, Me.انتقالوجهبینحسابهایبانکیToolStripMenuItem, Me.انتقالوجهبینحساباعضاToolStripMenuItem})
        Me.اصلاحیهToolStripMenuItem.Name = "اصلاحیهToolStripMenuItem"
        Me.اصلاحیهToolStripMenuItem.Size = New System.Drawing.Size(61, 22)
        Me.اصلاحیهToolStripMenuItem.Text = "اصلاحیه"
        '
        'اصلاحسندToolStripMenuItem
        '
        Me.اصلاحسندToolStripMenuItem.Image = My.Resources.Resources.edit_validated_icon
        Me.اصلاحسندToolStripMenuItem.Name = "اصلاحسندToolStripMenuItem"
        Me.اصلاحسندToolStripMenuItem.Size = New System.Drawing.Size(262, 42)
        Me.اصلاحسندToolStripMenuItem.Text = "اصلاح تراکنش حساب"
        '
        'اصلاحهمهتراکنشهاToolStripMenuItem
        '
        Me.اصلاحهمهتراکنشهاToolStripMenuItem.Image = My.Resources.Resources.edit_validated_icon
        Me.اصلاحهمهتراکنشهاToolStripMenuItem.Name = "اصلاحهمهتراکنشهاToolStripMenuItem"
        Me.اصلاحهمهتراکنشهاToolStripMenuItem.Size = New System.Drawing.Size(262, 42)
        Me.اصلاحهمهتراکنشهاToolStripMenuItem.Text = "اصلاح همه تراکنش ها"
        '
        'انتقالوجهبینحسابهایبانکیToolStripMenuItem
        '
        Me.انتقالوجهبینحسابهایبانکیToolStripMenuItem.Image = My.Resources.Resources.shadow
        Me.انتقالوجهبینحسابهایبانکیToolStripMenuItem.Name = "انتقالوجهبینحسابهایبانکیToolStripMenuItem"
        Me.انتقالوجهبینحسابهایبانکیToolStripMenuItem.Size = New System.Drawing.Size(262, 42)
        Me.انتقالوجهبینحسابهایبانکیToolStripMenuItem.Text = "انتقال وجه بین حساب های بانکی"
        '
        'انتقالوجهبینحساباعضاToolStripMenuItem
        '
        Me.انتقالوجهبینحساباعضاToolStripMenuItem.Image = My.Resources.Resources.Invoice
        Me.انتقالوجهبینحساباعضاToolStripMenuItem.Name = "انتقالوجهبینحساباعضاToolStripMenuItem"
        Me.انتقالوجهبینحساباعضاToolStripMenuItem.Size = New System.Drawing.Size(262, 42)
        Me.انتقالوجهبینحساباعضاToolStripMenuItem.Text = "انتقال وجه بین حساب اعضا"
        '
        'lbl_noskhe_color
        '
        Me.lbl_noskhe_color.Font = New System.Drawing.Font("Times New Roman", 30.0!)
        Me.lbl_noskhe_color.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl_noskhe_color.Location = New System.Drawing.Point(17, 504)
        Me.lbl_noskhe_color.Name = "lbl_noskhe_color"
        Me.lbl_noskhe_color.Size = New System.Drawing.Size(59, 29)
        Me.lbl_noskhe_color.TabIndex = 37
        Me.lbl_noskhe_color.Text = "*"
        Me.lbl_noskhe_color.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(226, 352)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(525, 19)
        Me.Label13.TabIndex = 41
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.Color.Navy
        Me.Label14.Location = New System.Drawing.Point(226, 331)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(525, 19)
        Me.Label14.TabIndex = 40
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(226, 309)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(525, 19)
        Me.Label15.TabIndex = 39
        '
        'pic_min
        '
        Me.pic_min.Image = My.Resources.Resources.min_btn
        Me.pic_min.Location = New System.Drawing.Point(732, 5)
        Me.pic_min.Name = "pic_min"
        Me.pic_min.Size = New System.Drawing.Size(29, 15)
        Me.pic_min.TabIndex = 11
        Me.pic_min.TabStop = False
        Me.pic_min.Visible = False
        '
        'pic_close
        '
        Me.pic_close.Image = My.Resources.Resources.close_btn
        Me.pic_close.Location = New System.Drawing.Point(765, 5)
        Me.pic_close.Name = "pic_close"
        Me.pic_close.Size = New System.Drawing.Size(29, 15)
        Me.pic_close.TabIndex = 10
        Me.pic_close.TabStop = False
        Me.pic_close.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'pic_close2
        '
        Me.pic_close2.BackColor = System.Drawing.Color.Transparent
        Me.pic_close2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.pic_close2.Location = New System.Drawing.Point(765, 5)
        Me.pic_close2.Name = "pic_close2"
        Me.pic_close2.Size = New System.Drawing.Size(29, 16)
        Me.pic_close2.TabIndex = 12
        Me.pic_close2.TabStop = False
        '
        'Pic_min_2
        '
        Me.Pic_min_2.BackColor = System.Drawing.Color.Transparent
        Me.Pic_min_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Pic_min_2.Location = New System.Drawing.Point(732, 5)
        Me.Pic_min_2.Name = "Pic_min_2"
        Me.Pic_min_2.Size = New System.Drawing.Size(29, 16)
        Me.Pic_min_2.TabIndex = 13
        Me.Pic_min_2.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(691, 19)
        Me.Panel2.TabIndex = 14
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
        'pic_max2
        '
        Me.pic_max2.BackColor = System.Drawing.Color.Transparent
        Me.pic_max2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pic_max2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.pic_max2.Location = New System.Drawing.Point(698, 4)
        Me.pic_max2.Name = "pic_max2"
        Me.pic_max2.Size = New System.Drawing.Size(31, 17)
        Me.pic_max2.TabIndex = 53
        Me.pic_max2.TabStop = False
        '
        'pic_max
        '
        Me.pic_max.BackColor = System.Drawing.Color.Transparent
        Me.pic_max.BackgroundImage = My.Resources.Resources.delicious_icon
        Me.pic_max.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pic_max.Location = New System.Drawing.Point(698, 4)
        Me.pic_max.Name = "pic_max"
        Me.pic_max.Size = New System.Drawing.Size(31, 17)
        Me.pic_max.TabIndex = 54
        Me.pic_max.TabStop = False
        Me.pic_max.Visible = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 30
        '
        'main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImage = My.Resources.Resources.main
        Me.ClientSize = New System.Drawing.Size(800, 570)
        Me.Controls.Add(Me.pic_max2)
        Me.Controls.Add(Me.pic_max)
        Me.Controls.Add(Me.TrackBar2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Pic_min_2)
        Me.Controls.Add(Me.pic_close2)
        Me.Controls.Add(Me.pic_min)
        Me.Controls.Add(Me.pic_close)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "main"
        Me.Opacity = 0.01R
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "قرض الحسنه zennetra"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewpardakhtvamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pic_min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_close2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_min_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_max2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_max, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
