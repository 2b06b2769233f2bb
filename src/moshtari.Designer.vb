<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class moshtari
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
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_family = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_pedar = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_sh_sh = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_cod_melli = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_old_hesab_no = New System.Windows.Forms.TextBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_edit = New System.Windows.Forms.Button()
        Me.btn_del = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(700, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "شماره مشتری:"
        '
        'lbl_id
        '
        Me.lbl_id.AutoSize = True
        Me.lbl_id.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_id.ForeColor = System.Drawing.Color.Navy
        Me.lbl_id.Location = New System.Drawing.Point(620, 12)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Text = "-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(700, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "نام:"
        '
        'txt_name
        '
        Me.txt_name.Location = New System.Drawing.Point(500, 42)
        Me.txt_name.MaxLength = 50
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(190, 24)
        Me.txt_name.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(370, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "نام خانوادگی:"
        '
        'txt_family
        '
        Me.txt_family.Location = New System.Drawing.Point(170, 42)
        Me.txt_family.MaxLength = 50
        Me.txt_family.Name = "txt_family"
        Me.txt_family.Size = New System.Drawing.Size(190, 24)
        Me.txt_family.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(700, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "نام پدر:"
        '
        'txt_pedar
        '
        Me.txt_pedar.Location = New System.Drawing.Point(500, 75)
        Me.txt_pedar.MaxLength = 50
        Me.txt_pedar.Name = "txt_pedar"
        Me.txt_pedar.Size = New System.Drawing.Size(190, 24)
        Me.txt_pedar.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(370, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "شماره شناسنامه:"
        '
        'txt_sh_sh
        '
        Me.txt_sh_sh.Location = New System.Drawing.Point(170, 75)
        Me.txt_sh_sh.MaxLength = 15
        Me.txt_sh_sh.Name = "txt_sh_sh"
        Me.txt_sh_sh.Size = New System.Drawing.Size(190, 24)
        Me.txt_sh_sh.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(700, 111)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "کد ملی:"
        '
        'txt_cod_melli
        '
        Me.txt_cod_melli.Location = New System.Drawing.Point(500, 108)
        Me.txt_cod_melli.MaxLength = 15
        Me.txt_cod_melli.Name = "txt_cod_melli"
        Me.txt_cod_melli.Size = New System.Drawing.Size(190, 24)
        Me.txt_cod_melli.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(370, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "شماره حساب قدیم:"
        '
        'txt_old_hesab_no
        '
        Me.txt_old_hesab_no.Location = New System.Drawing.Point(170, 108)
        Me.txt_old_hesab_no.MaxLength = 30
        Me.txt_old_hesab_no.Name = "txt_old_hesab_no"
        Me.txt_old_hesab_no.Size = New System.Drawing.Size(190, 24)
        Me.txt_old_hesab_no.TabIndex = 6
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.Actions_document_save_as_icon
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Location = New System.Drawing.Point(86, 104)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(35, 32)
        Me.btn_save.TabIndex = 7
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'btn_edit
        '
        Me.btn_edit.BackgroundImage = My.Resources.Resources.edit_validated_icon
        Me.btn_edit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_edit.Enabled = False
        Me.btn_edit.Location = New System.Drawing.Point(48, 104)
        Me.btn_edit.Name = "btn_edit"
        Me.btn_edit.Size = New System.Drawing.Size(35, 32)
        Me.btn_edit.TabIndex = 8
        Me.btn_edit.UseVisualStyleBackColor = True
        '
        'btn_del
        '
        Me.btn_del.BackgroundImage = My.Resources.Resources.Trash_empty_icon
        Me.btn_del.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_del.Enabled = False
        Me.btn_del.Location = New System.Drawing.Point(10, 104)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(35, 32)
        Me.btn_del.TabIndex = 9
        Me.btn_del.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 145)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(790, 320)
        Me.DataGridView1.TabIndex = 10
        Me.DataGridView1.TabStop = False
        '
        'moshtari
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(810, 475)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_name)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_family)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_pedar)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_sh_sh)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt_cod_melli)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_old_hesab_no)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.btn_edit)
        Me.Controls.Add(Me.btn_del)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "moshtari"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ثبت اعضا"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_family As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_pedar As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_sh_sh As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_cod_melli As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_old_hesab_no As System.Windows.Forms.TextBox
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_edit As System.Windows.Forms.Button
    Friend WithEvents btn_del As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
