<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rep_list_hesab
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.list_hesabBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New gharzolhasane.DataSet1()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.list_hesabTableAdapter = New gharzolhasane.DataSet1TableAdapters.list_hesabTableAdapter()
        Me.Combo_noe_hesab = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MySettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.list_hesabBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MySettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'list_hesabBindingSource
        '
        Me.list_hesabBindingSource.DataMember = "list_hesab"
        Me.list_hesabBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.list_hesabBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.MySettingsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "gharzolhasane.rep_list_hesab.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 36)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1012, 420)
        Me.ReportViewer1.TabIndex = 0
        '
        'list_hesabTableAdapter
        '
        Me.list_hesabTableAdapter.ClearBeforeFill = True
        '
        'Combo_noe_hesab
        '
        Me.Combo_noe_hesab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_noe_hesab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_noe_hesab.Enabled = False
        Me.Combo_noe_hesab.FormattingEnabled = True
        Me.Combo_noe_hesab.Items.AddRange(New Object() {"پس انداز", "پس انداز ویژه", "پس انداز قرض الحسنه", "جاری", "کوتاه مدت", "بلند مدت 1 ساله", "بلند مدت 2 ساله", "بلند مدت 3 ساله", "بلند مدت 5 ساله"})
        Me.Combo_noe_hesab.Location = New System.Drawing.Point(733, 5)
        Me.Combo_noe_hesab.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_noe_hesab.Name = "Combo_noe_hesab"
        Me.Combo_noe_hesab.Size = New System.Drawing.Size(175, 24)
        Me.Combo_noe_hesab.TabIndex = 25
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(913, 7)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox1.Size = New System.Drawing.Size(88, 21)
        Me.CheckBox1.TabIndex = 26
        Me.CheckBox1.Text = "نوع حساب"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(601, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 27)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "نمایش"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MySettingsBindingSource
        '
        Me.MySettingsBindingSource.DataSource = GetType(System.Configuration.ApplicationSettingsBase)
        '
        'rep_list_hesab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1013, 459)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Combo_noe_hesab)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "rep_list_hesab"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "لیست حساب های اعضا"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.list_hesabBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MySettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents list_hesabBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As gharzolhasane.DataSet1
    Friend WithEvents MySettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents list_hesabTableAdapter As gharzolhasane.DataSet1TableAdapters.list_hesabTableAdapter
    Friend WithEvents Combo_noe_hesab As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
