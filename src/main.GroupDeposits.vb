' Two menu-item handlers each display a form, variz_bardasht_group or variz_bardasht_group2, and
' give it focus.
Partial Public Class main
    Inherits System.Windows.Forms.Form

    Private Sub بصورتگروهیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بصورتگروهیToolStripMenuItem.Click
        variz_bardasht_group.Show()
        ' Focus follows Show so the displayed form takes input focus straight away.
        variz_bardasht_group.Focus()
    End Sub
    ''' <summary>
    ''' Same Show-then-Focus order as the handler above, applied to the second form.
    ''' </summary>
    Private Sub گروهیبامبلغپیشفرضToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گروهیبامبلغپیشفرضToolStripMenuItem.Click
        variz_bardasht_group2.Show()
        variz_bardasht_group2.Focus()
    End Sub
End Class
