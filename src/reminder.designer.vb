<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class reminder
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btn_del = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.txt_date_start = New System.Windows.Forms.MaskedTextBox()
        Me.txt_mozoo = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txt_date_end = New System.Windows.Forms.MaskedTextBox()
        Me.lbl_id = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_del
        '
        Me.btn_del.BackgroundImage = My.Resources.Resources.Trash_empty_icon
        Me.btn_del.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_del.Location = New System.Drawing.Point(4, 6)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(35, 32)
        Me.btn_del.TabIndex = 14
        Me.btn_del.UseVisualStyleBackColor = True
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.Actions_document_save_as_icon
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Location = New System.Drawing.Point(38, 6)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(35, 32)
        Me.btn_save.TabIndex = 13
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'txt_date_start
        '
        Me.txt_date_start.Location = New System.Drawing.Point(202, 13)
        Me.txt_date_start.Mask = "0000/00/00"
        Me.txt_date_start.Name = "txt_date_start"
        Me.txt_date_start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date_start.Size = New System.Drawing.Size(103, 24)
        Me.txt_date_start.TabIndex = 11
        Me.txt_date_start.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_mozoo
        '
        Me.txt_mozoo.Location = New System.Drawing.Point(309, 13)
        Me.txt_mozoo.MaxLength = 150
        Me.txt_mozoo.Name = "txt_mozoo"
        Me.txt_mozoo.Size = New System.Drawing.Size(451, 24)
        Me.txt_mozoo.TabIndex = 9
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(4, 39)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(801, 321)
        Me.DataGridView1.TabIndex = 8
        Me.DataGridView1.TabStop = False
        '
        'txt_date_end
        '
        Me.txt_date_end.Location = New System.Drawing.Point(79, 13)
        Me.txt_date_end.Mask = "0000/00/00"
        Me.txt_date_end.Name = "txt_date_end"
        Me.txt_date_end.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date_end.Size = New System.Drawing.Size(119, 24)
        Me.txt_date_end.TabIndex = 12
        Me.txt_date_end.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_id
        '
        Me.lbl_id.AutoSize = True
        Me.lbl_id.Location = New System.Drawing.Point(775, 18)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(32, 17)
        Me.lbl_id.TabIndex = 17
        Me.lbl_id.Text = "000"
        '
        'reminder
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(809, 362)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.txt_date_end)
        Me.Controls.Add(Me.btn_del)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.txt_date_start)
        Me.Controls.Add(Me.txt_mozoo)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.MaximumSize = New System.Drawing.Size(825, 401)
        Me.MinimumSize = New System.Drawing.Size(825, 401)
        Me.Name = "reminder"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "یادآوری"
        Me.TopMost = True
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_del As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents txt_date_start As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_mozoo As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txt_date_end As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lbl_id As System.Windows.Forms.Label
End Class
