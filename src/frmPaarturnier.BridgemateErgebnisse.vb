Imports System.IO

Partial Public Class frmPaarturnier
    Inherits System.Windows.Forms.Form

    'Windows Form-Designer erforderlich

    Private Sub BtmBMDatVorh_Click(sender As System.Object, e As System.EventArgs) Handles BtmBMDatVorh.Click                                                                                      'Bei Knopfdruck soll die Datei des Turnieres geöffnet werden
        ' LW is joined without a separator, so it must end with a backslash. An empty tournament
        ' name looks for a file named only ".bws".
        Dat = New FileInfo(LW + "Alles Bridge 2.0\Datenbank\" + TBTurNam.Text + ".bws")                                                                                                                   'Pfad der Datei wird definiert

        ' Only the file's existence is checked here; its results are then brought into the boards.
        If Dat.Exists = True Then                                                                                                                                                                         'Wenn es die Datei giebt
            ' StaPa is set to 2 (results mode) before the scoring window is shown.
            StaPa = 2                                                                                              'Status weiss als nser man dass ein Ergebnis geöffnet werden soll
            frmBridgemate.ErgebnisseInDieBoardsUebertragen()                                                      'die Ergebnisse der Bridgemates in die Boards übertragen (ohne Load)
            ' The scoring window reads this window's fields, so this window is hidden, not closed.
            frmScoren.Show()                                                                                                                                                                              'soll das "scoren-set-kontort" aufgemacht werden
            Me.Hide()                                                                                                                                                                                     'Dieses Fenster verstecken
        Else                                                                                                                                                                                              'wenn es sie aber nicht giebt
            MsgBox("Für dieses Turnier sind keine Ergebnisse vorhanden!", vbCritical)                                                                                                                     'soll eine Fehlermeldung erscheinen
        End If
    End Sub
End Class
