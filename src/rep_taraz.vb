''' <summary>
''' On load, fills two dataset tables through their table adapters and binds My.Settings before
''' RefreshReport, so the viewer renders that data in full-page print layout with the main form's
''' icon.
''' </summary>
Public Class rep_taraz

	Private Sub rep_taraz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		Me.Icon = main.Icon


		Me.view_bardasht_hesabTableAdapter.Fill(Me.DataSet1.view_bardasht_hesab)
		Me.view_pardakht_vamTableAdapter.Fill(Me.DataSet1.view_pardakht_vam)
		Me.MySettingsBindingSource.DataSource = My.Settings
		Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
		Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
		Me.ReportViewer1.RefreshReport()
	End Sub

End Class
