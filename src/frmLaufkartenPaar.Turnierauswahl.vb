Partial Public Class frmLaufkartenPaar
    Inherits System.Windows.Forms.Form

    'Die Methode startet, wenn der Menüpunkt "Schließen" angeklickt wird.
    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click

        'Das Formular wird geschlossen
        Me.Close()

    End Sub

    'Die Methode startet, wenn der Menüpunkt "Programm beenden" angeklickt wird.
    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click

        'Das Programm wird beendet.
        End

    End Sub

    'Die Methode erstellt eine Übersicht mit allen möglichen Turniergrößen(Tischanzahl, Paaranzahl, Rundenanzahl). 
    Private Sub frmLaufkartenPaar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Das Label "lblMöglTur" wird sichtbar gestellt
        lblMöglTur.Visible = True
        'Der Inhalt der Textboxen wird gelöscht.
        TBAnzBoRu.Text = Nothing
        TBErstLKNum.Text = Nothing
        TBErstLKNum2.Text = Nothing

        'In diesem Array werden alle möglichen Kombinationen gespeichert. Wenn es auch mit anderen Varianten Laufkarten zu erstellen geht kann die Übersicht einfach erweitert werden.
        Me.TiRu = New String(31, 3) {{3, 6, 5, "1 Abteilung"},
                                     {4, 8, 6, "1 Abteilung"},
                                     {4, 8, 7, "1 Abteilung"},
                                     {5, 9, 9, "2 Abt + 2 FePa + dupl. Boards"},
                                     {5, 10, 7, "1 Abteilung"},
                                     {5, 10, 9, "1 Abteilung"},
                                     {5, 10, 9, "2 Abteilungen duplizierte Boards"},
                                     {5, 10, 9, "2 Abteilungen - ohne duplizieren"},
                                     {6, 11, 11, "2 Abt + 2 FePa + dupl. Boards"},
                                     {6, 12, 9, "1 Abteilung"},
                                     {6, 12, 11, "1 Abteilung"},
                                     {6, 12, 11, "2 Abteilungen duplizierte Boards"},
                                     {6, 12, 11, "2 Abteilungen - ohne duplizieren"},
                                     {7, 13, 11, "2 Abt + 2 FePa + dupl. Boards"},
                                     {7, 14, 9, "1 Abteilung"},
                                     {7, 14, 11, "1 Abteilung"},
                                     {7, 14, 11, "2 Abteilungen - ohne duplizieren"},
                                     {7, 14, 13, "1 Abteilung"},
                                     {7, 14, 13, "2 Abteilungen duplizierte Boards"},
                                     {8, 16, 9, "1 Abteilung"},
                                     {8, 16, 11, "1 Abteilung"},
                                     {8, 16, 13, "1 Abteilung"},
                                     {8, 16, 15, "1 Abteilung"},
                                     {9, 18, 9, "1 Abteilung"},
                                     {9, 18, 13, "1 Abteilung"},
                                     {9, 18, 15, "1 Abteilung"},
                                     {10, 20, 13, "1 Abteilung"},
                                     {10, 20, 15, "1 Abteilung"},
                                     {11, 22, 13, "1 Abteilung"},
                                     {11, 22, 15, "1 Abteilung"},
                                     {12, 24, 13, "1 Abteilung"},
                                     {12, 24, 15, "1 Abteilung"}}

        'Es wird jede Reihe aus dem zweidimensionalem Array TiRu in das Datagridview einzeln eingetragen.
        For i As Integer = 0 To TiRu.Length / 4 - 1 Step 1

            ' TiRu has 32 rows of 4 columns, so Length is 128 and 128 / 4 - 1 = 31 is the last row
            ' index.
            DGVMöglTur.Rows.Add(TiRu(i, 0), _
                                     TiRu(i, 1), _
                                     TiRu(i, 2), _
                                   TiRu(i, 3))

        Next

        'Es wird die letzte Row in der Mindestgröße gestellt und nicht mehr angezeigt, sie enthält sowieso nur leere Werte.
        DGVMöglTur.Rows(DGVMöglTur.RowCount - 1).Height = 1
        DGVMöglTur.Visible = True

    End Sub

    'Die Methode wird ausgeführt, sobald in der Übersicht der Turniergrößen eine Zeile angekickt wird.
    Private Sub DGVMöglTur_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVMöglTur.CellClick

        'Es wird die Anzahl der Tische und Paare sowie der Runden bestimmt. Diese wurden aus der Übersicht der Möglichen Turniere übergeben.
        DGVTiLauf.Rows.Clear()
        ' Both grids are cleared first because every branch only appends rows. Without this,
        ' repeated clicks would stack movements.
        DGVTiLauf2.Rows.Clear()
        ' The cells hold strings from the string array TiRu, so + joins text here. For example,
        ' "5" becomes "5 Tische".
        lblAnzTi.Text = DGVMöglTur.CurrentRow.Cells(0).Value + " Tische"
        lblAnzPa.Text = DGVMöglTur.CurrentRow.Cells(1).Value + " Paare"
        lblAnzRun.Text = DGVMöglTur.CurrentRow.Cells(2).Value + " Runden"

        'Dacor einem Turnier mehrere Gestaltungsvarianten möglich sind, muss der User dies aus der Übersicht erkennen müssen. Daher wird 
        'im Label lblTurnier die Variante angezeigt.
        lblTurnier.Text = "Turnier:  " + DGVMöglTur.CurrentRow.Cells(3).Value
        lblTurnier.Visible = True
        Pan1Abt.Visible = True
        BtmOk.Visible = True

        'Hier wird abgefragt, ob um eine Abteilung oder zwei Abteilungen es sich handel. Danach werden die Panels angezeigt, die Laufkartennummerierung wird vorgegeben und 
        'der Fokus zur Anzahl der Boards pro Runde wird gesetzt.
        For x = 0 To DGVMöglTur.RowCount - 1
            ' These comparisons must match the variant texts in TiRu exactly. Every matching
            ' branch ends with Exit For, so at most one variant is built per click.
            If DGVMöglTur.CurrentRow.Cells(3).Value = "1 Abteilung" Then

                Pan1Abt.Visible = True
                Pan2Abt.Visible = False
                ' The key joins tables, rounds and a session suffix. For example, 5 tables and 9
                ' rounds give "BS591".
                BS = "BS" + DGVMöglTur.CurrentRow.Cells(0).Value + DGVMöglTur.CurrentRow.Cells(2).Value + "1"
                TischlaufNachTischenSortiert()
                ' Tisch is read with five columns, and Length / 5 is its row count. The grid takes
                ' the columns in the order 2, 3, 4, 1, 0.
                For y = 0 To Tisch.Length / 5 - 1 Step 1

                    DGVTiLauf.Rows.Add(Tisch(y, 2), Tisch(y, 3), Tisch(y, 4), Tisch(y, 1), Tisch(y, 0))

                Next
                ' Defaults are 2 boards per round and scorecard numbering starting at 1.
                TBAnzBoRu.Text = "2"
                TBErstLKNum.Text = "1"
                TBAnzBoRu.Focus()

                Exit For
            End If
            ' This runs for every row that is not "1 Abteilung", before the two-section variant is
            ' identified.
            Pan2Abt.Visible = True
            If DGVMöglTur.CurrentRow.Cells(3).Value = "2 Abt + 2 FePa + dupl. Boards" Then
                BS = "BS" + DGVMöglTur.CurrentRow.Cells(0).Value + DGVMöglTur.CurrentRow.Cells(2).Value + "1"
                TischlaufNachTischenSortiert()
                For y = 0 To Tisch.Length / 5 - 1 Step 1

                    DGVTiLauf.Rows.Add(Tisch(y, 2), Tisch(y, 3), Tisch(y, 4), Tisch(y, 1), Tisch(y, 0))

                Next

                For y = 0 To Tisch.Length / 5 - 1 Step 1

                    ' The first two values are raised by 100 so the second section's numbers start
                    ' at 101, matching TBErstLKNum2. For example, 3 becomes 103. The other three
                    ' columns are copied unchanged.
                    DGVTiLauf2.Rows.Add(Tisch(y, 2) + 100, Tisch(y, 3) + 100, Tisch(y, 4), Tisch(y, 1), Tisch(y, 0))

                Next
                TBAnzBoRu.Text = "2"
                TBErstLKNum.Text = "1"
                ' The second section's scorecards start at 101, in line with the +100 offset in
                ' DGVTiLauf2.
                TBErstLKNum2.Text = "101"
                TBAnzBoRu.Focus()

                Exit For
            End If

            If DGVMöglTur.CurrentRow.Cells(3).Value = "2 Abteilungen duplizierte Boards" Then
                BS = "BS" + DGVMöglTur.CurrentRow.Cells(0).Value + DGVMöglTur.CurrentRow.Cells(2).Value + "1"
                TischlaufNachTischenSortiert()
                For y = 0 To Tisch.Length / 5 - 1 Step 1

                    DGVTiLauf.Rows.Add(Tisch(y, 2), Tisch(y, 3), Tisch(y, 4), Tisch(y, 1), Tisch(y, 0))

                Next

                'Wird hier für die Runden dei zweite Tischlaufsitzung angewendet, da die Runden der zweiten Abteilung parallel zur ersten Tischlaufsitzung
                'laufen
                '*** Dies ist für duplizierte Boards, beim normalen Lauf braucht der Part nicht aufgerufen wurden  ***
                BS = "BS" + DGVMöglTur.CurrentRow.Cells(0).Value + DGVMöglTur.CurrentRow.Cells(2).Value + "1"
                ' TischlaufNachTischenSortiert is not called again here, so the second grid is
                ' filled from the same Tisch content as the first, offset by 100.
                For y = 0 To Tisch.Length / 5 - 1 Step 1

                    DGVTiLauf2.Rows.Add(Tisch(y, 2) + 100, Tisch(y, 3) + 100, Tisch(y, 4), Tisch(y, 1), Tisch(y, 0))

                Next

                lblTurnier.Visible = True
                TBErstLKNum.Text = "1"
                TBErstLKNum2.Text = "101"
                TBAnzBoRu.Text = "2"
                Exit For
            End If

            If DGVMöglTur.CurrentRow.Cells(3).Value = "2 Abteilungen - ohne duplizieren" Then
                BS = "BS" + DGVMöglTur.CurrentRow.Cells(0).Value + DGVMöglTur.CurrentRow.Cells(2).Value + "1"
                TischlaufNachTischenSortiert()
                For z = 0 To Tisch.Length / 5 - 1 Step 1

                    DGVTiLauf.Rows.Add(Tisch(z, 2), Tisch(z, 3), Tisch(z, 4), Tisch(z, 1), Tisch(z, 0))

                Next

                'Wird hier für die Runden dei zweite Tischlaufsitzung angewendet, da die Runden der zweiten Abteilung nach der ersten Tischlaufsitzung
                'laufen.
                '*** Dies ist für NICHT duplizierte Boards, beim normalen Lauf braucht der Part nicht aufgerufen wurden  ***
                BS = "BS" + DGVMöglTur.CurrentRow.Cells(0).Value + DGVMöglTur.CurrentRow.Cells(2).Value + "2"
                ' Here the key ends in "2" and the method is called again before the second grid
                ' is filled. The duplicated-board variant keeps suffix "1" and makes no second
                ' call.
                TischlaufNachTischenSortiert()
                For z = 0 To Tisch.Length / 5 - 1 Step 1

                    DGVTiLauf2.Rows.Add(Tisch(z, 2) + 100, Tisch(z, 3) + 100, Tisch(z, 4), Tisch(z, 1), Tisch(z, 0))

                Next
                lblTurnier.Visible = True
                TBErstLKNum.Text = "1"
                TBErstLKNum2.Text = "101"
                TBAnzBoRu.Text = "2"
                Exit For
            End If

        Next

        ' These controls are shown for every variant, including the second scorecard number for a
        ' single section.
        lblAnzTi.Visible = True
        lblAnzPa.Visible = True
        lblAnzBoRu.Visible = True
        TBAnzBoRu.Visible = True
        lblErstLKNum.Visible = True
        TBErstLKNum.Visible = True
        lblErstLKNum2.Visible = True
        TBErstLKNum2.Visible = True
        lblAnzPa.Visible = True
        lblTurnier.Visible = True
        ' This replaces the text set earlier in this method, so the label shows only the variant
        ' without the "Turnier:" prefix.
        lblTurnier.Text = DGVMöglTur.CurrentRow.Cells(3).Value
        BtmOk.Visible = True

    End Sub

    'Der Tischlauf zum Schlüssel BS wird in Tisch eingetragen (Runde, Tisch, NS, OW, Boardsatz; nach Tischen sortiert).
    Sub TischlaufNachTischenSortiert()
        Tisch = PaarTischlauf.TischlaufErstellen(BS)
    End Sub

End Class
