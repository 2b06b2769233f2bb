<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Z_active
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
        Me.components = New System.ComponentModel.Container()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txt_bank = New System.Windows.Forms.TextBox()
        Me.txt_shobe = New System.Windows.Forms.TextBox()
        Me.txt_sh_hesab = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.btn_select = New System.Windows.Forms.Button()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_bank
        '
        Me.txt_bank.Location = New System.Drawing.Point(594, 34)
        Me.txt_bank.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_bank.Name = "txt_bank"
        Me.txt_bank.Size = New System.Drawing.Size(101, 23)
        Me.txt_bank.TabIndex = 0
        '
        'txt_shobe
        '
        Me.txt_shobe.Location = New System.Drawing.Point(456, 34)
        Me.txt_shobe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_shobe.Name = "txt_shobe"
        Me.txt_shobe.Size = New System.Drawing.Size(135, 23)
        Me.txt_shobe.TabIndex = 1
        '
        'txt_sh_hesab
        '
        Me.txt_sh_hesab.Location = New System.Drawing.Point(240, 34)
        Me.txt_sh_hesab.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_sh_hesab.Name = "txt_sh_hesab"
        Me.txt_sh_hesab.Size = New System.Drawing.Size(132, 23)
        Me.txt_sh_hesab.TabIndex = 2
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(9, 66)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(728, 264)
        Me.DataGridView1.TabIndex = 3
        '
        'btn_select
        '
        Me.btn_select.Location = New System.Drawing.Point(12, 29)
        Me.btn_select.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_select.Name = "btn_select"
        Me.btn_select.Size = New System.Drawing.Size(87, 28)
        Me.btn_select.TabIndex = 4
        Me.btn_select.Text = "انتخاب"
        Me.btn_select.UseVisualStyleBackColor = True
        '
        'hesab_find
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 338)
        Me.Controls.Add(Me.btn_select)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txt_sh_hesab)
        Me.Controls.Add(Me.txt_shobe)
        Me.Controls.Add(Me.txt_bank)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "hesab_find"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "انتخاب حساب از لیست"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents txt_bank As System.Windows.Forms.TextBox
    Friend WithEvents txt_shobe As System.Windows.Forms.TextBox
    Friend WithEvents txt_sh_hesab As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btn_select As System.Windows.Forms.Button
End Class
