<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cheq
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
        Me.combo_noe_cheq = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_sh_cheq = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_bank = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_date_daryaft = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_date_cheq = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_tozihat = New System.Windows.Forms.TextBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_print = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(700, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "نوع چک:"
        '
        'combo_noe_cheq
        '
        Me.combo_noe_cheq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo_noe_cheq.Items.AddRange(New Object() {"دریافتی", "صادره"})
        Me.combo_noe_cheq.Location = New System.Drawing.Point(540, 12)
        Me.combo_noe_cheq.Name = "combo_noe_cheq"
        Me.combo_noe_cheq.Size = New System.Drawing.Size(150, 24)
        Me.combo_noe_cheq.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(420, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "شماره چک:"
        '
        'txt_sh_cheq
        '
        Me.txt_sh_cheq.Location = New System.Drawing.Point(220, 12)
        Me.txt_sh_cheq.MaxLength = 30
        Me.txt_sh_cheq.Name = "txt_sh_cheq"
        Me.txt_sh_cheq.Size = New System.Drawing.Size(190, 24)
        Me.txt_sh_cheq.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(700, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "بانک:"
        '
        'txt_bank
        '
        Me.txt_bank.Location = New System.Drawing.Point(540, 45)
        Me.txt_bank.MaxLength = 50
        Me.txt_bank.Name = "txt_bank"
        Me.txt_bank.Size = New System.Drawing.Size(150, 24)
        Me.txt_bank.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(420, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "تاریخ دریافت:"
        '
        'txt_date_daryaft
        '
        Me.txt_date_daryaft.Location = New System.Drawing.Point(300, 45)
        Me.txt_date_daryaft.Mask = "0000/00/00"
        Me.txt_date_daryaft.Name = "txt_date_daryaft"
        Me.txt_date_daryaft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date_daryaft.Size = New System.Drawing.Size(110, 24)
        Me.txt_date_daryaft.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(700, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "تاریخ چک:"
        '
        'txt_date_cheq
        '
        Me.txt_date_cheq.Location = New System.Drawing.Point(580, 78)
        Me.txt_date_cheq.Mask = "0000/00/00"
        Me.txt_date_cheq.Name = "txt_date_cheq"
        Me.txt_date_cheq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date_cheq.Size = New System.Drawing.Size(110, 24)
        Me.txt_date_cheq.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(420, 81)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "مبلغ:"
        '
        'txt_mablagh
        '
        Me.txt_mablagh.Location = New System.Drawing.Point(220, 78)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(190, 24)
        Me.txt_mablagh.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(700, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 17)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "توضیحات:"
        '
        'txt_tozihat
        '
        Me.txt_tozihat.Location = New System.Drawing.Point(220, 111)
        Me.txt_tozihat.MaxLength = 50
        Me.txt_tozihat.Name = "txt_tozihat"
        Me.txt_tozihat.Size = New System.Drawing.Size(470, 24)
        Me.txt_tozihat.TabIndex = 13
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.Actions_document_save_as_icon
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Location = New System.Drawing.Point(655, 142)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(35, 32)
        Me.btn_save.TabIndex = 14
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'btn_print
        '
        Me.btn_print.Location = New System.Drawing.Point(500, 142)
        Me.btn_print.Name = "btn_print"
        Me.btn_print.Size = New System.Drawing.Size(150, 32)
        Me.btn_print.TabIndex = 15
        Me.btn_print.Text = "چاپ رسید چک"
        Me.btn_print.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 182)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(800, 268)
        Me.DataGridView1.TabIndex = 16
        '
        'cheq
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(820, 460)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btn_print)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.txt_tozihat)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt_date_cheq)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_date_daryaft)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_bank)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_sh_cheq)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.combo_noe_cheq)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "cheq"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "چک های دریافتی و صادره"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents combo_noe_cheq As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_sh_cheq As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_bank As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_date_daryaft As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_date_cheq As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_print As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
