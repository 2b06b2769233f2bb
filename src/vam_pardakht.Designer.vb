<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vam_pardakht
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
        Me.lbl_moshtari_id = New System.Windows.Forms.Label()
        Me.btn_moshtari = New System.Windows.Forms.Button()
        Me.lbl_moshtari_moshakhasat = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_date = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_tedad = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_karmozd = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_tozihat = New System.Windows.Forms.TextBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_vam_no = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_zamen_name = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_zamen_hesab = New System.Windows.Forms.TextBox()
        Me.btn_zamen = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(700, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "شماره عضو:"
        '
        'lbl_moshtari_id
        '
        Me.lbl_moshtari_id.AutoSize = True
        Me.lbl_moshtari_id.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_moshtari_id.Location = New System.Drawing.Point(620, 15)
        Me.lbl_moshtari_id.Name = "lbl_moshtari_id"
        Me.lbl_moshtari_id.Size = New System.Drawing.Size(10, 17)
        Me.lbl_moshtari_id.TabIndex = 1
        Me.lbl_moshtari_id.Text = ""
        '
        'btn_moshtari
        '
        Me.btn_moshtari.Location = New System.Drawing.Point(450, 10)
        Me.btn_moshtari.Name = "btn_moshtari"
        Me.btn_moshtari.Size = New System.Drawing.Size(150, 30)
        Me.btn_moshtari.TabIndex = 2
        Me.btn_moshtari.Text = "انتخاب عضو"
        Me.btn_moshtari.UseVisualStyleBackColor = True
        '
        'lbl_moshtari_moshakhasat
        '
        Me.lbl_moshtari_moshakhasat.AutoSize = True
        Me.lbl_moshtari_moshakhasat.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_moshtari_moshakhasat.Location = New System.Drawing.Point(150, 50)
        Me.lbl_moshtari_moshakhasat.Name = "lbl_moshtari_moshakhasat"
        Me.lbl_moshtari_moshakhasat.Size = New System.Drawing.Size(10, 17)
        Me.lbl_moshtari_moshakhasat.TabIndex = 3
        Me.lbl_moshtari_moshakhasat.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(700, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "تاریخ وام:"
        '
        'txt_date
        '
        Me.txt_date.Location = New System.Drawing.Point(580, 84)
        Me.txt_date.Mask = "0000/00/00"
        Me.txt_date.Name = "txt_date"
        Me.txt_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date.Size = New System.Drawing.Size(110, 24)
        Me.txt_date.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(700, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "مبلغ وام:"
        '
        'txt_mablagh
        '
        Me.txt_mablagh.Location = New System.Drawing.Point(480, 118)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(210, 24)
        Me.txt_mablagh.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(700, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "تعداد اقساط ماهانه:"
        '
        'txt_tedad
        '
        Me.txt_tedad.Location = New System.Drawing.Point(620, 152)
        Me.txt_tedad.Name = "txt_tedad"
        Me.txt_tedad.Size = New System.Drawing.Size(70, 24)
        Me.txt_tedad.TabIndex = 9
        Me.txt_tedad.Text = "12"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(700, 189)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 17)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "کارمزد:"
        '
        'txt_karmozd
        '
        Me.txt_karmozd.Location = New System.Drawing.Point(480, 186)
        Me.txt_karmozd.Name = "txt_karmozd"
        Me.txt_karmozd.Size = New System.Drawing.Size(210, 24)
        Me.txt_karmozd.TabIndex = 11
        Me.txt_karmozd.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(700, 223)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 17)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "توضیحات:"
        '
        'txt_tozihat
        '
        Me.txt_tozihat.Location = New System.Drawing.Point(150, 220)
        Me.txt_tozihat.MaxLength = 150
        Me.txt_tozihat.Name = "txt_tozihat"
        Me.txt_tozihat.Size = New System.Drawing.Size(540, 24)
        Me.txt_tozihat.TabIndex = 13
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.Actions_document_save_as_icon
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Enabled = False
        Me.btn_save.Location = New System.Drawing.Point(655, 252)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(35, 32)
        Me.btn_save.TabIndex = 14
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(560, 259)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 17)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "شماره وام:"
        '
        'lbl_vam_no
        '
        Me.lbl_vam_no.AutoSize = True
        Me.lbl_vam_no.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_vam_no.Location = New System.Drawing.Point(480, 259)
        Me.lbl_vam_no.Name = "lbl_vam_no"
        Me.lbl_vam_no.Size = New System.Drawing.Size(10, 17)
        Me.lbl_vam_no.TabIndex = 16
        Me.lbl_vam_no.Text = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(700, 299)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 17)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "ضامن:"
        '
        'txt_zamen_name
        '
        Me.txt_zamen_name.Location = New System.Drawing.Point(480, 296)
        Me.txt_zamen_name.MaxLength = 102
        Me.txt_zamen_name.Name = "txt_zamen_name"
        Me.txt_zamen_name.Size = New System.Drawing.Size(210, 24)
        Me.txt_zamen_name.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(380, 299)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 17)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "حساب ضامن:"
        '
        'txt_zamen_hesab
        '
        Me.txt_zamen_hesab.Location = New System.Drawing.Point(220, 296)
        Me.txt_zamen_hesab.Name = "txt_zamen_hesab"
        Me.txt_zamen_hesab.Size = New System.Drawing.Size(150, 24)
        Me.txt_zamen_hesab.TabIndex = 20
        '
        'btn_zamen
        '
        Me.btn_zamen.Enabled = False
        Me.btn_zamen.Location = New System.Drawing.Point(110, 293)
        Me.btn_zamen.Name = "btn_zamen"
        Me.btn_zamen.Size = New System.Drawing.Size(100, 30)
        Me.btn_zamen.TabIndex = 21
        Me.btn_zamen.Text = "ثبت ضامن"
        Me.btn_zamen.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.Male_Face_B2_icon
        Me.PictureBox1.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(125, 140)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 22
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 336)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(800, 214)
        Me.DataGridView1.TabIndex = 23
        '
        'vam_pardakht
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(820, 560)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btn_zamen)
        Me.Controls.Add(Me.txt_zamen_hesab)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_zamen_name)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl_vam_no)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.txt_tozihat)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt_karmozd)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_tedad)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_moshtari_moshakhasat)
        Me.Controls.Add(Me.btn_moshtari)
        Me.Controls.Add(Me.lbl_moshtari_id)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "vam_pardakht"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "پرداخت وام"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_moshtari_id As System.Windows.Forms.Label
    Friend WithEvents btn_moshtari As System.Windows.Forms.Button
    Friend WithEvents lbl_moshtari_moshakhasat As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_tedad As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_karmozd As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_vam_no As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_zamen_name As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_zamen_hesab As System.Windows.Forms.TextBox
    Friend WithEvents btn_zamen As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
