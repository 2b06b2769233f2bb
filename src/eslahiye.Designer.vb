<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eslahiye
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_sh_hesab = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_date = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Combo_noe_tarakonesh = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_tozihat = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Combo_bank = New System.Windows.Forms.ComboBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_del = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(280, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "حساب:"
        '
        'lbl_sh_hesab
        '
        Me.lbl_sh_hesab.Location = New System.Drawing.Point(150, 12)
        Me.lbl_sh_hesab.Name = "lbl_sh_hesab"
        Me.lbl_sh_hesab.Size = New System.Drawing.Size(125, 23)
        Me.lbl_sh_hesab.TabIndex = 3
        Me.lbl_sh_hesab.Text = "---"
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
        Me.DataGridView1.Size = New System.Drawing.Size(676, 150)
        Me.DataGridView1.TabIndex = 4
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 205)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(676, 175)
        Me.DataGridView2.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(640, 393)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 23)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "شناسه:"
        '
        'lbl_id
        '
        Me.lbl_id.Location = New System.Drawing.Point(575, 393)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(60, 23)
        Me.lbl_id.TabIndex = 7
        Me.lbl_id.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(525, 393)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 23)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "تاریخ:"
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(425, 390)
        Me.lbl_date.Mask = "0000/00/00"
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_date.Size = New System.Drawing.Size(95, 30)
        Me.lbl_date.TabIndex = 9
        Me.lbl_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(330, 393)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 23)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "نوع تراکنش:"
        '
        'Combo_noe_tarakonesh
        '
        Me.Combo_noe_tarakonesh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_noe_tarakonesh.FormattingEnabled = True
        Me.Combo_noe_tarakonesh.Items.AddRange(New Object() {"واریز به حساب", "برداشت از حساب"})
        Me.Combo_noe_tarakonesh.Location = New System.Drawing.Point(185, 390)
        Me.Combo_noe_tarakonesh.Name = "Combo_noe_tarakonesh"
        Me.Combo_noe_tarakonesh.Size = New System.Drawing.Size(140, 31)
        Me.Combo_noe_tarakonesh.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(140, 393)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 23)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "مبلغ:"
        '
        'txt_mablagh
        '
        Me.txt_mablagh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txt_mablagh.Location = New System.Drawing.Point(12, 390)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(125, 30)
        Me.txt_mablagh.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(610, 433)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 23)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "توضیحات:"
        '
        'txt_tozihat
        '
        Me.txt_tozihat.Location = New System.Drawing.Point(340, 430)
        Me.txt_tozihat.MaxLength = 130
        Me.txt_tozihat.Name = "txt_tozihat"
        Me.txt_tozihat.Size = New System.Drawing.Size(260, 30)
        Me.txt_tozihat.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(250, 433)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 23)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "حساب بانکی:"
        '
        'Combo_bank
        '
        Me.Combo_bank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_bank.FormattingEnabled = True
        Me.Combo_bank.Location = New System.Drawing.Point(100, 430)
        Me.Combo_bank.Name = "Combo_bank"
        Me.Combo_bank.Size = New System.Drawing.Size(140, 31)
        Me.Combo_bank.TabIndex = 17
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.Actions_document_save_as_icon
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Location = New System.Drawing.Point(56, 428)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(35, 33)
        Me.btn_save.TabIndex = 18
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'btn_del
        '
        Me.btn_del.BackgroundImage = My.Resources.Resources.Trash_empty_icon
        Me.btn_del.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_del.Location = New System.Drawing.Point(12, 428)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(35, 33)
        Me.btn_del.TabIndex = 19
        Me.btn_del.UseVisualStyleBackColor = True
        '
        'eslahiye
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(700, 480)
        Me.Controls.Add(Me.btn_del)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.Combo_bank)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_tozihat)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Combo_noe_tarakonesh)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_date)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lbl_sh_hesab)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_jostoju)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "eslahiye"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اصلاح تراکنش حساب"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_jostoju As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_sh_hesab As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Combo_noe_tarakonesh As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Combo_bank As System.Windows.Forms.ComboBox
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_del As System.Windows.Forms.Button
End Class
