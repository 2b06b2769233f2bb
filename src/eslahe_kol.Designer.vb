<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eslahe_kol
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.txt_tozihat = New System.Windows.Forms.TextBox()
        Me.Combo_noe_tarakonesh = New System.Windows.Forms.ComboBox()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.txt_sh_hesab = New System.Windows.Forms.TextBox()
        Me.lbl_date = New System.Windows.Forms.MaskedTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbl_id = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_s_id = New System.Windows.Forms.TextBox()
        Me.txt_s_sh_hesab = New System.Windows.Forms.TextBox()
        Me.txt_s_tozih = New System.Windows.Forms.TextBox()
        Me.combo_s_noe_tarakonesh = New System.Windows.Forms.ComboBox()
        Me.txt_s_mablagh = New System.Windows.Forms.TextBox()
        Me.txt_s_moshtari = New System.Windows.Forms.TextBox()
        Me.txt_s_date = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.lbl_bank_id = New System.Windows.Forms.Label()
        Me.lbl_bank_name = New System.Windows.Forms.Label()
        Me.btn_bank = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.Actions_document_save_as_icon
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Location = New System.Drawing.Point(48, 412)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(35, 33)
        Me.btn_save.TabIndex = 14
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'txt_tozihat
        '
        Me.txt_tozihat.Location = New System.Drawing.Point(123, 387)
        Me.txt_tozihat.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_tozihat.Name = "txt_tozihat"
        Me.txt_tozihat.Size = New System.Drawing.Size(143, 25)
        Me.txt_tozihat.TabIndex = 13
        '
        'Combo_noe_tarakonesh
        '
        Me.Combo_noe_tarakonesh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_noe_tarakonesh.FormattingEnabled = True
        Me.Combo_noe_tarakonesh.Items.AddRange(New Object() {"واریز به حساب", "برداشت از حساب", "بازپرداخت قسط", "پرداخت وام"})
        Me.Combo_noe_tarakonesh.Location = New System.Drawing.Point(268, 386)
        Me.Combo_noe_tarakonesh.Name = "Combo_noe_tarakonesh"
        Me.Combo_noe_tarakonesh.Size = New System.Drawing.Size(120, 26)
        Me.Combo_noe_tarakonesh.TabIndex = 12
        '
        'txt_mablagh
        '
        Me.txt_mablagh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txt_mablagh.Location = New System.Drawing.Point(390, 387)
        Me.txt_mablagh.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(120, 25)
        Me.txt_mablagh.TabIndex = 11
        '
        'txt_sh_hesab
        '
        Me.txt_sh_hesab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txt_sh_hesab.Location = New System.Drawing.Point(603, 387)
        Me.txt_sh_hesab.Name = "txt_sh_hesab"
        Me.txt_sh_hesab.ReadOnly = True
        Me.txt_sh_hesab.Size = New System.Drawing.Size(104, 25)
        Me.txt_sh_hesab.TabIndex = 0
        Me.txt_sh_hesab.TabStop = False
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(512, 387)
        Me.lbl_date.Mask = "0000/00/00"
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_date.Size = New System.Drawing.Size(89, 25)
        Me.lbl_date.TabIndex = 10
        Me.lbl_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.Trash_empty_icon
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Location = New System.Drawing.Point(4, 412)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 33)
        Me.Button1.TabIndex = 15
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl_id
        '
        Me.lbl_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_id.Location = New System.Drawing.Point(709, 387)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.ReadOnly = True
        Me.lbl_id.Size = New System.Drawing.Size(64, 25)
        Me.lbl_id.TabIndex = 27
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(730, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "جستجو"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(779, 392)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "اصلاح"
        '
        'txt_s_id
        '
        Me.txt_s_id.BackColor = System.Drawing.Color.White
        Me.txt_s_id.Location = New System.Drawing.Point(715, 22)
        Me.txt_s_id.Name = "txt_s_id"
        Me.txt_s_id.Size = New System.Drawing.Size(57, 25)
        Me.txt_s_id.TabIndex = 0
        '
        'txt_s_sh_hesab
        '
        Me.txt_s_sh_hesab.BackColor = System.Drawing.Color.White
        Me.txt_s_sh_hesab.Location = New System.Drawing.Point(609, 22)
        Me.txt_s_sh_hesab.Name = "txt_s_sh_hesab"
        Me.txt_s_sh_hesab.Size = New System.Drawing.Size(104, 25)
        Me.txt_s_sh_hesab.TabIndex = 1
        '
        'txt_s_tozih
        '
        Me.txt_s_tozih.Location = New System.Drawing.Point(129, 22)
        Me.txt_s_tozih.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_s_tozih.Name = "txt_s_tozih"
        Me.txt_s_tozih.Size = New System.Drawing.Size(143, 25)
        Me.txt_s_tozih.TabIndex = 5
        '
        'combo_s_noe_tarakonesh
        '
        Me.combo_s_noe_tarakonesh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo_s_noe_tarakonesh.FormattingEnabled = True
        Me.combo_s_noe_tarakonesh.ItemHeight = 18
        Me.combo_s_noe_tarakonesh.Items.AddRange(New Object() {"واریز به حساب", "برداشت از حساب", "بازپرداخت قسط", "پرداخت وام"})
        Me.combo_s_noe_tarakonesh.Location = New System.Drawing.Point(274, 21)
        Me.combo_s_noe_tarakonesh.Name = "combo_s_noe_tarakonesh"
        Me.combo_s_noe_tarakonesh.Size = New System.Drawing.Size(120, 26)
        Me.combo_s_noe_tarakonesh.TabIndex = 5
        '
        'txt_s_mablagh
        '
        Me.txt_s_mablagh.Location = New System.Drawing.Point(396, 22)
        Me.txt_s_mablagh.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_s_mablagh.Name = "txt_s_mablagh"
        Me.txt_s_mablagh.Size = New System.Drawing.Size(120, 25)
        Me.txt_s_mablagh.TabIndex = 3
        '
        'txt_s_moshtari
        '
        Me.txt_s_moshtari.Location = New System.Drawing.Point(5, 22)
        Me.txt_s_moshtari.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_s_moshtari.Name = "txt_s_moshtari"
        Me.txt_s_moshtari.Size = New System.Drawing.Size(122, 25)
        Me.txt_s_moshtari.TabIndex = 6
        '
        'txt_s_date
        '
        Me.txt_s_date.Location = New System.Drawing.Point(518, 22)
        Me.txt_s_date.Name = "txt_s_date"
        Me.txt_s_date.Size = New System.Drawing.Size(89, 25)
        Me.txt_s_date.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Button2.Location = New System.Drawing.Point(4, 385)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(79, 23)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "حذف گروهی"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(5, 54)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.Size = New System.Drawing.Size(813, 325)
        Me.DataGridView1.TabIndex = 32
        '
        'Column1
        '
        Me.Column1.FillWeight = 45.0!
        Me.Column1.HeaderText = "انتخاب"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 45
        '
        'lbl_bank_id
        '
        Me.lbl_bank_id.Location = New System.Drawing.Point(274, 420)
        Me.lbl_bank_id.Name = "lbl_bank_id"
        Me.lbl_bank_id.Size = New System.Drawing.Size(56, 20)
        Me.lbl_bank_id.TabIndex = 35
        Me.lbl_bank_id.Text = "1"
        '
        'lbl_bank_name
        '
        Me.lbl_bank_name.Location = New System.Drawing.Point(126, 420)
        Me.lbl_bank_name.Name = "lbl_bank_name"
        Me.lbl_bank_name.Size = New System.Drawing.Size(110, 22)
        Me.lbl_bank_name.TabIndex = 34
        Me.lbl_bank_name.Text = "حساب پیش فرض"
        '
        'btn_bank
        '
        Me.btn_bank.Location = New System.Drawing.Point(236, 419)
        Me.btn_bank.Name = "btn_bank"
        Me.btn_bank.Size = New System.Drawing.Size(29, 24)
        Me.btn_bank.TabIndex = 33
        Me.btn_bank.Text = "..."
        Me.btn_bank.UseVisualStyleBackColor = True
        '
        'eslahe_kol
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(821, 446)
        Me.Controls.Add(Me.lbl_bank_id)
        Me.Controls.Add(Me.lbl_bank_name)
        Me.Controls.Add(Me.btn_bank)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txt_s_date)
        Me.Controls.Add(Me.txt_s_moshtari)
        Me.Controls.Add(Me.txt_s_id)
        Me.Controls.Add(Me.txt_s_sh_hesab)
        Me.Controls.Add(Me.txt_s_tozih)
        Me.Controls.Add(Me.combo_s_noe_tarakonesh)
        Me.Controls.Add(Me.txt_s_mablagh)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lbl_date)
        Me.Controls.Add(Me.txt_sh_hesab)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.txt_tozihat)
        Me.Controls.Add(Me.Combo_noe_tarakonesh)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(837, 485)
        Me.MinimumSize = New System.Drawing.Size(790, 485)
        Me.Name = "eslahe_kol"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اصلاح کل"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents Combo_noe_tarakonesh As System.Windows.Forms.ComboBox
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents txt_sh_hesab As System.Windows.Forms.TextBox
    Friend WithEvents lbl_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lbl_id As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_s_id As System.Windows.Forms.TextBox
    Friend WithEvents txt_s_sh_hesab As System.Windows.Forms.TextBox
    Friend WithEvents txt_s_tozih As System.Windows.Forms.TextBox
    Friend WithEvents combo_s_noe_tarakonesh As System.Windows.Forms.ComboBox
    Friend WithEvents txt_s_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents txt_s_moshtari As System.Windows.Forms.TextBox
    Friend WithEvents txt_s_date As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lbl_bank_id As System.Windows.Forms.Label
    Friend WithEvents lbl_bank_name As System.Windows.Forms.Label
    Friend WithEvents btn_bank As System.Windows.Forms.Button
End Class
