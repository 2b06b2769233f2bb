<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ghore_keshi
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LBL_ID = New System.Windows.Forms.Label()
        Me.LBL_COD_MELLI = New System.Windows.Forms.Label()
        Me.LBL_PEDAR = New System.Windows.Forms.Label()
        Me.LBL_NAME = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(0, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(550, 100)
        Me.Panel1.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.BackgroundImage = Global.gharzolhasane.My.Resources.Resources.btn_3
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(335, 49)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(210, 30)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "ویرایش لیست قرعه کشی"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(568, 60)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(251, 113)
        Me.DataGridView1.TabIndex = 4
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.gharzolhasane.My.Resources.Resources.ajout_et_suppression_de_materiel_baggs_icon
        Me.PictureBox1.Location = New System.Drawing.Point(3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 97)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(335, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(210, 30)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "ایجاد مرحله جدید"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(298, 187)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(210, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "لیست برنده شدگان قرعه کشی"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.LBL_ID)
        Me.GroupBox1.Controls.Add(Me.LBL_COD_MELLI)
        Me.GroupBox1.Controls.Add(Me.LBL_PEDAR)
        Me.GroupBox1.Controls.Add(Me.LBL_NAME)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(247, 127)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "  مشخصات فرد برنده  "
        '
        'LBL_ID
        '
        Me.LBL_ID.ForeColor = System.Drawing.Color.Teal
        Me.LBL_ID.Location = New System.Drawing.Point(7, 22)
        Me.LBL_ID.Name = "LBL_ID"
        Me.LBL_ID.Size = New System.Drawing.Size(228, 24)
        Me.LBL_ID.TabIndex = 7
        Me.LBL_ID.Text = "***********************"
        Me.LBL_ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_COD_MELLI
        '
        Me.LBL_COD_MELLI.ForeColor = System.Drawing.Color.Teal
        Me.LBL_COD_MELLI.Location = New System.Drawing.Point(7, 98)
        Me.LBL_COD_MELLI.Name = "LBL_COD_MELLI"
        Me.LBL_COD_MELLI.Size = New System.Drawing.Size(228, 24)
        Me.LBL_COD_MELLI.TabIndex = 6
        Me.LBL_COD_MELLI.Text = "***********************"
        Me.LBL_COD_MELLI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_PEDAR
        '
        Me.LBL_PEDAR.ForeColor = System.Drawing.Color.Teal
        Me.LBL_PEDAR.Location = New System.Drawing.Point(7, 72)
        Me.LBL_PEDAR.Name = "LBL_PEDAR"
        Me.LBL_PEDAR.Size = New System.Drawing.Size(228, 24)
        Me.LBL_PEDAR.TabIndex = 5
        Me.LBL_PEDAR.Text = "***********************"
        Me.LBL_PEDAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_NAME
        '
        Me.LBL_NAME.ForeColor = System.Drawing.Color.Teal
        Me.LBL_NAME.Location = New System.Drawing.Point(7, 46)
        Me.LBL_NAME.Name = "LBL_NAME"
        Me.LBL_NAME.Size = New System.Drawing.Size(228, 24)
        Me.LBL_NAME.TabIndex = 4
        Me.LBL_NAME.Text = "***********************"
        Me.LBL_NAME.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.BackgroundImage = Global.gharzolhasane.My.Resources.Resources.btn_1
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(272, 129)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(264, 49)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "انجام قرعه کشی و مشاهده فرد برنده"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ghore_keshi
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(549, 233)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("IRANSans", 8.0!, System.Drawing.FontStyle.Regular)
        Me.MaximumSize = New System.Drawing.Size(565, 272)
        Me.MinimumSize = New System.Drawing.Size(565, 272)
        Me.Name = "ghore_keshi"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "قرعه کشی"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LBL_ID As System.Windows.Forms.Label
    Friend WithEvents LBL_COD_MELLI As System.Windows.Forms.Label
    Friend WithEvents LBL_PEDAR As System.Windows.Forms.Label
    Friend WithEvents LBL_NAME As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
