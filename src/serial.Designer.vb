<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class serial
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
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txt_bank_name = New System.Windows.Forms.TextBox()
        Me.txt_shobe = New System.Windows.Forms.TextBox()
        Me.txt_cod_shobe = New System.Windows.Forms.TextBox()
        Me.txt_address = New System.Windows.Forms.TextBox()
        Me.btn_select = New System.Windows.Forms.Button()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(9, 85)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridView1.RowHeadersWidth = 30
        Me.DataGridView1.Size = New System.Drawing.Size(724, 223)
        Me.DataGridView1.TabIndex = 0
        '
        'txt_bank_name
        '
        Me.txt_bank_name.Location = New System.Drawing.Point(622, 54)
        Me.txt_bank_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_bank_name.Name = "txt_bank_name"
        Me.txt_bank_name.Size = New System.Drawing.Size(76, 23)
        Me.txt_bank_name.TabIndex = 1
        '
        'txt_shobe
        '
        Me.txt_shobe.Location = New System.Drawing.Point(456, 54)
        Me.txt_shobe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_shobe.Name = "txt_shobe"
        Me.txt_shobe.Size = New System.Drawing.Size(165, 23)
        Me.txt_shobe.TabIndex = 2
        '
        'txt_cod_shobe
        '
        Me.txt_cod_shobe.Location = New System.Drawing.Point(373, 54)
        Me.txt_cod_shobe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_cod_shobe.Name = "txt_cod_shobe"
        Me.txt_cod_shobe.Size = New System.Drawing.Size(82, 23)
        Me.txt_cod_shobe.TabIndex = 3
        '
        'txt_address
        '
        Me.txt_address.Location = New System.Drawing.Point(185, 54)
        Me.txt_address.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_address.Name = "txt_address"
        Me.txt_address.Size = New System.Drawing.Size(187, 23)
        Me.txt_address.TabIndex = 4
        '
        'btn_select
        '
        Me.btn_select.Location = New System.Drawing.Point(9, 12)
        Me.btn_select.Name = "btn_select"
        Me.btn_select.Size = New System.Drawing.Size(80, 30)
        Me.btn_select.TabIndex = 6
        Me.btn_select.Text = "انتخاب"
        Me.btn_select.UseVisualStyleBackColor = True
        '
        'serial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 322)
        Me.Controls.Add(Me.btn_select)
        Me.Controls.Add(Me.txt_address)
        Me.Controls.Add(Me.txt_cod_shobe)
        Me.Controls.Add(Me.txt_shobe)
        Me.Controls.Add(Me.txt_bank_name)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "bank_find"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "انتخاب بانک از لیست"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_bank_name As System.Windows.Forms.TextBox
    Friend WithEvents txt_shobe As System.Windows.Forms.TextBox
    Friend WithEvents txt_cod_shobe As System.Windows.Forms.TextBox
    Friend WithEvents txt_address As System.Windows.Forms.TextBox
    Friend WithEvents btn_select As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
End Class
