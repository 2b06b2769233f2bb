<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class variz_bardasht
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
        Me.lbl_sh_hesab = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_moshtari = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_mande = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Combo_noe_tarakonesh = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_date = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_tozihat = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Combo_bank = New System.Windows.Forms.ComboBox()
        Me.btn_print = New System.Windows.Forms.Button()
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
        Me.DataGridView1.Size = New System.Drawing.Size(676, 195)
        Me.DataGridView1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(610, 250)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "شماره حساب:"
        '
        'lbl_sh_hesab
        '
        Me.lbl_sh_hesab.Location = New System.Drawing.Point(480, 250)
        Me.lbl_sh_hesab.Name = "lbl_sh_hesab"
        Me.lbl_sh_hesab.Size = New System.Drawing.Size(125, 23)
        Me.lbl_sh_hesab.TabIndex = 4
        Me.lbl_sh_hesab.Text = "---"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(400, 250)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "صاحب حساب:"
        '
        'lbl_moshtari
        '
        Me.lbl_moshtari.Location = New System.Drawing.Point(160, 250)
        Me.lbl_moshtari.Name = "lbl_moshtari"
        Me.lbl_moshtari.Size = New System.Drawing.Size(235, 23)
        Me.lbl_moshtari.TabIndex = 6
        Me.lbl_moshtari.Text = "---"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(110, 250)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 23)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "مانده:"
        '
        'lbl_mande
        '
        Me.lbl_mande.Location = New System.Drawing.Point(12, 250)
        Me.lbl_mande.Name = "lbl_mande"
        Me.lbl_mande.Size = New System.Drawing.Size(95, 23)
        Me.lbl_mande.TabIndex = 8
        Me.lbl_mande.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(610, 287)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 23)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "نوع تراکنش:"
        '
        'Combo_noe_tarakonesh
        '
        Me.Combo_noe_tarakonesh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_noe_tarakonesh.FormattingEnabled = True
        Me.Combo_noe_tarakonesh.Items.AddRange(New Object() {"واریز به حساب", "برداشت از حساب"})
        Me.Combo_noe_tarakonesh.Location = New System.Drawing.Point(460, 284)
        Me.Combo_noe_tarakonesh.Name = "Combo_noe_tarakonesh"
        Me.Combo_noe_tarakonesh.Size = New System.Drawing.Size(140, 31)
        Me.Combo_noe_tarakonesh.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(410, 287)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 23)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "مبلغ:"
        '
        'txt_mablagh
        '
        Me.txt_mablagh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txt_mablagh.Location = New System.Drawing.Point(250, 284)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(150, 30)
        Me.txt_mablagh.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(200, 287)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 23)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "تاریخ:"
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(100, 284)
        Me.lbl_date.Mask = "0000/00/00"
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_date.Size = New System.Drawing.Size(95, 30)
        Me.lbl_date.TabIndex = 14
        Me.lbl_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(610, 324)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 23)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "توضیحات:"
        '
        'txt_tozihat
        '
        Me.txt_tozihat.Location = New System.Drawing.Point(250, 321)
        Me.txt_tozihat.MaxLength = 150
        Me.txt_tozihat.Name = "txt_tozihat"
        Me.txt_tozihat.Size = New System.Drawing.Size(350, 30)
        Me.txt_tozihat.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(610, 361)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 23)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "حساب بانکی:"
        '
        'Combo_bank
        '
        Me.Combo_bank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_bank.FormattingEnabled = True
        Me.Combo_bank.Location = New System.Drawing.Point(460, 358)
        Me.Combo_bank.Name = "Combo_bank"
        Me.Combo_bank.Size = New System.Drawing.Size(140, 31)
        Me.Combo_bank.TabIndex = 18
        '
        'btn_print
        '
        Me.btn_print.Enabled = False
        Me.btn_print.Location = New System.Drawing.Point(60, 358)
        Me.btn_print.Name = "btn_print"
        Me.btn_print.Size = New System.Drawing.Size(110, 30)
        Me.btn_print.TabIndex = 19
        Me.btn_print.Text = "چاپ دفترچه"
        Me.btn_print.UseVisualStyleBackColor = True
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.Actions_document_save_as_icon
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Location = New System.Drawing.Point(12, 356)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(35, 33)
        Me.btn_save.TabIndex = 20
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'variz_bardasht
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(700, 400)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.btn_print)
        Me.Controls.Add(Me.Combo_bank)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_tozihat)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl_date)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Combo_noe_tarakonesh)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_mande)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_moshtari)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_sh_hesab)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txt_jostoju)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "variz_bardasht"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "واریز و برداشت انفرادی"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_jostoju As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_sh_hesab As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_moshtari As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_mande As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Combo_noe_tarakonesh As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Combo_bank As System.Windows.Forms.ComboBox
    Friend WithEvents btn_print As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
End Class
