<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class banks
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
        Me.txt_bank_name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_bank_hesab_no = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.btn_new = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_del = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(520, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "نام بانک:"
        '
        'txt_bank_name
        '
        Me.txt_bank_name.Location = New System.Drawing.Point(310, 9)
        Me.txt_bank_name.MaxLength = 90
        Me.txt_bank_name.Name = "txt_bank_name"
        Me.txt_bank_name.Size = New System.Drawing.Size(200, 30)
        Me.txt_bank_name.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(220, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "شماره حساب:"
        '
        'txt_bank_hesab_no
        '
        Me.txt_bank_hesab_no.Location = New System.Drawing.Point(12, 9)
        Me.txt_bank_hesab_no.MaxLength = 50
        Me.txt_bank_hesab_no.Name = "txt_bank_hesab_no"
        Me.txt_bank_hesab_no.Size = New System.Drawing.Size(200, 30)
        Me.txt_bank_hesab_no.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(520, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 23)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "شناسه:"
        '
        'lbl_id
        '
        Me.lbl_id.Location = New System.Drawing.Point(450, 49)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(60, 23)
        Me.lbl_id.TabIndex = 5
        Me.lbl_id.Text = ""
        '
        'btn_new
        '
        Me.btn_new.Location = New System.Drawing.Point(100, 45)
        Me.btn_new.Name = "btn_new"
        Me.btn_new.Size = New System.Drawing.Size(80, 30)
        Me.btn_new.TabIndex = 6
        Me.btn_new.Text = "جدید"
        Me.btn_new.UseVisualStyleBackColor = True
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.Actions_document_save_as_icon
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Location = New System.Drawing.Point(56, 43)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(35, 33)
        Me.btn_save.TabIndex = 7
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'btn_del
        '
        Me.btn_del.BackgroundImage = My.Resources.Resources.Trash_empty_icon
        Me.btn_del.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_del.Location = New System.Drawing.Point(12, 43)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(35, 33)
        Me.btn_del.TabIndex = 8
        Me.btn_del.UseVisualStyleBackColor = True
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
        Me.DataGridView1.Size = New System.Drawing.Size(576, 265)
        Me.DataGridView1.TabIndex = 9
        '
        'banks
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(600, 360)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btn_del)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.btn_new)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_bank_hesab_no)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_bank_name)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("IRANSans", 8.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "banks"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "معرفی حساب های بانکی صندوق"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_bank_name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_bank_hesab_no As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents btn_new As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_del As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
