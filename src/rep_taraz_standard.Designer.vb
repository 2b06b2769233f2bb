<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rep_taraz_standard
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.TextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_naghd = New System.Windows.Forms.Label()
        Me.lbl_vam = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_aghsat = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_variz = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl_bardasht = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_daramad = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl_hazine = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_sd = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbll_sb = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbl_mande = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(534, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 23)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "تا تاریخ:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(712, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 23)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "محدوده ی زمانی    از تاریخ:"
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Location = New System.Drawing.Point(415, 12)
        Me.TextBox2.Mask = "0000/00/00"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(116, 30)
        Me.TextBox2.TabIndex = 29
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(589, 12)
        Me.TextBox1.Mask = "0000/00/00"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(117, 30)
        Me.TextBox1.TabIndex = 28
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Location = New System.Drawing.Point(300, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(109, 30)
        Me.Button6.TabIndex = 27
        Me.Button6.Text = "مشاهده"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(439, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(428, 25)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "بستانکار"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(12, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(421, 25)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "بدهکار"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(443, 306)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 23)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "پول نقد صندوق:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_naghd
        '
        Me.lbl_naghd.BackColor = System.Drawing.Color.White
        Me.lbl_naghd.Location = New System.Drawing.Point(250, 306)
        Me.lbl_naghd.Name = "lbl_naghd"
        Me.lbl_naghd.Size = New System.Drawing.Size(187, 23)
        Me.lbl_naghd.TabIndex = 35
        Me.lbl_naghd.Text = "0"
        Me.lbl_naghd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_vam
        '
        Me.lbl_vam.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.lbl_vam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vam.Location = New System.Drawing.Point(12, 107)
        Me.lbl_vam.Name = "lbl_vam"
        Me.lbl_vam.Size = New System.Drawing.Size(183, 23)
        Me.lbl_vam.TabIndex = 37
        Me.lbl_vam.Text = "0"
        Me.lbl_vam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(198, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(235, 25)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "وام های پرداختی"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_aghsat
        '
        Me.lbl_aghsat.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.lbl_aghsat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_aghsat.Location = New System.Drawing.Point(439, 134)
        Me.lbl_aghsat.Name = "lbl_aghsat"
        Me.lbl_aghsat.Size = New System.Drawing.Size(183, 25)
        Me.lbl_aghsat.TabIndex = 39
        Me.lbl_aghsat.Text = "0"
        Me.lbl_aghsat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(625, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(242, 25)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "اقساط دریافتی"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_variz
        '
        Me.lbl_variz.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.lbl_variz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_variz.Location = New System.Drawing.Point(439, 107)
        Me.lbl_variz.Name = "lbl_variz"
        Me.lbl_variz.Size = New System.Drawing.Size(183, 25)
        Me.lbl_variz.TabIndex = 41
        Me.lbl_variz.Text = "0"
        Me.lbl_variz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(625, 107)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(242, 25)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "واریز اعضا به حساب"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_bardasht
        '
        Me.lbl_bardasht.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.lbl_bardasht.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_bardasht.Location = New System.Drawing.Point(12, 161)
        Me.lbl_bardasht.Name = "lbl_bardasht"
        Me.lbl_bardasht.Size = New System.Drawing.Size(183, 23)
        Me.lbl_bardasht.TabIndex = 43
        Me.lbl_bardasht.Text = "0"
        Me.lbl_bardasht.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(198, 161)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(235, 25)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "برداشت اعضا از حساب"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_daramad
        '
        Me.lbl_daramad.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.lbl_daramad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_daramad.Location = New System.Drawing.Point(439, 161)
        Me.lbl_daramad.Name = "lbl_daramad"
        Me.lbl_daramad.Size = New System.Drawing.Size(183, 25)
        Me.lbl_daramad.TabIndex = 47
        Me.lbl_daramad.Text = "0"
        Me.lbl_daramad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(625, 161)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(242, 25)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "سایر درآمد ها"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_hazine
        '
        Me.lbl_hazine.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.lbl_hazine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_hazine.Location = New System.Drawing.Point(12, 134)
        Me.lbl_hazine.Name = "lbl_hazine"
        Me.lbl_hazine.Size = New System.Drawing.Size(183, 23)
        Me.lbl_hazine.TabIndex = 49
        Me.lbl_hazine.Text = "0"
        Me.lbl_hazine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(198, 134)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(235, 25)
        Me.Label18.TabIndex = 48
        Me.Label18.Text = "هزینه های صندوق"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_sd
        '
        Me.lbl_sd.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.lbl_sd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_sd.Location = New System.Drawing.Point(250, 204)
        Me.lbl_sd.Name = "lbl_sd"
        Me.lbl_sd.Size = New System.Drawing.Size(183, 25)
        Me.lbl_sd.TabIndex = 51
        Me.lbl_sd.Text = "0"
        Me.lbl_sd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(440, 204)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(239, 25)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "مانده بستانکار:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbll_sb
        '
        Me.lbll_sb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.lbll_sb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbll_sb.Location = New System.Drawing.Point(250, 232)
        Me.lbll_sb.Name = "lbll_sb"
        Me.lbll_sb.Size = New System.Drawing.Size(183, 25)
        Me.lbll_sb.TabIndex = 53
        Me.lbll_sb.Text = "0"
        Me.lbll_sb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(440, 232)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(239, 25)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "مانده بدهکار:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_mande
        '
        Me.lbl_mande.BackColor = System.Drawing.Color.White
        Me.lbl_mande.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_mande.Location = New System.Drawing.Point(250, 260)
        Me.lbl_mande.Name = "lbl_mande"
        Me.lbl_mande.Size = New System.Drawing.Size(183, 25)
        Me.lbl_mande.TabIndex = 55
        Me.lbl_mande.Text = "0"
        Me.lbl_mande.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(440, 260)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(239, 25)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "مانده:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(12, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 30)
        Me.Button1.TabIndex = 56
        Me.Button1.Text = "ذخیره تصویر"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'rep_taraz_standard
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(885, 357)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lbl_mande)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lbll_sb)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lbl_sd)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.lbl_hazine)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lbl_daramad)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lbl_bardasht)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbl_variz)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lbl_aghsat)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl_vam)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_naghd)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button6)
        Me.Font = New System.Drawing.Font("IRANSans", 8.0!, System.Drawing.FontStyle.Regular)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximumSize = New System.Drawing.Size(901, 396)
        Me.MinimumSize = New System.Drawing.Size(901, 396)
        Me.Name = "rep_taraz_standard"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تراز صندوق"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_naghd As System.Windows.Forms.Label
    Friend WithEvents lbl_vam As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_aghsat As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_variz As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbl_bardasht As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbl_daramad As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_hazine As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl_sd As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lbll_sb As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl_mande As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
