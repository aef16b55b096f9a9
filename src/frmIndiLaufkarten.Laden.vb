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

    ''' <summary>
    ''' Baut LK aus Spielern und Runden der Auswahl und holt den Tischlauf dazu nach SpiNum.
    ''' </summary>
    Sub TischLaufNachRundenSortiertIndi()
        LK = "I" & CInt(lblAnzSpieler.Text) & CInt(lblAnzRunden.Text)
        SpiNum = IndiTischlauf.TischlaufErstellen(LK)
    End Sub

    ''' <summary>
    ''' Schreibt die Spieler, die in der ersten Runde aussetzen, nach te() und zeigt sie an; ihre
    ''' Laufkarten druckt "nach Tischen" nach den Tischseiten.
    ''' </summary>
    Sub AussetzenErstLetzt()
        TischLaufNachRundenSortiertIndi()
        ReDim te(dx - 1)
        Dim k As Integer = 0
        For Spieler = 1 To CInt(lblAnzSpieler.Text)
            Dim Sitzt As Boolean = False
            For i As Integer = 0 To SpiNum.Length / 7 - 1
                For j = 2 To 5
                    If SpiNum(i, 0) = 1 And SpiNum(i, j) = Spieler Then Sitzt = True
                Next
            Next
            If Not Sitzt Then
                te(k) = Spieler
                k = k + 1
            End If
        Next
        lblLaukartHinw.Text = "In der 1. Runde setzen aus: " & String.Join(", ", te)
        lblLaufkartHinw2.Text = "Ihre Laufkarten folgen den Tischen."
        lblLaukartHinw.Visible = True
        lblLaufkartHinw2.Visible = True
    End Sub

End Class
