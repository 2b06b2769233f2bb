<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aza_transfer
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
        Me.txt_jostoju = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbl_hesab_1 = New System.Windows.Forms.Label()
        Me.lbl_moshtari_1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_mande = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lbl_hesab_2 = New System.Windows.Forms.Label()
        Me.lbl_moshtari_2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_date = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_tozihat = New System.Windows.Forms.TextBox()
        Me.btn_save = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(590, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "جستجوی حساب:"
        '
        'txt_jostoju
        '
        Me.txt_jostoju.Location = New System.Drawing.Point(380, 9)
        Me.txt_jostoju.Name = "txt_jostoju"
        Me.txt_jostoju.Size = New System.Drawing.Size(200, 30)
        Me.txt_jostoju.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 45)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(676, 200)
        Me.DataGridView1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(610, 258)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "از حساب:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(530, 254)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "انتخاب"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl_hesab_1
        '
        Me.lbl_hesab_1.Location = New System.Drawing.Point(400, 258)
        Me.lbl_hesab_1.Name = "lbl_hesab_1"
        Me.lbl_hesab_1.Size = New System.Drawing.Size(125, 23)
        Me.lbl_hesab_1.TabIndex = 5
        Me.lbl_hesab_1.Text = "---"
        '
        'lbl_moshtari_1
        '
        Me.lbl_moshtari_1.Location = New System.Drawing.Point(160, 258)
        Me.lbl_moshtari_1.Name = "lbl_moshtari_1"
        Me.lbl_moshtari_1.Size = New System.Drawing.Size(235, 23)
        Me.lbl_moshtari_1.TabIndex = 6
        Me.lbl_moshtari_1.Text = "---"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(110, 258)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 23)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "مانده:"
        '
        'lbl_mande
        '
        Me.lbl_mande.Location = New System.Drawing.Point(12, 258)
        Me.lbl_mande.Name = "lbl_mande"
        Me.lbl_mande.Size = New System.Drawing.Size(95, 23)
        Me.lbl_mande.TabIndex = 8
        Me.lbl_mande.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(610, 291)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 23)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "به حساب:"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(530, 287)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 26)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "انتخاب"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lbl_hesab_2
        '
        Me.lbl_hesab_2.Location = New System.Drawing.Point(400, 291)
        Me.lbl_hesab_2.Name = "lbl_hesab_2"
        Me.lbl_hesab_2.Size = New System.Drawing.Size(125, 23)
        Me.lbl_hesab_2.TabIndex = 11
        Me.lbl_hesab_2.Text = "---"
        '
        'lbl_moshtari_2
        '
        Me.lbl_moshtari_2.Location = New System.Drawing.Point(160, 291)
        Me.lbl_moshtari_2.Name = "lbl_moshtari_2"
        Me.lbl_moshtari_2.Size = New System.Drawing.Size(235, 23)
        Me.lbl_moshtari_2.TabIndex = 12
        Me.lbl_moshtari_2.Text = "---"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(610, 327)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 23)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "مبلغ:"
        '
        'txt_mablagh
        '
        Me.txt_mablagh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txt_mablagh.Location = New System.Drawing.Point(450, 324)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(150, 30)
        Me.txt_mablagh.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(390, 327)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 23)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "تاریخ:"
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(290, 324)
        Me.lbl_date.Mask = "0000/00/00"
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_date.Size = New System.Drawing.Size(95, 30)
        Me.lbl_date.TabIndex = 16
        Me.lbl_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(610, 364)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 23)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "توضیحات:"
        '
        'txt_tozihat
        '
        Me.txt_tozihat.Location = New System.Drawing.Point(290, 361)
        Me.txt_tozihat.MaxLength = 115
        Me.txt_tozihat.Name = "txt_tozihat"
        Me.txt_tozihat.Size = New System.Drawing.Size(310, 30)
        Me.txt_tozihat.TabIndex = 18
        '
        'btn_save
        '
        Me.btn_save.Location = New System.Drawing.Point(12, 360)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(200, 33)
        Me.btn_save.TabIndex = 19
        Me.btn_save.Text = "انجام انتقال"
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'aza_transfer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(700, 420)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.txt_tozihat)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl_date)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_moshtari_2)
        Me.Controls.Add(Me.lbl_hesab_2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_mande)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_moshtari_1)
        Me.Controls.Add(Me.lbl_hesab_1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txt_jostoju)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "aza_transfer"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "انتقال وجه بین حساب اعضا"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_jostoju As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lbl_hesab_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_moshtari_1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_mande As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lbl_hesab_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_moshtari_2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents btn_save As System.Windows.Forms.Button
End Class
