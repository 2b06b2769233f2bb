<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sms_setting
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_user = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_pass = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_number = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_mobile = New System.Windows.Forms.TextBox()
        Me.chk_tarakonesh = New System.Windows.Forms.CheckBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.lbl_credit = New System.Windows.Forms.Label()
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(290, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "نام کاربری پنل:"
        '
        'txt_user
        '
        Me.txt_user.Location = New System.Drawing.Point(20, 12)
        Me.txt_user.MaxLength = 20
        Me.txt_user.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_user.Name = "txt_user"
        Me.txt_user.Size = New System.Drawing.Size(260, 24)
        Me.txt_user.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(290, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "رمز عبور پنل:"
        '
        'txt_pass
        '
        Me.txt_pass.Location = New System.Drawing.Point(20, 42)
        Me.txt_pass.MaxLength = 20
        Me.txt_pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_pass.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_pass.Name = "txt_pass"
        Me.txt_pass.Size = New System.Drawing.Size(260, 24)
        Me.txt_pass.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(290, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "شماره ارسال کننده:"
        '
        'txt_number
        '
        Me.txt_number.Location = New System.Drawing.Point(20, 72)
        Me.txt_number.MaxLength = 20
        Me.txt_number.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_number.Name = "txt_number"
        Me.txt_number.Size = New System.Drawing.Size(260, 24)
        Me.txt_number.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(290, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "شماره همراه مدیر:"
        '
        'txt_mobile
        '
        Me.txt_mobile.Location = New System.Drawing.Point(20, 102)
        Me.txt_mobile.MaxLength = 20
        Me.txt_mobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_mobile.Name = "txt_mobile"
        Me.txt_mobile.Size = New System.Drawing.Size(260, 24)
        Me.txt_mobile.TabIndex = 7
        '
        'chk_tarakonesh
        '
        Me.chk_tarakonesh.Location = New System.Drawing.Point(20, 135)
        Me.chk_tarakonesh.UseVisualStyleBackColor = True
        Me.chk_tarakonesh.Name = "chk_tarakonesh"
        Me.chk_tarakonesh.Size = New System.Drawing.Size(380, 21)
        Me.chk_tarakonesh.TabIndex = 8
        Me.chk_tarakonesh.Text = "ارسال پیامک به عضو پس از هر تراکنش"
        '
        'btn_save
        '
        Me.btn_save.Location = New System.Drawing.Point(20, 165)
        Me.btn_save.UseVisualStyleBackColor = True
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(150, 32)
        Me.btn_save.TabIndex = 9
        Me.btn_save.Text = "ذخیره"
        '
        'lbl_credit
        '
        Me.lbl_credit.AutoSize = True
        Me.lbl_credit.Location = New System.Drawing.Point(180, 172)
        Me.lbl_credit.ForeColor = System.Drawing.Color.Navy
        Me.lbl_credit.Name = "lbl_credit"
        Me.lbl_credit.Size = New System.Drawing.Size(220, 17)
        Me.lbl_credit.TabIndex = 10
        Me.lbl_credit.Text = "اعتبار پنل: -"
        '
        'lbl_id
        '
        Me.lbl_id.AutoSize = True
        Me.lbl_id.Location = New System.Drawing.Point(400, 180)
        Me.lbl_id.Visible = False
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(10, 17)
        Me.lbl_id.TabIndex = 11
        Me.lbl_id.Text = "0"
        '
        'sms_setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(420, 210)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.lbl_credit)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.chk_tarakonesh)
        Me.Controls.Add(Me.txt_mobile)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_number)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_pass)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_user)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "sms_setting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنظیم پنل پیامک"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_user As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_pass As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_number As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_mobile As System.Windows.Forms.TextBox
    Friend WithEvents chk_tarakonesh As System.Windows.Forms.CheckBox
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents lbl_credit As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
End Class
