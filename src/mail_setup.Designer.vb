<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mail_setup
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
        Me.txt_mail = New System.Windows.Forms.TextBox()
        Me.txt_mail_pass = New System.Windows.Forms.TextBox()
        Me.txt_mail_smtp = New System.Windows.Forms.TextBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txt_mail
        '
        Me.txt_mail.Location = New System.Drawing.Point(12, 12)
        Me.txt_mail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_mail.Name = "txt_mail"
        Me.txt_mail.Size = New System.Drawing.Size(340, 24)
        Me.txt_mail.TabIndex = 0
        '
        'txt_mail_pass
        '
        Me.txt_mail_pass.Location = New System.Drawing.Point(12, 44)
        Me.txt_mail_pass.UseSystemPasswordChar = True
        Me.txt_mail_pass.Name = "txt_mail_pass"
        Me.txt_mail_pass.Size = New System.Drawing.Size(340, 24)
        Me.txt_mail_pass.TabIndex = 1
        '
        'txt_mail_smtp
        '
        Me.txt_mail_smtp.Location = New System.Drawing.Point(12, 76)
        Me.txt_mail_smtp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_mail_smtp.Name = "txt_mail_smtp"
        Me.txt_mail_smtp.Size = New System.Drawing.Size(340, 24)
        Me.txt_mail_smtp.TabIndex = 2
        '
        'btn_save
        '
        Me.btn_save.Location = New System.Drawing.Point(12, 108)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(120, 30)
        Me.btn_save.TabIndex = 3
        Me.btn_save.Text = "ثبت"
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(360, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "ایمیل صندوق:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(360, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "رمز ایمیل:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(360, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "سرور SMTP:"
        '
        'mail_setup
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(470, 152)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.txt_mail_smtp)
        Me.Controls.Add(Me.txt_mail_pass)
        Me.Controls.Add(Me.txt_mail)
        Me.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "mail_setup"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنظیم ایمیل صندوق"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_mail As System.Windows.Forms.TextBox
    Friend WithEvents txt_mail_pass As System.Windows.Forms.TextBox
    Friend WithEvents txt_mail_smtp As System.Windows.Forms.TextBox
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
