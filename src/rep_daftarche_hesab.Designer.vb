<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rep_daftarche_hesab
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
        Me.tbl_variz_bardashtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New gharzolhasane.DataSet1()
        Me.MySettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tbl_variz_bardashtTableAdapter = New gharzolhasane.DataSet1TableAdapters.tbl_variz_bardashtTableAdapter()
        Me.lbl_moshtari = New System.Windows.Forms.Label()
        Me.LBL_HESAB_NO = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.tbl_variz_bardashtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MySettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbl_variz_bardashtBindingSource
        '
        Me.tbl_variz_bardashtBindingSource.DataMember = "tbl_variz_bardasht"
        Me.tbl_variz_bardashtBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MySettingsBindingSource
        '
        Me.MySettingsBindingSource.DataSource = GetType(System.Configuration.ApplicationSettingsBase)
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.tbl_variz_bardashtBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.MySettingsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "gharzolhasane.rep_daftarche_hesab.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(1, 70)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(4)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(846, 331)
        Me.ReportViewer1.TabIndex = 0
        '
        'tbl_variz_bardashtTableAdapter
        '
        Me.tbl_variz_bardashtTableAdapter.ClearBeforeFill = True
        '
        'lbl_moshtari
        '
        Me.lbl_moshtari.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_moshtari.Location = New System.Drawing.Point(32, 17)
        Me.lbl_moshtari.Name = "lbl_moshtari"
        Me.lbl_moshtari.Size = New System.Drawing.Size(483, 23)
        Me.lbl_moshtari.TabIndex = 14
        '
        'LBL_HESAB_NO
        '
        Me.LBL_HESAB_NO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBL_HESAB_NO.Location = New System.Drawing.Point(521, 17)
        Me.LBL_HESAB_NO.Name = "LBL_HESAB_NO"
        Me.LBL_HESAB_NO.Size = New System.Drawing.Size(144, 23)
        Me.LBL_HESAB_NO.TabIndex = 13
        Me.LBL_HESAB_NO.Text = "0"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = My.Resources.Resources.btn_1
        Me.Button1.Location = New System.Drawing.Point(666, 13)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(169, 30)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "جستجوی حساب"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(126, 27)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "نمایش کل دفترچه"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'rep_daftarche_hesab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(848, 402)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.lbl_moshtari)
        Me.Controls.Add(Me.LBL_HESAB_NO)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "rep_daftarche_hesab"
        Me.Text = "چاپ دفترچه حساب"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.tbl_variz_bardashtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MySettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tbl_variz_bardashtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As gharzolhasane.DataSet1
    Friend WithEvents MySettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbl_variz_bardashtTableAdapter As gharzolhasane.DataSet1TableAdapters.tbl_variz_bardashtTableAdapter
    Friend WithEvents lbl_moshtari As System.Windows.Forms.Label
    Friend WithEvents LBL_HESAB_NO As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
