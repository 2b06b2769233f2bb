<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rep_taraz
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
		Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
		Me.view_bardasht_hesabBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.DataSet1 = New gharzolhasane.DataSet1()
		Me.view_pardakht_vamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.MySettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
		Me.view_bardasht_hesabTableAdapter = New gharzolhasane.DataSet1TableAdapters.view_bardasht_hesabTableAdapter()
		Me.view_pardakht_vamTableAdapter = New gharzolhasane.DataSet1TableAdapters.view_pardakht_vamTableAdapter()
		CType(Me.view_bardasht_hesabBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.view_pardakht_vamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MySettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'view_bardasht_hesabBindingSource
		'
		Me.view_bardasht_hesabBindingSource.DataMember = "view_bardasht_hesab"
		Me.view_bardasht_hesabBindingSource.DataSource = Me.DataSet1
		'
		'DataSet1
		'
		Me.DataSet1.DataSetName = "DataSet1"
		Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'view_pardakht_vamBindingSource
		'
		Me.view_pardakht_vamBindingSource.DataMember = "view_pardakht_vam"
		Me.view_pardakht_vamBindingSource.DataSource = Me.DataSet1
		'
		'MySettingsBindingSource
		'
		Me.MySettingsBindingSource.DataSource = GetType(System.Configuration.ApplicationSettingsBase)
		'
		'ReportViewer1
		'
		Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.ReportViewer1.DocumentMapWidth = 64
		ReportDataSource1.Name = "DataSet1"
		ReportDataSource1.Value = Me.view_bardasht_hesabBindingSource
		ReportDataSource2.Name = "DataSet2"
		ReportDataSource2.Value = Me.view_pardakht_vamBindingSource
		ReportDataSource3.Name = "DataSet3"
		ReportDataSource3.Value = Me.MySettingsBindingSource
		Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
		Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
		Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
		Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "gharzolhasane.rep_taraz.rdlc"
		Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
		Me.ReportViewer1.Name = "ReportViewer1"
		Me.ReportViewer1.Size = New System.Drawing.Size(711, 374)
		Me.ReportViewer1.TabIndex = 0
		'
		'view_bardasht_hesabTableAdapter
		'
		Me.view_bardasht_hesabTableAdapter.ClearBeforeFill = True
		'
		'view_pardakht_vamTableAdapter
		'
		Me.view_pardakht_vamTableAdapter.ClearBeforeFill = True
		'
		'rep_taraz
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(711, 374)
		Me.Controls.Add(Me.ReportViewer1)
		Me.Name = "rep_taraz"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "تراز صندوق"
		Me.TopMost = True
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me.view_bardasht_hesabBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.view_pardakht_vamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.MySettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
	Friend WithEvents view_bardasht_hesabBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents DataSet1 As gharzolhasane.DataSet1
	Friend WithEvents view_pardakht_vamBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents MySettingsBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents view_bardasht_hesabTableAdapter As gharzolhasane.DataSet1TableAdapters.view_bardasht_hesabTableAdapter
	Friend WithEvents view_pardakht_vamTableAdapter As gharzolhasane.DataSet1TableAdapters.view_pardakht_vamTableAdapter
End Class
