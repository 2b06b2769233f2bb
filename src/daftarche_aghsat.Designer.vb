<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daftarche_aghsat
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
        Me.lbl_vam_no = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_sh_moshtari = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_name_family = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_tel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_mablagh = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_vaziyat = New System.Windows.Forms.Label()
        Me.btn_pardakht = New System.Windows.Forms.Button()
        Me.btn_chap = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GroupBox2.SuspendLayout()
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
        'lbl_vam_no
        '
        Me.lbl_vam_no.AutoSize = True
        Me.lbl_vam_no.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_vam_no.Location = New System.Drawing.Point(600, 52)
        Me.lbl_vam_no.Name = "lbl_vam_no"
        Me.lbl_vam_no.Size = New System.Drawing.Size(10, 17)
        Me.lbl_vam_no.TabIndex = 2
        Me.lbl_vam_no.Text = ""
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
        'lbl_mablagh
        '
        Me.lbl_mablagh.AutoSize = True
        Me.lbl_mablagh.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_mablagh.Location = New System.Drawing.Point(560, 142)
        Me.lbl_mablagh.Name = "lbl_mablagh"
        Me.lbl_mablagh.Size = New System.Drawing.Size(10, 17)
        Me.lbl_mablagh.TabIndex = 10
        Me.lbl_mablagh.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(700, 172)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 17)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "توضیحات وام:"
        '
        'lbl_vaziyat
        '
        Me.lbl_vaziyat.AutoSize = True
        Me.lbl_vaziyat.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_vaziyat.Location = New System.Drawing.Point(300, 172)
        Me.lbl_vaziyat.Name = "lbl_vaziyat"
        Me.lbl_vaziyat.Size = New System.Drawing.Size(10, 17)
        Me.lbl_vaziyat.TabIndex = 12
        Me.lbl_vaziyat.Text = ""
        '
        'btn_pardakht
        '
        Me.btn_pardakht.Location = New System.Drawing.Point(205, 25)
        Me.btn_pardakht.Name = "btn_pardakht"
        Me.btn_pardakht.Size = New System.Drawing.Size(185, 30)
        Me.btn_pardakht.TabIndex = 13
        Me.btn_pardakht.Text = "پرداخت قسط انتخاب شده"
        Me.btn_pardakht.UseVisualStyleBackColor = True
        '
        'btn_chap
        '
        Me.btn_chap.Location = New System.Drawing.Point(10, 25)
        Me.btn_chap.Name = "btn_chap"
        Me.btn_chap.Size = New System.Drawing.Size(185, 30)
        Me.btn_chap.TabIndex = 14
        Me.btn_chap.Text = "چاپ دفترچه اقساط"
        Me.btn_chap.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btn_pardakht)
        Me.GroupBox2.Controls.Add(Me.btn_chap)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(400, 200)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 70)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.Text = "قسط"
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
        Me.PictureBox1.TabIndex = 16
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 280)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(800, 270)
        Me.DataGridView1.TabIndex = 17
        '
        'daftarche_aghsat
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(820, 560)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lbl_vaziyat)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_mablagh)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_tel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_name_family)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_sh_moshtari)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_vam_no)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_search)
        Me.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "daftarche_aghsat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "دفترچه اقساط"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_vam_no As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_sh_moshtari As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_name_family As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_tel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_mablagh As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_vaziyat As System.Windows.Forms.Label
    Friend WithEvents btn_pardakht As System.Windows.Forms.Button
    Friend WithEvents btn_chap As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
