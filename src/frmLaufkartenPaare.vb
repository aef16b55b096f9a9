' Toggles the help label lblHilfe between shown and hidden, both from the Hilfe menu item and by
' clicking the label itself.
Partial Public Class frmLaufkartenPaar
    Inherits System.Windows.Forms.Form

    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        If lblHilfe.Visible = False Then
            lblHilfe.Visible = True
        Else
            lblHilfe.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A hidden label receives no clicks, so in practice this handler only hides the help text.
    ''' </summary>
    Private Sub lblHilfe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHilfe.Click
        If lblHilfe.Visible = False Then
            lblHilfe.Visible = True
        Else
            lblHilfe.Visible = False
        End If
    End Sub
End Class
