<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cheq_pass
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
        Me.txt_sh_cheq = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.lbl_cheq = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.combo_vaziyat = New System.Windows.Forms.ComboBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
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
        Me.Label1.Text = "شماره چک:"
        '
        'txt_sh_cheq
        '
        Me.txt_sh_cheq.Location = New System.Drawing.Point(500, 12)
        Me.txt_sh_cheq.Name = "txt_sh_cheq"
        Me.txt_sh_cheq.Size = New System.Drawing.Size(190, 24)
        Me.txt_sh_cheq.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(700, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "چک:"
        '
        'lbl_id
        '
        Me.lbl_id.AutoSize = True
        Me.lbl_id.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_id.Location = New System.Drawing.Point(640, 48)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(10, 17)
        Me.lbl_id.TabIndex = 3
        Me.lbl_id.Text = ""
        '
        'lbl_cheq
        '
        Me.lbl_cheq.AutoSize = True
        Me.lbl_cheq.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbl_cheq.Location = New System.Drawing.Point(220, 48)
        Me.lbl_cheq.Name = "lbl_cheq"
        Me.lbl_cheq.Size = New System.Drawing.Size(10, 17)
        Me.lbl_cheq.TabIndex = 4
        Me.lbl_cheq.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(700, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "وضعیت:"
        '
        'combo_vaziyat
        '
        Me.combo_vaziyat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo_vaziyat.Items.AddRange(New Object() {"وصول شده", "پاس شده"})
        Me.combo_vaziyat.Location = New System.Drawing.Point(540, 78)
        Me.combo_vaziyat.Name = "combo_vaziyat"
        Me.combo_vaziyat.Size = New System.Drawing.Size(150, 24)
        Me.combo_vaziyat.TabIndex = 6
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.Actions_document_save_as_icon
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Enabled = False
        Me.btn_save.Location = New System.Drawing.Point(500, 75)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(35, 32)
        Me.btn_save.TabIndex = 7
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 115)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(800, 335)
        Me.DataGridView1.TabIndex = 8
        '
        'cheq_pass
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(820, 460)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.combo_vaziyat)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_cheq)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_sh_cheq)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "cheq_pass"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اعلام وصول و پاس شدن چک"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_sh_cheq As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents lbl_cheq As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents combo_vaziyat As System.Windows.Forms.ComboBox
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
