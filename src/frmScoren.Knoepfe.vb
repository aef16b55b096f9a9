Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts by counting the finished boards and clearing the score sheet. It then reads the
    ''' leading Int32 of Board1.bri, which is that board's row count. This count, less one, is the
    ''' number of other scores each score is compared with, and it sets the scale for the 50% mark
    ''' and the percentages below.
    ''' </summary>
    Private Sub BtmBoAbLeg_Click(sender As System.Object, e As System.EventArgs) Handles BtmBoAbLeg.Click
        FertigeBoardsZaehlen()

        ScoreZettelLeeren()                  'Score der letzten Ablage löschen
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Board1.bri", IO.FileMode.Open, IO.FileAccess.Read)
        Br = New IO.BinaryReader(st)
        Dim AnzPacBo As Integer = Br.ReadInt32
        ' Closing the reader also closes the stream st, so the file is free for the later writes
        ' of the board files.
        Br.Close()

        ' Bozaehl is compared only after FertigeBoardsZaehlen has run at the top of this handler.
        If Bozaehl = GesBoard Then          ' wenn alle Boards gespielt sind
            lblSiegStand.Text = "Siegerliste Endstand"
            ' The 50% mark is (rows on a board - 1) × rounds × boards per round. Example: 8 rows,
            ' 9 rounds of 3 boards gives 7 × 27 = 189 points = 50%.
            lbl50Proz.Text = CStr((AnzPacBo - 1) * anzRu * anzBoRu) & " Punkte = 50%"
            lbl50Proz.Visible = True

            ' The DarkSlateGray back colour marks that no board is open; BTmFouldBoard and
            ' BtmSplitScore test this colour before they accept input.
            BtmBoAbLeg.BackColor = Color.DarkSlateGray
            BtmBoAbLeg.ForeColor = Color.White
            lblBoNrEing.Text = Nothing
            TBPNS.Text = Nothing
            TBPOW.Text = Nothing
            TBScoNS.Text = Nothing

            SiegerlisteMitFertigenBoardsErstellen()
            ' RowCount - 2 leaves out the grid's last row, which holds no pair.
            For y = 0 To DGVSiegliste.RowCount - 2
                ' Columns 4 and 5 (and 5 and 11 below) are shown as soon as one pair has a value
                ' there.
                If DGVSiegliste.Rows(y).Cells(4).Value <> Nothing Then
                    DGVSiegliste.Columns(4).Visible = True
                    DGVSiegliste.Columns(5).Visible = True
                End If
                If DGVSiegliste.Rows(y).Cells(11).Value <> Nothing Then
                    DGVSiegliste.Columns(5).Visible = True
                    DGVSiegliste.Columns(11).Visible = True
                End If
                ' Über 60% bzw. unter 40%: die mit 60%/40% gutgeschriebenen Boards bekommen das eigene Ergebnis
                If DGVSiegliste.Rows(y).Cells(12).Value <> Nothing AndAlso DGVSiegliste.Rows(y).Cells(6).Value > 60 Then
                    ' Cell 12 holds the number of boards given 60%. Each such board gets (percent
                    ' - 60)% of its top of 2 × (rows - 1) points. Example: 65%, 8 rows, 1 board
                    ' gives (5 × 7 × 2 × 1) / 100 = 0.7 points added.
                    DGVSiegliste.Rows(y).Cells(5).Value += Math.Round(CDec(((DGVSiegliste.Rows(y).Cells(6).Value - 60) * (AnzPacBo - 1) * 2 * CInt(DGVSiegliste.Rows(y).Cells(12).Value)) / 100), 1)
                    ' The percentage is recomputed from the new points on the same scale as the
                    ' 50% label: points × 50 / 189, in the example above.
                    DGVSiegliste.Rows(y).Cells(6).Value = Math.Round((DGVSiegliste.Rows(y).Cells(5).Value * 50) / ((AnzPacBo - 1) * anzRu * anzBoRu), 2)
                ElseIf DGVSiegliste.Rows(y).Cells(13).Value <> Nothing AndAlso DGVSiegliste.Rows(y).Cells(6).Value < 40 Then
                    ' Mirror case: cell 13 counts boards given 40%, and (40 - percent)% of their
                    ' top is subtracted.
                    DGVSiegliste.Rows(y).Cells(5).Value -= Math.Round(CDec(((40 - DGVSiegliste.Rows(y).Cells(6).Value) * (AnzPacBo - 1) * 2 * CInt(DGVSiegliste.Rows(y).Cells(13).Value)) / 100), 1)
                    DGVSiegliste.Rows(y).Cells(6).Value = Math.Round((DGVSiegliste.Rows(y).Cells(5).Value * 50) / ((AnzPacBo - 1) * anzRu * anzBoRu), 2)
                End If
            Next

            ' The pairs are sorted on the points column 5 before the ranks are written in row
            ' order.
            DGVSiegliste.Sort(New ZahlenspalteAbsteigend(5))
            For x = 0 To DGVSiegliste.RowCount - 2
                ' Example: points 150, 150, 140 give ranks "1.", "1.", "3.". A tied row copies the
                ' rank above it, while the next row still takes its own row number.
                DGVSiegliste.Rows(x).Cells(0).Value = CStr(x + 1) & "."
                If x > 0 Then
                    ' Gleiche Punkte, gleicher Platz
                    If DGVSiegliste.Rows(x - 1).Cells(5).Value = DGVSiegliste.Rows(x).Cells(5).Value Then
                        DGVSiegliste.Rows(x).Cells(0).Value = DGVSiegliste.Rows(x - 1).Cells(0).Value
                    End If
                End If
            Next

            ' With only tournament data chosen, club points are not inserted.
            If frmPaarturnier.RBNurTurdat.Checked Then
            Else
                CPEinfügen()
            End If

            SiegerlisteSelektierungLöschen()
            ' The selection is cleared before saving.
            SiegerlisteSichern()
        Else                                'Zwischenstand nach ein paar Boards
            ' Interim standings leave the 50% label hidden, because its value holds only for all
            ' boards.
            lblSiegStand.Text = "Siegerliste nach  " & Bozaehl & "  Boards"
            lbl50Proz.Visible = False

            ' An empty board-number label means nothing is open to put away, so the button colour
            ' stays unchanged.
            If lblBoardNr.Text = Nothing Then
                MsgBox("Es ist kein Board offen", MsgBoxStyle.Critical)
            Else
                BtmBoAbLeg.BackColor = Color.DarkSlateGray
                BtmBoAbLeg.ForeColor = Color.White
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the ranking split by direction (Mitchell): a heading row, the North-South pairs
    ''' (numbers TBMiTiplNS up to TBAnzTisch of them) in ranking order, a heading row and the
    ''' East-West pairs; the final ranking gets the Mitchell club points.
    ''' </summary>
    Private Sub BtmGetrSieglist_Click(sender As Object, e As EventArgs) Handles BtmGetrSieglist.Click
        ' A second click switches back to the combined list without rebuilding.
        If DGVGetrSiLI.Visible = True Then
            DGVGetrSiLI.Visible = False
            DGVSiegliste.Visible = True
            Exit Sub
        End If
        Dim NSvon As Integer = CInt(frmPaarturnier.TBMiTiplNS.Text)
        ' Example: TBMiTiplNS = 1 and 8 tables give North-South pairs 1 to 8; every other pair
        ' number counts as East-West.
        Dim NSbis As Integer = NSvon + CInt(frmPaarturnier.TBAnzTisch.Text) - 1
        Dim Rang As Integer
        DGVGetrSiLI.Rows.Clear()
        For Richtung = 0 To 1
            If Richtung = 0 Then DGVGetrSiLI.Rows.Add(Nothing, Nothing, "Nord - Süd") Else DGVGetrSiLI.Rows.Add(Nothing, Nothing, "Ost - West")
            Rang = 0
            For i = 0 To DGVSiegliste.RowCount - 2
                ' Comparing the two Boolean values takes North-South pairs in pass 0 and all other
                ' pairs in pass 1. The rows keep the order of DGVSiegliste.
                If (CInt(DGVSiegliste.Rows(i).Cells(1).Value) >= NSvon And CInt(DGVSiegliste.Rows(i).Cells(1).Value) <= NSbis) = (Richtung = 0) Then
                    Rang += 1
                    DGVGetrSiLI.Rows.Add()
                    For j = 0 To 13
                        ' RowCount - 2 addresses the row just added, because the grid's last row
                        ' is its empty entry row.
                        DGVGetrSiLI.Rows(DGVGetrSiLI.RowCount - 2).Cells(j).Value = DGVSiegliste.Rows(i).Cells(j).Value
                    Next
                    ' The copied overall rank is replaced by the rank within the direction,
                    ' counted afresh in each pass. Unlike the combined list, ties are not merged
                    ' here.
                    DGVGetrSiLI.Rows(DGVGetrSiLI.RowCount - 2).Cells(0).Value = Rang & "."
                End If
            Next
        Next
        ' Club points for the split list are given only on the final standings and not when only
        ' tournament data is chosen.
        If lblSiegStand.Text = "Siegerliste Endstand" And Not frmPaarturnier.RBNurTurdat.Checked Then ClubpunkteMitchell()
        SiegerlisteSelektierungLöschen()
        DGVSiegliste.Visible = False
        DGVGetrSiLI.Visible = True
    End Sub

    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim fontB As New Font("arial", 20, FontStyle.Bold)
        Dim fontR As New Font("arial", 12, FontStyle.Regular)
        Dim fontBeNN As New Font("arial", 16, FontStyle.Bold)
        Dim x As Single = 50
        Dim y As Single = 130
        Dim stringformat As New StringFormat()

        Dim g As Graphics = e.Graphics
        ' The first string of Einstellungen.bri is the organiser's name printed as the page title.
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Einstellungen.bri", IO.FileMode.Open, IO.FileAccess.Read)
        Br = New IO.BinaryReader(st)
        Dim OrgNam As String = Br.ReadString

        ' TurniernamenUmsetzen runs while the settings reader is still open; the reader is closed
        ' only afterwards.
        TurniernamenUmsetzen()
        Br.Close()

        g.DrawString(OrgNam, fontB, Brushes.Black, 155, 30)
        g.DrawString(feld, fontBeNN, Brushes.Black, 50, 80)
        g.DrawString(lbl50Proz.Text, fontR, Brushes.Black, 330, 109)

        ' Die getrennte Siegerliste: Überschriftzeilen (ohne Paar-Nr.) fett; die Spalten passen
        ' auch auf eine in Punkten gemessene Seite
        stringformat.Alignment = StringAlignment.Far
        ' The page is built from DGVGetrSiLI, so the split list must have been created first.
        g.DrawString("Platz P-Nr     Namen", fontR, Brushes.Black, x, y)
        ' With Far alignment, the x given for Pkte, % and CP is the right edge, so the numbers
        ' line up on their last digit.
        g.DrawString("Pkte", fontR, Brushes.Black, x + 390, y, stringformat)
        g.DrawString("%", fontR, Brushes.Black, x + 450, y, stringformat)
        g.DrawString("CP", fontR, Brushes.Black, x + 510, y, stringformat)
        g.DrawString("_______________________________________________________", fontR, Brushes.Black, x, y)
        For l As Integer = 0 To DGVGetrSiLI.RowCount - 2
            ' Heading rows are known by an empty pair number and print only their direction text
            ' in the larger font.
            If DGVGetrSiLI.Rows(l).Cells(1).Value = Nothing Then
                g.DrawString(CStr(DGVGetrSiLI.Rows(l).Cells(2).Value), fontBeNN, Brushes.Black, x + 90, y + 30)
            Else
                g.DrawString(CStr(DGVGetrSiLI.Rows(l).Cells(0).Value), fontR, Brushes.Black, x + 5, y + 30)
                g.DrawString(CStr(DGVGetrSiLI.Rows(l).Cells(1).Value), fontR, Brushes.Black, x + 45, y + 30)
                g.DrawString(CStr(DGVGetrSiLI.Rows(l).Cells(2).Value), fontR, Brushes.Black, x + 90, y + 30)
                g.DrawString(FormatNumber(DGVGetrSiLI.Rows(l).Cells(5).Value, 1), fontR, Brushes.Black, x + 390, y + 30, stringformat)
                g.DrawString(FormatNumber(DGVGetrSiLI.Rows(l).Cells(6).Value, 2), fontR, Brushes.Black, x + 450, y + 30, stringformat)
                g.DrawString(CStr(DGVGetrSiLI.Rows(l).Cells(7).Value), fontR, Brushes.Black, x + 510, y + 30, stringformat)
            End If
            y = y + 30
            ' With more than 29 rows the line step drops from 30 to 20. Example: 35 rows end near
            ' y = 130 + 35 × 20 = 830.
            If DGVGetrSiLI.RowCount - 1 > 29 Then
                y = y - 10
            End If
        Next
        stringformat.Dispose()
        fontB.Dispose()
        fontR.Dispose()
        fontBeNN.Dispose()
        ' Focus goes back to the score input after printing.
        TBScoNS.Focus()
    End Sub

    Private Sub BTmFouldBoard_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTmFouldBoard.Click
        ' Fouled-board entry needs an open board, detected by the put-away button's colour.
        If BtmBoAbLeg.BackColor = Color.DarkSlateGray Then
            MsgBox("Es ist kein Board vorhanden", vbCritical)
            TBScoNS.Focus()
            Exit Sub
        End If
        MsgBox("Zusammengehörige Scores beginnen mit § , wie im Beispiel gezeigt; sie werden über die Tastatur eingegeben und mit ENTER abgeschlossen." & vbCrLf _
               & vbLf & "Beispiel: § -100 oder § 200" & vbCrLf _
               & vbLf & "Die nicht gekennzeichneten Scores bilden die zweite Gruppe.", MsgBoxStyle.Exclamation)
        TBScoNS.Focus()
    End Sub

    Private Sub BtmSplitScore_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtmSplitScore.Click
        If BtmBoAbLeg.BackColor = Color.DarkSlateGray Then
            MsgBox("Es ist kein Board vorhanden", vbCritical)
            Exit Sub
        End If
        MsgBox("Die Eingabe erfolgt über die Tastatur - siehe Beispiel - und wird mit Enter abgeschlossen " & vbCrLf _
               & vbLf & " Beispiel: -100&100", vbInformation)
        ' The input box is emptied so the split score is typed from scratch.
        TBScoNS.Text = ""
        TBScoNS.Focus()
    End Sub

    Private Sub BtmSiegLEinAus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmSiegLEinAus.Click
        If DGVSiegliste.Visible = True Then
            DGVSiegliste.Visible = False
        ElseIf DGVSiegliste.Visible = False Then
            DGVSiegliste.Visible = True
        End If
    End Sub

    Private Sub BtmSonderPkt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtmSonderPkt.Click
        frmSonderpunkte.Show()
    End Sub

    Private Sub ClubpunkteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClubpunkteToolStripMenuItem.Click
        frmClubpunktsammler.Show()
    End Sub

    Private Sub BoardsDruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BoardsDruckenToolStripMenuItem.Click
        frmlayout.Show()
    End Sub

    Private Sub DurchgängeAddierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DurchgängeAddierenToolStripMenuItem.Click
        frm2DGAddieren.Show()
    End Sub

    Private Sub DurchgängeAddierenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DurchgängeAddierenToolStripMenuItem1.Click
        frm3DGAddieren.Show()
    End Sub

    ''' <summary>
    ''' Back to the pair window for the tournament's next session.
    ''' </summary>
    Private Sub NächsterGurchgangToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NächsterGurchgangToolStripMenuItem.Click
        ' The pair window is shown before its next-session menu item is clicked. This form is
        ' closed only after the click has run.
        frmPaarturnier.Show()
        frmPaarturnier.NächsterDurchgangToolStripMenuItem1.PerformClick()
        Me.Close()
    End Sub

    Private Sub PrivatscoreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrivatscoreToolStripMenuItem.Click
        ' The HTML page is written before the attempt to open it.
        PrivatscoresHTML()
        Try
            ' Shows the page in the default browser; without one the place of the file is named.
            Process.Start(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Privatscore.html")
        Catch ex As Exception
            ' This message is shown when Process.Start fails.
            MsgBox("Die Privatscores sind gespeichert in" & vbCrLf & LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Privatscore.html", MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub TurnierdatenAufDenStickToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TurnierdatenAufDenStickToolStripMenuItem.Click
        ' The first stick found on I:, H:, G:, F: or E: gets a copy of the tournament's folder.
        For Each Stick In {"I:\", "H:\", "G:\", "F:\", "E:\"}
            ' Drives that are missing or have no medium report IsReady False and are passed over.
            If New System.IO.DriveInfo(Stick).IsReady Then
                ' CreateDirectory does nothing if the folder already exists, and Copy with True
                ' overwrites older copies, so a second transfer refreshes the stick.
                IO.Directory.CreateDirectory(Stick & dfDat)
                For Each file In New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & dfDat).GetFiles()
                    IO.File.Copy(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\" & file.Name, Stick & dfDat & "\" & file.Name, True)
                Next file
                Diro = New IO.DirectoryInfo(Stick & dfDat)
                ' The only check is that the target folder exists; the files are not checked.
                If Diro.Exists Then
                    MsgBox("Die Daten wurden erfolgreich übertragen", MsgBoxStyle.Exclamation)
                Else
                    MsgBox("Es ist ein Fehler aufgetreten, die Daten wurden nicht kopiert", MsgBoxStyle.Critical)
                End If
                ' Only the first ready drive in the list is used.
                Exit Sub
            End If
        Next
        ' Reached only when none of the five drive letters is ready.
        MsgBox("Es ist kein Stick vorhanden", MsgBoxStyle.Critical)
    End Sub

End Class
