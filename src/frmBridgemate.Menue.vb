' Handles the menu bar's two items: one closes only this form, while the other stops the whole
' program.
Partial Public Class frmBridgemate
    Inherits System.Windows.Forms.Form

#Region "Menüleiste"

    Private Sub SeiteSchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeiteSchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' End halts the entire process at once instead of closing forms one by one.
    ''' </summary>
    Private Sub ProgrammBeendeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendeToolStripMenuItem.Click
        End
    End Sub

#End Region

End Class
