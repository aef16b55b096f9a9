Partial Public Class frmIndiLaufkarten
    Inherits System.Windows.Forms.Form

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        ' Close raises FormClosing for this form only, so a handler can still cancel it, and the
        ' rest of the program keeps running.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The End statement stops the whole program at once, not just this form. The FormClosing and
    ''' FormClosed events of open forms are not raised, and any work left in them does not run.
    ''' </summary>
    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Load runs once, before the form is first shown, so the settings made here are in place by
    ''' the time the user sees the screen.
    ''' </summary>
    Private Sub frmIndiLaufkarten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This caption replaces any title set in the designer.
        Text = "Laufkarten für ein Individualturnier bearbeiten"
        ' The hint label starts hidden each time this screen opens, whatever the designer sets for
        ' it.
        Me.lblLaukartHinw.Visible = False

        ' The tournament list opens as soon as the screen loads, because the user has to pick a
        ' tournament before printing cards.
        CBTurAuswahl.DroppedDown = True
        CBTurAuswahl.Focus()

    End Sub

End Class
