<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class baz_pardakht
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
        Me.btn_search = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_sh_moshtari = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_name_family = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_tel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_vam_mablagh = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_tarikh = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_vaziyat = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_ghest_sum = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbl_mande = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_tozihat = New System.Windows.Forms.TextBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_search
        '
        Me.btn_search.Location = New System.Drawing.Point(640, 10)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(150, 30)
        Me.btn_search.TabIndex = 0
        Me.btn_search.Text = "انتخاب وام"
        Me.btn_search.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(700, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "شماره وام:"
        '
        'lbl_id
        '
        Me.lbl_id.AutoSize = True
        Me.lbl_id.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_id.Location = New System.Drawing.Point(600, 52)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(10, 17)
        Me.lbl_id.TabIndex = 2
        Me.lbl_id.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(480, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "شماره عضو:"
        '
        'lbl_sh_moshtari
        '
        Me.lbl_sh_moshtari.AutoSize = True
        Me.lbl_sh_moshtari.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_sh_moshtari.Location = New System.Drawing.Point(400, 52)
        Me.lbl_sh_moshtari.Name = "lbl_sh_moshtari"
        Me.lbl_sh_moshtari.Size = New System.Drawing.Size(10, 17)
        Me.lbl_sh_moshtari.TabIndex = 4
        Me.lbl_sh_moshtari.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(700, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "وام گیرنده:"
        '
        'lbl_name_family
        '
        Me.lbl_name_family.AutoSize = True
        Me.lbl_name_family.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_name_family.Location = New System.Drawing.Point(400, 82)
        Me.lbl_name_family.Name = "lbl_name_family"
        Me.lbl_name_family.Size = New System.Drawing.Size(10, 17)
        Me.lbl_name_family.TabIndex = 6
        Me.lbl_name_family.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(700, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "تلفن همراه:"
        '
        'lbl_tel
        '
        Me.lbl_tel.AutoSize = True
        Me.lbl_tel.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_tel.Location = New System.Drawing.Point(400, 112)
        Me.lbl_tel.Name = "lbl_tel"
        Me.lbl_tel.Size = New System.Drawing.Size(10, 17)
        Me.lbl_tel.TabIndex = 8
        Me.lbl_tel.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(700, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 17)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "مبلغ وام:"
        '
        'lbl_vam_mablagh
        '
        Me.lbl_vam_mablagh.AutoSize = True
        Me.lbl_vam_mablagh.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_vam_mablagh.Location = New System.Drawing.Point(560, 142)
        Me.lbl_vam_mablagh.Name = "lbl_vam_mablagh"
        Me.lbl_vam_mablagh.Size = New System.Drawing.Size(10, 17)
        Me.lbl_vam_mablagh.TabIndex = 10
        Me.lbl_vam_mablagh.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(480, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 17)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "تاریخ وام:"
        '
        'lbl_tarikh
        '
        Me.lbl_tarikh.AutoSize = True
        Me.lbl_tarikh.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_tarikh.Location = New System.Drawing.Point(380, 142)
        Me.lbl_tarikh.Name = "lbl_tarikh"
        Me.lbl_tarikh.Size = New System.Drawing.Size(10, 17)
        Me.lbl_tarikh.TabIndex = 12
        Me.lbl_tarikh.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(700, 172)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 17)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "توضیحات وام:"
        '
        'lbl_vaziyat
        '
        Me.lbl_vaziyat.AutoSize = True
        Me.lbl_vaziyat.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_vaziyat.Location = New System.Drawing.Point(300, 172)
        Me.lbl_vaziyat.Name = "lbl_vaziyat"
        Me.lbl_vaziyat.Size = New System.Drawing.Size(10, 17)
        Me.lbl_vaziyat.TabIndex = 14
        Me.lbl_vaziyat.Text = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(660, 202)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 17)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "جمع اقساط پرداختی:"
        '
        'lbl_ghest_sum
        '
        Me.lbl_ghest_sum.AutoSize = True
        Me.lbl_ghest_sum.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_ghest_sum.Location = New System.Drawing.Point(540, 202)
        Me.lbl_ghest_sum.Name = "lbl_ghest_sum"
        Me.lbl_ghest_sum.Size = New System.Drawing.Size(10, 17)
        Me.lbl_ghest_sum.TabIndex = 16
        Me.lbl_ghest_sum.Text = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(470, 202)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 17)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "مانده وام:"
        '
        'lbl_mande
        '
        Me.lbl_mande.AutoSize = True
        Me.lbl_mande.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_mande.Location = New System.Drawing.Point(360, 202)
        Me.lbl_mande.Name = "lbl_mande"
        Me.lbl_mande.Size = New System.Drawing.Size(10, 17)
        Me.lbl_mande.TabIndex = 18
        Me.lbl_mande.Text = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(700, 235)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 17)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "مبلغ قسط:"
        '
        'txt_mablagh
        '
        Me.txt_mablagh.Enabled = False
        Me.txt_mablagh.Location = New System.Drawing.Point(480, 232)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(210, 24)
        Me.txt_mablagh.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(700, 265)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 17)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "توضیحات:"
        '
        'txt_tozihat
        '
        Me.txt_tozihat.Location = New System.Drawing.Point(150, 262)
        Me.txt_tozihat.MaxLength = 150
        Me.txt_tozihat.Name = "txt_tozihat"
        Me.txt_tozihat.Size = New System.Drawing.Size(540, 24)
        Me.txt_tozihat.TabIndex = 22
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.Actions_document_save_as_icon
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Enabled = False
        Me.btn_save.Location = New System.Drawing.Point(655, 292)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(35, 32)
        Me.btn_save.TabIndex = 23
        Me.btn_save.UseVisualStyleBackColor = True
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
        Me.PictureBox1.TabIndex = 24
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 330)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(800, 220)
        Me.DataGridView1.TabIndex = 25
        '
        'baz_pardakht
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(820, 560)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.txt_tozihat)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lbl_mande)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lbl_ghest_sum)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl_vaziyat)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_tarikh)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_vam_mablagh)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_tel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_name_family)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_sh_moshtari)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_search)
        Me.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "baz_pardakht"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بازپرداخت اقساط"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_sh_moshtari As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_name_family As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_tel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_vam_mablagh As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_tarikh As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_vaziyat As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_ghest_sum As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl_mande As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
