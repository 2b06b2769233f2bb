<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class login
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
        Me.txt_user = New System.Windows.Forms.TextBox()
        Me.txt_pass = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.id_read = New System.Windows.Forms.TextBox()
        Me.pass_read = New System.Windows.Forms.TextBox()
        Me.semat_read = New System.Windows.Forms.TextBox()
        Me.name_read = New System.Windows.Forms.TextBox()
        Me.family_read = New System.Windows.Forms.TextBox()
        Me.panel2 = New System.Windows.Forms.PictureBox()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.lbl_up = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_user
        '
        Me.txt_user.BackColor = System.Drawing.Color.White
        Me.txt_user.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_user.Font = New System.Drawing.Font("IRANSans", 10.0!)
        Me.txt_user.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txt_user.Location = New System.Drawing.Point(105, 170)
        Me.txt_user.Name = "txt_user"
        Me.txt_user.Size = New System.Drawing.Size(309, 30)
        Me.txt_user.TabIndex = 0
        '
        'txt_pass
        '
        Me.txt_pass.BackColor = System.Drawing.Color.White
        Me.txt_pass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pass.Font = New System.Drawing.Font("IRANSans", 10.0!)
        Me.txt_pass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txt_pass.Location = New System.Drawing.Point(105, 205)
        Me.txt_pass.Name = "txt_pass"
        Me.txt_pass.Size = New System.Drawing.Size(309, 30)
        Me.txt_pass.TabIndex = 1
        Me.txt_pass.UseSystemPasswordChar = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(119, 388)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 26)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "تایید"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(200, 388)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 26)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "انصراف"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 354)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(529, 8)
        Me.ProgressBar1.TabIndex = 10
        '
        'id_read
        '
        Me.id_read.Location = New System.Drawing.Point(547, 146)
        Me.id_read.Name = "id_read"
        Me.id_read.Size = New System.Drawing.Size(47, 25)
        Me.id_read.TabIndex = 11
        Me.id_read.TabStop = False
        '
        'pass_read
        '
        Me.pass_read.Location = New System.Drawing.Point(547, 176)
        Me.pass_read.Name = "pass_read"
        Me.pass_read.Size = New System.Drawing.Size(47, 25)
        Me.pass_read.TabIndex = 12
        Me.pass_read.TabStop = False
        '
        'semat_read
        '
        Me.semat_read.Location = New System.Drawing.Point(547, 206)
        Me.semat_read.Name = "semat_read"
        Me.semat_read.Size = New System.Drawing.Size(47, 25)
        Me.semat_read.TabIndex = 13
        Me.semat_read.TabStop = False
        '
        'name_read
        '
        Me.name_read.Location = New System.Drawing.Point(547, 236)
        Me.name_read.Name = "name_read"
        Me.name_read.Size = New System.Drawing.Size(47, 25)
        Me.name_read.TabIndex = 14
        Me.name_read.TabStop = False
        '
        'family_read
        '
        Me.family_read.Location = New System.Drawing.Point(547, 266)
        Me.family_read.Name = "family_read"
        Me.family_read.Size = New System.Drawing.Size(47, 25)
        Me.family_read.TabIndex = 15
        Me.family_read.TabStop = False
        '
        'panel2
        '
        Me.panel2.BackColor = System.Drawing.Color.Transparent
        Me.panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panel2.Location = New System.Drawing.Point(499, 5)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(36, 32)
        Me.panel2.TabIndex = 19
        Me.panel2.TabStop = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'lbl_up
        '
        Me.lbl_up.AutoSize = True
        Me.lbl_up.BackColor = System.Drawing.Color.Transparent
        Me.lbl_up.Font = New System.Drawing.Font("IRANSans", 7.0!)
        Me.lbl_up.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_up.Location = New System.Drawing.Point(74, 73)
        Me.lbl_up.Name = "lbl_up"
        Me.lbl_up.Size = New System.Drawing.Size(28, 16)
        Me.lbl_up.TabIndex = 23
        Me.lbl_up.Text = "72.4"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("IRANSans", 7.25!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(283, 280)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 16)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "رمز عبور را فراموش کرده ام"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("IRANSans", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(430, 246)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 24)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "+"
        '
        'Timer1
        '
        Me.Timer1.Interval = 20
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button3.FlatAppearance.BorderSize = 2
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.Navy
        Me.Button3.Location = New System.Drawing.Point(105, 240)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(309, 33)
        Me.Button3.TabIndex = 26
        Me.Button3.Text = "ورود به نرم افزار"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("IRANSans", 7.25!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(378, 367)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 16)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "شرکت نرم افزاری نمونه"
        '
        'login
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BackgroundImage = Global.gharzolhasane.My.Resources.Resources.login_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(541, 388)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_up)
        Me.Controls.Add(Me.panel2)
        Me.Controls.Add(Me.family_read)
        Me.Controls.Add(Me.txt_user)
        Me.Controls.Add(Me.name_read)
        Me.Controls.Add(Me.txt_pass)
        Me.Controls.Add(Me.semat_read)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.pass_read)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.id_read)
        Me.Controls.Add(Me.Button2)
        Me.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "login"
        Me.Opacity = 0.1R
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "login"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_user As System.Windows.Forms.TextBox
    Friend WithEvents txt_pass As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents id_read As System.Windows.Forms.TextBox
    Friend WithEvents pass_read As System.Windows.Forms.TextBox
    Friend WithEvents semat_read As System.Windows.Forms.TextBox
    Friend WithEvents name_read As System.Windows.Forms.TextBox
    Friend WithEvents family_read As System.Windows.Forms.TextBox
    Friend WithEvents panel2 As System.Windows.Forms.PictureBox
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents lbl_up As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
