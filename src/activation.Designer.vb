<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class activation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(activation))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txt_phone_number = New System.Windows.Forms.TextBox()
        Me.btn_active = New System.Windows.Forms.Button()
        Me.txt_active = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btn_request = New System.Windows.Forms.Button()
        Me.txt_request_cod = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_active_time = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(542, 6)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "دقت نمایید !"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(13, 50)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(617, 141)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(496, 195)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(131, 21)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "فعال سازی تلفنی"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(244, 195)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(193, 21)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.Text = "استفاده از قفل سخت افزاری"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.txt_phone_number)
        Me.GroupBox1.Controls.Add(Me.btn_active)
        Me.GroupBox1.Controls.Add(Me.txt_active)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.btn_request)
        Me.GroupBox1.Controls.Add(Me.txt_request_cod)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 1.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 222)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(639, 118)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(114, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(523, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "در صورتیکه 5 مرتبه کد فعال سازی اشتباه وارد گردد نرم افزار برای همیشه غیرف" & _
    "عال میشود"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Register_icon
        Me.PictureBox1.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 111)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'txt_phone_number
        '
        Me.txt_phone_number.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.txt_phone_number.Location = New System.Drawing.Point(362, 9)
        Me.txt_phone_number.MaxLength = 11
        Me.txt_phone_number.Name = "txt_phone_number"
        Me.txt_phone_number.Size = New System.Drawing.Size(148, 24)
        Me.txt_phone_number.TabIndex = 11
        '
        'btn_active
        '
        Me.btn_active.Enabled = False
        Me.btn_active.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.btn_active.Location = New System.Drawing.Point(183, 64)
        Me.btn_active.Name = "btn_active"
        Me.btn_active.Size = New System.Drawing.Size(173, 28)
        Me.btn_active.TabIndex = 6
        Me.btn_active.Text = "فعال سازی نرم افزار"
        Me.btn_active.UseVisualStyleBackColor = True
        '
        'txt_active
        '
        Me.txt_active.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.txt_active.Location = New System.Drawing.Point(362, 66)
        Me.txt_active.Name = "txt_active"
        Me.txt_active.Size = New System.Drawing.Size(148, 24)
        Me.txt_active.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.Label5.Location = New System.Drawing.Point(512, 69)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 17)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "کد فعال سازی:"
        '
        'btn_request
        '
        Me.btn_request.Enabled = False
        Me.btn_request.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.btn_request.Location = New System.Drawing.Point(183, 36)
        Me.btn_request.Name = "btn_request"
        Me.btn_request.Size = New System.Drawing.Size(173, 28)
        Me.btn_request.TabIndex = 3
        Me.btn_request.Text = "ایجاد رمز پرسشی"
        Me.btn_request.UseVisualStyleBackColor = True
        '
        'txt_request_cod
        '
        Me.txt_request_cod.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.txt_request_cod.Location = New System.Drawing.Point(362, 37)
        Me.txt_request_cod.Name = "txt_request_cod"
        Me.txt_request_cod.ReadOnly = True
        Me.txt_request_cod.Size = New System.Drawing.Size(148, 24)
        Me.txt_request_cod.TabIndex = 4
        Me.txt_request_cod.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.Label4.Location = New System.Drawing.Point(512, 40)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "رمز پرسشی:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.Label1.Location = New System.Drawing.Point(512, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "شماره تلفن همراه:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 17)
        Me.Label7.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(16, 28)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(614, 17)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "60روز برای فعال سازی فرصت دارید"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_active_time
        '
        Me.lbl_active_time.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_active_time.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_active_time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_active_time.Location = New System.Drawing.Point(11, 9)
        Me.lbl_active_time.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_active_time.Name = "lbl_active_time"
        Me.lbl_active_time.Size = New System.Drawing.Size(93, 20)
        Me.lbl_active_time.TabIndex = 9
        Me.lbl_active_time.Text = "0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(118, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 26)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "ورود به نرم افزار"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 349)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(614, 34)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "قیمت نرم افزار: 200.000ریال" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "شماره حساب:0000000000000 شماره کارت: 0000-0000-0000-00" & _
    "00  بانک ملی - بنام حساب نمونه"
        '
        'activation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(639, 392)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lbl_active_time)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(655, 430)
        Me.MinimumSize = New System.Drawing.Size(655, 401)
        Me.Name = "activation"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "فعال سازی"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_request As System.Windows.Forms.Button
    Friend WithEvents txt_request_cod As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btn_active As System.Windows.Forms.Button
    Friend WithEvents txt_active As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txt_phone_number As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_active_time As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
