<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class change_pass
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
        Me.txt_pass_old = New System.Windows.Forms.TextBox()
        Me.txt_pass_new = New System.Windows.Forms.TextBox()
        Me.txt_pass_new2 = New System.Windows.Forms.TextBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.lbl_user = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txt_pass_old
        '
        Me.txt_pass_old.Location = New System.Drawing.Point(12, 12)
        Me.txt_pass_old.UseSystemPasswordChar = True
        Me.txt_pass_old.Name = "txt_pass_old"
        Me.txt_pass_old.Size = New System.Drawing.Size(340, 24)
        Me.txt_pass_old.TabIndex = 0
        '
        'txt_pass_new
        '
        Me.txt_pass_new.Location = New System.Drawing.Point(12, 44)
        Me.txt_pass_new.UseSystemPasswordChar = True
        Me.txt_pass_new.MaxLength = 50
        Me.txt_pass_new.Name = "txt_pass_new"
        Me.txt_pass_new.Size = New System.Drawing.Size(340, 24)
        Me.txt_pass_new.TabIndex = 1
        '
        'txt_pass_new2
        '
        Me.txt_pass_new2.Location = New System.Drawing.Point(12, 76)
        Me.txt_pass_new2.UseSystemPasswordChar = True
        Me.txt_pass_new2.MaxLength = 50
        Me.txt_pass_new2.Name = "txt_pass_new2"
        Me.txt_pass_new2.Size = New System.Drawing.Size(340, 24)
        Me.txt_pass_new2.TabIndex = 2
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
        'lbl_user
        '
        Me.lbl_user.AutoSize = True
        Me.lbl_user.Location = New System.Drawing.Point(150, 114)
        Me.lbl_user.Name = "lbl_user"
        Me.lbl_user.Size = New System.Drawing.Size(200, 17)
        Me.lbl_user.TabIndex = 4
        Me.lbl_user.Text = "-"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(360, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "رمز فعلی:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(360, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "رمز جدید:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(360, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "تکرار رمز جدید:"
        '
        'change_pass
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(470, 152)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_user)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.txt_pass_new2)
        Me.Controls.Add(Me.txt_pass_new)
        Me.Controls.Add(Me.txt_pass_old)
        Me.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "change_pass"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تغییر رمز ورود"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_pass_old As System.Windows.Forms.TextBox
    Friend WithEvents txt_pass_new As System.Windows.Forms.TextBox
    Friend WithEvents txt_pass_new2 As System.Windows.Forms.TextBox
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents lbl_user As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
