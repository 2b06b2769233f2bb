<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sood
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_date = New System.Windows.Forms.MaskedTextBox()
        Me.btn_mohasebe = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_tozihat = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_jam = New System.Windows.Forms.Label()
        Me.btn_save = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(600, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 23)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "مبلغ کل سود:"
        '
        'txt_mablagh
        '
        Me.txt_mablagh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txt_mablagh.Location = New System.Drawing.Point(440, 9)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(150, 30)
        Me.txt_mablagh.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(390, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 23)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "تاریخ:"
        '
        'lbl_date
        '
        Me.lbl_date.Location = New System.Drawing.Point(290, 9)
        Me.lbl_date.Mask = "0000/00/00"
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_date.Size = New System.Drawing.Size(95, 30)
        Me.lbl_date.TabIndex = 3
        Me.lbl_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn_mohasebe
        '
        Me.btn_mohasebe.Location = New System.Drawing.Point(12, 9)
        Me.btn_mohasebe.Name = "btn_mohasebe"
        Me.btn_mohasebe.Size = New System.Drawing.Size(150, 30)
        Me.btn_mohasebe.TabIndex = 4
        Me.btn_mohasebe.Text = "محاسبه سهم ها"
        Me.btn_mohasebe.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(610, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 23)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "توضیحات:"
        '
        'txt_tozihat
        '
        Me.txt_tozihat.Location = New System.Drawing.Point(60, 46)
        Me.txt_tozihat.MaxLength = 130
        Me.txt_tozihat.Name = "txt_tozihat"
        Me.txt_tozihat.Size = New System.Drawing.Size(540, 30)
        Me.txt_tozihat.TabIndex = 6
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 85)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(676, 280)
        Me.DataGridView1.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(610, 380)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "جمع سهم ها:"
        '
        'lbl_jam
        '
        Me.lbl_jam.Location = New System.Drawing.Point(450, 380)
        Me.lbl_jam.Name = "lbl_jam"
        Me.lbl_jam.Size = New System.Drawing.Size(150, 23)
        Me.lbl_jam.TabIndex = 9
        Me.lbl_jam.Text = "0"
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.Actions_document_save_as_icon
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Location = New System.Drawing.Point(12, 375)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(35, 33)
        Me.btn_save.TabIndex = 10
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'sood
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(700, 420)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.lbl_jam)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txt_tozihat)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btn_mohasebe)
        Me.Controls.Add(Me.lbl_date)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Controls.Add(Me.Label6)
        Me.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "sood"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تسهیم سود بین حساب ها"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btn_mohasebe As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_jam As System.Windows.Forms.Label
    Friend WithEvents btn_save As System.Windows.Forms.Button
End Class
