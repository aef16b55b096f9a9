' Handles the form's two menu commands: one closes only this form, the other ends the whole
' application at once.
Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Me.Close raises the form's closing events, so a handler there can still cancel it.
    ''' </summary>
    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the process immediately, without raising closing events or running pending Finally
    ''' blocks.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        End
    End Sub

End Class
