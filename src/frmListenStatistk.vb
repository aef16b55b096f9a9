''' <summary>
''' Main menu window that opens the program's other forms. Each button's Click handler shows another
''' form modelessly through its VB default instance, so this form holds no data of its own. Paired
''' pointer handlers on each button show a label while the pointer is over it and hide it on leave;
''' the label's visibility is the only state these handlers change. Two menu items close things: one
''' closes only this form, the other stops the whole program at once.
''' </summary>
Public Class frmListenStatistk
    ''' <summary>
    ''' End halts the process immediately, so other open forms get no FormClosing or FormClosed
    ''' events and any unsaved input in them is lost.
    ''' </summary>
    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub BtmMitglieder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmMitglieder.Click
        ' Show on the default instance is modeless and reuses one instance, so clicking again
        ' while that window is open does not create a second copy.
        frmMitglieder.Show()

    End Sub

    Private Sub BtmProzDurch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmProzDurch.Click
        frmJahresdurchschnitt.Show()
    End Sub

    ''' <summary>
    ''' Unlike the End item above, Close goes through this form's normal closing events and leaves
    ''' the decision on whether the application exits to the project's shutdown setting.
    ''' </summary>
    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests on the button for a moment, so the label
    ''' appears with a short delay, and MouseLeave hides it again.
    ''' </summary>
    Private Sub BtmMitglieder_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmMitglieder.MouseHover
        lblMitglidlist.Visible = True
    End Sub

    Private Sub BtmMitglieder_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmMitglieder.MouseLeave
        lblMitglidlist.Visible = False
    End Sub

    Private Sub BtmClubverwaltung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmClubverwaltung.Click
        frmVerwaltung.Show()
    End Sub

    Private Sub BtmClubverwaltung_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmClubverwaltung.MouseHover
        lblClubverwaltung.Visible = True
    End Sub

    Private Sub BtmClubverwaltung_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmClubverwaltung.MouseLeave
        lblClubverwaltung.Visible = False
    End Sub

    Private Sub BtmProzDurch_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmProzDurch.MouseHover
        lblProzDurch.Visible = True
    End Sub

    Private Sub BtmProzDurch_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmProzDurch.MouseLeave
        lblProzDurch.Visible = False
    End Sub

    Private Sub BtmArchiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmArchiv.Click
        frmArchiv.Show()
    End Sub

    Private Sub BtmArchiv_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmArchiv.MouseHover
        lblArchiv.Visible = True
    End Sub

    Private Sub BtmArchiv_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmArchiv.MouseLeave
        lblArchiv.Visible = False
    End Sub

    Private Sub BtmCPSammler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmCPSammler.Click
        frmClubpunktsammler.Show()
    End Sub

    Private Sub BtmCPSammler_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmCPSammler.MouseHover
        lblCPList.Visible = True
    End Sub

    Private Sub BtmCPSammler_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmCPSammler.MouseLeave
        lblCPList.Visible = False
    End Sub

    Private Sub BtmLaufKarten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmLaufKarten.Click
        frmLaufkartenPaar.Show()
    End Sub

    ''' <summary>
    ''' The three run-card buttons show their labels from MouseMove instead of MouseHover, so the
    ''' label appears on the first pointer movement over the button with no delay; each MouseLeave
    ''' hides its label.
    ''' </summary>
    Private Sub BtmLaufKarten_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmLaufKarten.MouseLeave
        lblLaufkarten.Visible = False
    End Sub

    Private Sub BtmLaufKarten_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtmLaufKarten.MouseMove
        lblLaufkarten.Visible = True
    End Sub

    Private Sub BtmLaukartTeam_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmLaukartTeam.MouseLeave
        lblLauKartTeam.Visible = False
    End Sub

    Private Sub BtmLaukartTeam_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtmLaukartTeam.MouseMove
        lblLauKartTeam.Visible = True
    End Sub

    Private Sub BtmLauKartIndi_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmLauKartIndi.MouseLeave
        lblLaufKaIndi.Visible = False
    End Sub

    Private Sub BtmLauKartIndi_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtmLauKartIndi.MouseMove
        lblLaufKaIndi.Visible = True
    End Sub

    ''' <summary>
    ''' This button opens no form; it only shows a modal message box with the critical icon.
    ''' </summary>
    Private Sub BtmLaukartTeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmLaukartTeam.Click
        MsgBox("Noch nicht bearbeitet", MsgBoxStyle.Critical)
    End Sub

    Private Sub BtmLauKartIndi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmLauKartIndi.Click
        frmIndiLaufkarten.Show()
    End Sub
End Class
