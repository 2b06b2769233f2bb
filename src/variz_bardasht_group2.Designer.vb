<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class variz_bardasht_group2
    Inherits gharzolhasane.variz_bardasht_group

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'variz_bardasht_group2
        '
        Me.Name = "variz_bardasht_group2"
        Me.Text = "واریز و برداشت گروهی با مبلغ پیش فرض"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
