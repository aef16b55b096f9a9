' Handles the extras form's menu and load events: on load it takes LW from frmStart, empties the
' score grid and runs two reset routines, and the menu items close this form, end the program,
' show or hide the help label, or open the board-creation form.
Option Strict On
Partial Public Class frmExtras
    Inherits System.Windows.Forms.Form

    Private Sub SchließenToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles SchließenToolStripMenuItem2.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' End stops the whole application at once, so FormClosing and FormClosed handlers of open
    ''' forms are not raised.
    ''' </summary>
    Private Sub ProgrammBeendenToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem2.Click
        End

    End Sub

    Private Sub frmExtras_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' LW is assigned before the grid is cleared and the reset routines run.
        LW = frmStart.LW
        DGVScoreZet.Rows.Clear()
        Grundlöschungen()
        ZwischenFarbenLöschen()
    End Sub

    Private Sub HilfeToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles HilfeToolStripMenuItem3.Click
        ' The inner check in the Else branch always holds, so each click simply flips the help
        ' label's visibility.
        If lblhilfe.Visible = True Then
            lblhilfe.Visible = False
        Else
            If lblhilfe.Visible = False Then
                lblhilfe.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A hidden label gets no clicks, so in practice this only hides the help.
    ''' </summary>
    Private Sub lblhilfe_Click(sender As System.Object, e As System.EventArgs) Handles lblhilfe.Click

        If lblhilfe.Visible = True Then
            lblhilfe.Visible = False
        Else
            If lblhilfe.Visible = False Then
                lblhilfe.Visible = True
            End If
        End If
    End Sub

    Private Sub BoardsErstellenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BoardsErstellenToolStripMenuItem.Click
        ' Show opens the form without blocking, so this form stays usable.
        frmBoarderstellen.Show()

    End Sub

End Class
