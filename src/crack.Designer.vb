<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class crack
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
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.txt_family = New System.Windows.Forms.TextBox()
        Me.txt_tozihat = New System.Windows.Forms.TextBox()
        Me.btn_select = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_name
        '
        Me.txt_name.Location = New System.Drawing.Point(472, 56)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(117, 23)
        Me.txt_name.TabIndex = 0
        '
        'txt_family
        '
        Me.txt_family.Location = New System.Drawing.Point(326, 56)
        Me.txt_family.Name = "txt_family"
        Me.txt_family.Size = New System.Drawing.Size(142, 23)
        Me.txt_family.TabIndex = 1
        '
        'txt_tozihat
        '
        Me.txt_tozihat.Location = New System.Drawing.Point(12, 56)
        Me.txt_tozihat.Name = "txt_tozihat"
        Me.txt_tozihat.Size = New System.Drawing.Size(219, 23)
        Me.txt_tozihat.TabIndex = 3
        '
        'btn_select
        '
        Me.btn_select.Location = New System.Drawing.Point(12, 12)
        Me.btn_select.Name = "btn_select"
        Me.btn_select.Size = New System.Drawing.Size(75, 23)
        Me.btn_select.TabIndex = 4
        Me.btn_select.Text = "انتخاب"
        Me.btn_select.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 85)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(676, 261)
        Me.DataGridView1.TabIndex = 5
        '
        'moshtari_find
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 352)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btn_select)
        Me.Controls.Add(Me.txt_tozihat)
        Me.Controls.Add(Me.txt_family)
        Me.Controls.Add(Me.txt_name)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "moshtari_find"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "انتخاب مشتری از لیست"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_name As System.Windows.Forms.TextBox
    Friend WithEvents txt_family As System.Windows.Forms.TextBox
    Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents btn_select As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
End Class
