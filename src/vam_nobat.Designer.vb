<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vam_nobat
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
        Me.lbl_moshtari_id = New System.Windows.Forms.Label()
        Me.lbl_moshtari_moshakhasat = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_nobat = New System.Windows.Forms.Label()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_del = New System.Windows.Forms.Button()
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_search
        '
        Me.btn_search.Location = New System.Drawing.Point(400, 10)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(110, 30)
        Me.btn_search.TabIndex = 0
        Me.btn_search.Text = "انتخاب عضو"
        Me.btn_search.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(420, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "شماره عضو:"
        '
        'lbl_moshtari_id
        '
        Me.lbl_moshtari_id.AutoSize = True
        Me.lbl_moshtari_id.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_moshtari_id.ForeColor = System.Drawing.Color.Navy
        Me.lbl_moshtari_id.Location = New System.Drawing.Point(340, 50)
        Me.lbl_moshtari_id.Name = "lbl_moshtari_id"
        Me.lbl_moshtari_id.Text = "-"
        '
        'lbl_moshtari_moshakhasat
        '
        Me.lbl_moshtari_moshakhasat.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_moshtari_moshakhasat.ForeColor = System.Drawing.Color.Navy
        Me.lbl_moshtari_moshakhasat.Location = New System.Drawing.Point(10, 80)
        Me.lbl_moshtari_moshakhasat.Name = "lbl_moshtari_moshakhasat"
        Me.lbl_moshtari_moshakhasat.Size = New System.Drawing.Size(500, 24)
        Me.lbl_moshtari_moshakhasat.Text = "-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(460, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "نوبت:"
        '
        'lbl_nobat
        '
        Me.lbl_nobat.AutoSize = True
        Me.lbl_nobat.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_nobat.ForeColor = System.Drawing.Color.Navy
        Me.lbl_nobat.Location = New System.Drawing.Point(380, 118)
        Me.lbl_nobat.Name = "lbl_nobat"
        Me.lbl_nobat.Text = "1"
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.Actions_document_save_as_icon
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Enabled = False
        Me.btn_save.Location = New System.Drawing.Point(48, 111)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(35, 32)
        Me.btn_save.TabIndex = 2
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'btn_del
        '
        Me.btn_del.BackgroundImage = My.Resources.Resources.Trash_empty_icon
        Me.btn_del.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_del.Enabled = False
        Me.btn_del.Location = New System.Drawing.Point(10, 111)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(35, 32)
        Me.btn_del.TabIndex = 3
        Me.btn_del.UseVisualStyleBackColor = True
        '
        'lbl_id
        '
        Me.lbl_id.AutoSize = True
        Me.lbl_id.Location = New System.Drawing.Point(10, 50)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Text = "-"
        Me.lbl_id.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 150)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(500, 200)
        Me.DataGridView1.TabIndex = 4
        Me.DataGridView1.TabStop = False
        '
        'vam_nobat
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(520, 360)
        Me.Controls.Add(Me.btn_search)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_moshtari_id)
        Me.Controls.Add(Me.lbl_moshtari_moshakhasat)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_nobat)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.btn_del)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "vam_nobat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "نوبت دهی وام"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_moshtari_id As System.Windows.Forms.Label
    Friend WithEvents lbl_moshtari_moshakhasat As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_nobat As System.Windows.Forms.Label
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_del As System.Windows.Forms.Button
    Friend WithEvents lbl_id As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
