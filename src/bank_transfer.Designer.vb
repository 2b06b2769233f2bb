<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bank_transfer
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
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lbl_hesab_1 = New System.Windows.Forms.Label()
        Me.lbl_hesab_2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.lbl_hesab_select = New System.Windows.Forms.Label()
        Me.lbl_hesab_id_1 = New System.Windows.Forms.Label()
        Me.lbl_hesab_id2 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.lbl_mande = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_tozihat = New System.Windows.Forms.TextBox()
        Me.lbl_date = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_mablagh
        '
        Me.txt_mablagh.Location = New System.Drawing.Point(375, 9)
        Me.txt_mablagh.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(171, 30)
        Me.txt_mablagh.TabIndex = 0
        Me.txt_mablagh.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(548, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "مبلغ:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(548, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "از حساب:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(548, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "به حساب:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(471, 76)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "انتخاب"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(471, 107)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 26)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "انتخاب"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.btn_1
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(161, 173)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(273, 37)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "انجام انتقال"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbl_hesab_1
        '
        Me.lbl_hesab_1.Location = New System.Drawing.Point(176, 81)
        Me.lbl_hesab_1.Name = "lbl_hesab_1"
        Me.lbl_hesab_1.Size = New System.Drawing.Size(260, 24)
        Me.lbl_hesab_1.TabIndex = 7
        Me.lbl_hesab_1.Text = "---"
        '
        'lbl_hesab_2
        '
        Me.lbl_hesab_2.Location = New System.Drawing.Point(9, 112)
        Me.lbl_hesab_2.Name = "lbl_hesab_2"
        Me.lbl_hesab_2.Size = New System.Drawing.Size(427, 24)
        Me.lbl_hesab_2.TabIndex = 8
        Me.lbl_hesab_2.Text = "---"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.shadow
        Me.PictureBox1.Location = New System.Drawing.Point(-2, -5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 86)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(440, 182)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(87, 27)
        Me.CheckBox1.TabIndex = 10
        Me.CheckBox1.Text = "انجام انتقال"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'lbl_hesab_select
        '
        Me.lbl_hesab_select.AutoSize = True
        Me.lbl_hesab_select.Location = New System.Drawing.Point(105, 9)
        Me.lbl_hesab_select.Name = "lbl_hesab_select"
        Me.lbl_hesab_select.Size = New System.Drawing.Size(18, 23)
        Me.lbl_hesab_select.TabIndex = 11
        Me.lbl_hesab_select.Text = "1"
        '
        'lbl_hesab_id_1
        '
        Me.lbl_hesab_id_1.Location = New System.Drawing.Point(441, 81)
        Me.lbl_hesab_id_1.Name = "lbl_hesab_id_1"
        Me.lbl_hesab_id_1.Size = New System.Drawing.Size(25, 24)
        Me.lbl_hesab_id_1.TabIndex = 12
        Me.lbl_hesab_id_1.Text = "---"
        '
        'lbl_hesab_id2
        '
        Me.lbl_hesab_id2.Location = New System.Drawing.Point(441, 112)
        Me.lbl_hesab_id2.Name = "lbl_hesab_id2"
        Me.lbl_hesab_id2.Size = New System.Drawing.Size(25, 24)
        Me.lbl_hesab_id2.TabIndex = 13
        Me.lbl_hesab_id2.Text = "---"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(629, 7)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(166, 150)
        Me.DataGridView1.TabIndex = 14
        Me.DataGridView1.TabStop = False
        '
        'lbl_mande
        '
        Me.lbl_mande.Location = New System.Drawing.Point(3, 79)
        Me.lbl_mande.Name = "lbl_mande"
        Me.lbl_mande.Size = New System.Drawing.Size(127, 17)
        Me.lbl_mande.TabIndex = 15
        Me.lbl_mande.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(136, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 23)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "مانده:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(548, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 23)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "توضیحات:"
        '
        'Txt_tozihat
        '
        Me.Txt_tozihat.Location = New System.Drawing.Point(3, 139)
        Me.Txt_tozihat.MaxLength = 115
        Me.Txt_tozihat.Name = "Txt_tozihat"
        Me.Txt_tozihat.Size = New System.Drawing.Size(543, 30)
        Me.Txt_tozihat.TabIndex = 18
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(449, 41)
        Me.lbl_date.Mask = "0000/00/00"
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_date.Size = New System.Drawing.Size(97, 30)
        Me.lbl_date.TabIndex = 19
        Me.lbl_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(548, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 23)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "تاریخ:"
        '
        'bank_transfer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(616, 213)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_date)
        Me.Controls.Add(Me.Txt_tozihat)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_mande)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lbl_hesab_id2)
        Me.Controls.Add(Me.lbl_hesab_id_1)
        Me.Controls.Add(Me.lbl_hesab_select)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lbl_hesab_2)
        Me.Controls.Add(Me.lbl_hesab_1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Font = New System.Drawing.Font("IRANSans", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(632, 252)
        Me.MinimumSize = New System.Drawing.Size(632, 252)
        Me.Name = "bank_transfer"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "انتقال وجه بین حساب های بانکی صندوق"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lbl_hesab_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_hesab_2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_hesab_select As System.Windows.Forms.Label
    Friend WithEvents lbl_hesab_id_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_hesab_id2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_mande As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents lbl_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
