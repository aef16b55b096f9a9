' Scores one board on the score sheet grid DGVScoreZet, then saves the board and updates the
' winners list. Boardscoren counts rows whose column 3 text carries "%", "&" or "§" and takes one
' path, in this order of precedence: percentage rows, split rows, marked rows, or plain matchpoint
' scoring. The plain path only runs MatchPunktScoren. The other paths start from MatchPunktScoren
' and then overwrite or rescale columns 0 and 6 of chosen rows; the marked-row path also uses
' ErsatzScoreZettelScoren and the helper grid DGVErsScoIndi. Finished paths jump to the label
' match, which runs NullMPPruefen, BoardSichern and the winners-list steps in a fixed order and
' then leaves the method.
Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads lblBoardNr, DGVScoreZet, DGVErsScoIndi and DGVSiegliste and writes fobo, spsc and pro.
    ''' Only one path runs per call, because every path that reaches match leaves through the Exit
    ''' Sub at the end of that tail.
    ''' </summary>
    Sub Boardscoren()
        ' fobo, spsc and pro are not declared in this method. They are reset here on every call,
        ' so counts from the board scored before cannot leak into this one, and they still hold
        ' this board's counts after the method returns.
        fobo = 0 'Fobo heisst es ist irgend ein Score vorhanden
        spsc = 0 'Spsc ist Teilscore X/Y/Z
        pro = 0 'Prozentscore
        ' m is reused by most loops below and, in the anz = 3 branch, as a manual scan index.
        Dim m As Integer = 0
        'Zählen ob irgend ein Score oder Teilscore vorhanden ist
        For m = 0 To DGVScoreZet.RowCount - 2
            ' InStr returns the 1-based position of the sign or 0, and If treats any nonzero value
            ' as True, so a row counts once per sign wherever the sign stands. A row holding two
            ' different signs counts in both totals. Only rows 0 to RowCount - 2 are counted; the
            ' grid's last row is left out here and in anz and ests, though several later loops run
            ' to RowCount - 1.
            If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then fobo = fobo + 1
            If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "&") Then spsc = spsc + 1
            If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "%") Then pro = pro + 1
        Next
        'Minuspunktscore
        'Zuerst Boards überprüfen ob volle Punktzahl
        If fobo = 0 And spsc = 0 And pro = 0 Then
            ' With no sign on any row, the board needs only the plain matchpoint scoring before
            ' the shared tail.
            MatchPunktScoren()
' Shared tail, entered by fall-through from the plain case and by GoTo from every finished branch.
' NullMPPruefen runs on the final scores before anything is saved. BNr is copied from lblBoardNr
' just before BoardSichern. The winners-list steps then run in the order build, save columns, sort
' with rank, count finished boards. Exit Sub keeps control from falling into the percentage and
' split branches below.
match:
            NullMPPruefen()
            BNr = lblBoardNr.Text
            BoardSichern()
            SiegerlisteMitFertigenBoardsErstellen()
            SiegerlisteSpaltenSichern()
            SiegerlisteSortMitRang()
            FertigeBoardsZaehlen()
            Exit Sub
        End If
        ' Percentages take precedence: if any counted row carries "%", this branch runs and ends
        ' at match, so "&" and "§" rows on the same board never reach their own branches.
        If pro <> 0 Then
            'Prozent-Score-Berechnung
            MatchPunktScoren()
            ' MatchPunktScoren has already scored every row at this point. This loop overwrites
            ' only the "%" rows with their fixed shares, and the next loop rescales the others.
            For m = 0 To DGVScoreZet.RowCount - 2
                If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "%") Then
                    ' Split on "%", the text must hold a whole number on each side, because CInt
                    ' converts both parts.
                    Dim n() As String = Split(DGVScoreZet.Rows(m).Cells(3).Value, "%")
                    ' Each part is a percentage of the top T = (RowCount - 2) * 2. With RowCount 6
                    ' (five counted rows), T is 8, so "60%40" gives column 0 = 60 * 8 / 100 = 4.8
                    ' and column 6 = 40 * 8 / 100 = 3.2.
                    DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(CInt(n(0)) * ((DGVScoreZet.RowCount - 2) * 2) / 100, 1)
                    DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(CInt(n(1)) * ((DGVScoreZet.RowCount - 2) * 2) / 100, 1)
                End If
            Next
            'Prozent Korrektur um Rundungsfehler zu vermeiden
            For n = 0 To DGVScoreZet.RowCount - 2
                ' Rows carrying "%" keep the shares set above; every other counted row is rescaled
                ' in the Else part.
                If InStr(DGVScoreZet.Rows(n).Cells(3).Value, "%") Then
                Else
                    ' With N = RowCount - 1 counted rows and k = pro, the term (N) - (N - k) is
                    ' just k, so the new value is (N * old + k) / (N - k), rounded to one decimal.
                    ' This stretches a score earned against the N - k unfixed rows to the full
                    ' field. For example, N = 5, k = 1 and old = 3 give (15 + 1) / 4 = 4.0.
                    DGVScoreZet.Rows(n).Cells(0).Value = Math.Round(((((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(n).Cells(0).Value) + ((DGVScoreZet.RowCount - 1) - ((DGVScoreZet.RowCount - 1) - pro))) / (DGVScoreZet.RowCount - 1 - pro)), 1)
                    DGVScoreZet.Rows(n).Cells(6).Value = Math.Round(((((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(n).Cells(6).Value) + ((DGVScoreZet.RowCount - 1) - ((DGVScoreZet.RowCount - 1) - pro))) / (DGVScoreZet.RowCount - 1 - pro)), 1)
                End If
            Next
            GoTo match
        End If
        ' Reached only when no row carries "%"; split rows take precedence over "§" rows.
        If spsc <> 0 Then
            'Teil-Spitzen-Score
            ' The board is scored twice, the first time with every split row "X&Y" holding X and
            ' the second time with every split row holding Y, so the split rows are measured
            ' against each other too. DGVErsScoIndi keeps each row's text in column 3 and, after
            ' the first scoring, its column 0, one row per DGVScoreZet row in the same order.
            DGVErsScoIndi.Rows.Clear()
            ' This loop and the two j loops run to RowCount - 1, so the grid's last row is copied
            ' and restored too, unlike in the counting loop. Both grids use the same row index,
            ' which the j loops rely on.
            For n = 0 To DGVScoreZet.RowCount - 1
                DGVErsScoIndi.Rows.Add(Nothing, Nothing, Nothing, DGVScoreZet.Rows(n).Cells(3).Value, Nothing)
                ' Text without "&" is left as it is. A split text such as "5&3" becomes "5" for
                ' the first scoring.
                If InStr(DGVScoreZet.Rows(n).Cells(3).Value, "&") Then DGVScoreZet.Rows(n).Cells(3).Value = Split(DGVScoreZet.Rows(n).Cells(3).Value, "&")(0)
            Next
            MatchPunktScoren()
            For j = 0 To DGVScoreZet.RowCount - 1
                ' Column 0 is saved before the second scoring overwrites it. The original split
                ' text kept in DGVErsScoIndi column 3 is then split again, so "5&3" puts "3" into
                ' the score row.
                DGVErsScoIndi.Rows(j).Cells(0).Value = DGVScoreZet.Rows(j).Cells(0).Value
                If InStr(DGVErsScoIndi.Rows(j).Cells(3).Value, "&") Then DGVScoreZet.Rows(j).Cells(3).Value = Split(DGVErsScoIndi.Rows(j).Cells(3).Value, "&")(1)
            Next
            MatchPunktScoren()
            ' The result for every row: column 0 comes from the first scoring and column 6 from
            ' the second. The full "X&Y" texts are put back so that the saved board still shows
            ' the split.
            For j = 0 To DGVScoreZet.RowCount - 1
                DGVScoreZet.Rows(j).Cells(0).Value = DGVErsScoIndi.Rows(j).Cells(0).Value
                DGVScoreZet.Rows(j).Cells(3).Value = DGVErsScoIndi.Rows(j).Cells(3).Value
            Next
            GoTo match
        End If

        ' Reached only with no "%" and no "&" row. Marked rows are first scored from the helper
        ' grid. The tests that follow look at anz, ests and the top T = (RowCount - 2) * 2 and
        ' choose fixed percentage values, a flat bonus for every row, or a rescale of the rows of
        ' the other kind. They are tried in the order written, and the first one that applies
        ' jumps away.
        If fobo <> 0 Then
            ' anz counts "§" rows and ests the others, over the same rows as the first count, so
            ' anz equals fobo and anz + ests equals RowCount - 1.
            Dim anz As Integer = 0 'Anzahl Boards ohne Score
            Dim ests As Integer = 0 'Anzahl Boards die nicht ohne Score sind
            ' siegi indexes DGVSiegliste rows in the winners-list loop after prozi.
            Dim siegi As Integer = 0
            'In der Ersatzscorezettel-DGV werden alle Matchpunkt-Score der Bretter ohne Score gespeichert
            Dim prozi As Integer = 0
            ' A, B and C hold the text after the first character of three compared rows, and n1,
            ' n2 and n3 hold those rows' indices in rising row order. They are filled from the
            ' three marked rows, or, in the ests = 3 branch, from three unmarked rows.
            Dim A As String
            Dim B As String
            Dim C As String
            Dim n1 As Integer
            Dim n2 As Integer
            Dim n3 As Integer
            DGVErsScoIndi.Rows.Clear() 'Ers-Score-Liste vor Beginn leeren
            For m = 0 To DGVScoreZet.RowCount - 2
                ' Each helper row copies columns 1 to 5 of a counted score row and leaves columns
                ' 0 and 6 empty. The helper grid starts with one row per counted score row, in the
                ' same order.
                DGVErsScoIndi.Rows.Add(Nothing, DGVScoreZet.Rows(m).Cells(1).Value, DGVScoreZet.Rows(m).Cells(2).Value, DGVScoreZet.Rows(m).Cells(3).Value, DGVScoreZet.Rows(m).Cells(4).Value, DGVScoreZet.Rows(m).Cells(5).Value, Nothing) 'Ziel für Ersatzscore
                If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then anz = anz + 1 Else ests = ests + 1
            Next
            'Zuerst scoren
            MatchPunktScoren()
            'Alle Ersatzscores scoren, dann die gleichen Boards mit den Score der nicht ohne Score sind zusammenzählen
            ErsatzScoreZettelScoren()
            'Wenn das gleiche Board mit Score gefunden wird, den Score des Schein-Bretts übertragen
            For m = 0 To DGVScoreZet.RowCount - 1
                ' Only "§" rows take their values from the helper grid; the other rows keep what
                ' MatchPunktScoren gave them.
                If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then
                    For n = 0 To DGVErsScoIndi.RowCount - 1
                        ' A helper row matches when both its column 1 and its column 4 equal the
                        ' score row's. The inner loop does not stop at a hit, so with several
                        ' matches the last one's columns 0 and 6 are kept, and with none the row
                        ' keeps its own values.
                        If DGVErsScoIndi.Rows(n).Cells(1).Value = DGVScoreZet.Rows(m).Cells(1).Value And DGVErsScoIndi.Rows(n).Cells(4).Value = DGVScoreZet.Rows(m).Cells(4).Value Then
                            DGVScoreZet.Rows(m).Cells(0).Value = CDec(DGVErsScoIndi.Rows(n).Cells(0).Value)
                            DGVScoreZet.Rows(m).Cells(6).Value = CDec(DGVErsScoIndi.Rows(n).Cells(6).Value)
                        End If
                    Next
                End If
            Next
            'Korrektur falls eine Reihe aus allen Punktgewinnenden Personen besteht
            If anz = 1 And (DGVScoreZet.RowCount - 2) * 2 >= 8 Then
                ' T is at least 8 here, which means at least five counted rows. The one marked row
                ' gets 60 percent of T on both sides; T = 8 gives 8 * 60 / 100 = 4.8. korrektur
                ' then rescales the unmarked rows with anz = 1. Since anz = 1 guarantees a marked
                ' row among the counted rows, this loop always leaves through GoTo korrektur.
                For m = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then
                        DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        GoTo korrektur
                    End If
                Next
            End If
            'Wenn zwei Boards ohne Score sind
            If anz = 2 And (DGVScoreZet.RowCount - 2) * 2 = 4 Then
                ' Three counted rows (T = 4) with two marked: every counted row, marked or not,
                ' gets 1 added in both columns, so 2.0 becomes 3.0, and no rescale follows.
                For m = 0 To DGVScoreZet.RowCount - 2
                    DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(DGVScoreZet.Rows(m).Cells(0).Value + 1, 1)
                    DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(DGVScoreZet.Rows(m).Cells(6).Value + 1, 1)
                Next
                GoTo match 'da zwei board ohne Score alle die gleichen Punkte bekommen
            End If
            If anz = 2 And (DGVScoreZet.RowCount - 2) * 2 = 6 Then
                ' Four counted rows (T = 6) with two marked: the same flat bonus, with 2 added
                ' instead of 1.
                For m = 0 To DGVScoreZet.RowCount - 2
                    DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(DGVScoreZet.Rows(m).Cells(0).Value + 2, 1)
                    DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(DGVScoreZet.Rows(m).Cells(6).Value + 2, 1)
                Next
                GoTo match 'da zwei board ohne Score alle die gleichen Punkte bekommen
            End If
            'Wenn zwei Boards ohne Score sind
            If anz = 2 And (DGVScoreZet.RowCount - 2) * 2 = 8 Then
                ' Five counted rows (T = 8) with two marked: the first marked row m is paired with
                ' the next marked row n. Their numbers are compared, and both columns are set from
                ' fixed percentages of T: 4.8 for 60, 5.2 for 65 and 4.4 for 55 percent. The first
                ' pair found ends the search through sieg.
                For m = 0 To DGVScoreZet.RowCount - 2
                    If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then
                        For n = m + 1 To DGVScoreZet.RowCount - 2
                            If InStr(DGVScoreZet.Rows(n).Cells(3).Value, "§") Then
                                ' Mid(..., 2) drops the first character, and Val reads the number
                                ' at the start of the rest, so a text such as "§7" yields 7. A
                                ' text with no leading number yields 0.
                                If Val(Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)) = Val(Mid(DGVScoreZet.Rows(n).Cells(3).Value, 2)) Then
                                    ' Equal numbers: both rows get 60 percent of T on both sides,
                                    ' 4.8 at T = 8.
                                    DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                    DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                    DGVScoreZet.Rows(n).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                    DGVScoreZet.Rows(n).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                    GoTo sieg
                                ElseIf Val(Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)) > Val(Mid(DGVScoreZet.Rows(n).Cells(3).Value, 2)) Then
                                    ' The row with the larger number gets 65 percent in column 0
                                    ' and 55 in column 6; the other row gets the mirror image.
                                    DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                    DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                    DGVScoreZet.Rows(n).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                    DGVScoreZet.Rows(n).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                    GoTo sieg
                                ElseIf Val(Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)) < Val(Mid(DGVScoreZet.Rows(n).Cells(3).Value, 2)) Then
                                    DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                    DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                    DGVScoreZet.Rows(n).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                    DGVScoreZet.Rows(n).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                    GoTo sieg
                                End If
                            End If
                        Next
                    End If
                Next
' Hands on to prozi, which credits the winners list, DGVSiegliste column 11, for marked rows whose
' score is high enough.
sieg:
                GoTo prozi
            End If
            ' Four counted rows (T = 6) with three marked: every counted row gets 1 added in both
            ' columns, then control goes straight to match.
            If anz = 3 And (DGVScoreZet.RowCount - 2) * 2 = 6 Then
                For m = 0 To DGVScoreZet.RowCount - 2
                    DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(DGVScoreZet.Rows(m).Cells(0).Value + 1, 1)
                    DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(DGVScoreZet.Rows(m).Cells(6).Value + 1, 1)
                Next
                GoTo match
            End If
            'Wenn drei Boards ohne Score sind
            If anz = 3 And (DGVScoreZet.RowCount - 2) * 2 = 8 Then
                ' Five counted rows (T = 8) with three marked: 2 is added to every counted row
                ' instead.
                For m = 0 To DGVScoreZet.RowCount - 2
                    DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(DGVScoreZet.Rows(m).Cells(0).Value + 2, 1)
                    DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(DGVScoreZet.Rows(m).Cells(6).Value + 2, 1)
                Next
                GoTo match
            End If
            'Wenn drei Boards ohne Score sind
            If anz = 3 And (DGVScoreZet.RowCount - 2) * 2 = 10 Then
                ' Six counted rows (T = 10) with three marked. Three scans find the marked rows in
                ' order, each starting one past the row where the last one stopped. anz = 3
                ' ensures each scan meets a marked row, so r stays inside the grid.
                Dim r As Integer = 0
                Do
                    If InStr(DGVScoreZet.Rows(r).Cells(3).Value, "§") Then
                        A = Mid(DGVScoreZet.Rows(r).Cells(3).Value, 2)
                        n1 = r
                        r = r + 1
                        Exit Do
                    End If
                    r = r + 1
                Loop
                Do
                    If InStr(DGVScoreZet.Rows(r).Cells(3).Value, "§") Then
                        B = Mid(DGVScoreZet.Rows(r).Cells(3).Value, 2)
                        n2 = r
                        r = r + 1
                        Exit Do
                    End If
                    r = r + 1
                Loop
                Do
                    If InStr(DGVScoreZet.Rows(r).Cells(3).Value, "§") Then
                        C = Mid(DGVScoreZet.Rows(r).Cells(3).Value, 2)
                        n3 = r
                        r = r + 1
                        Exit Do
                    End If
                    r = r + 1
                Loop
                ' The three numbers are ranked, and each row gets a fixed pair of percentages of T
                ' for columns 0 and 6: highest 70/50, middle 60/60, lowest 50/70. Two tied rows
                ' share 65/55 when above the third and 55/65 when below it, and a three-way tie
                ' gives 60/60. At T = 10 these are 7.0, 6.0, 5.0, 6.5 and 5.5. For A = 9, B = 4, C
                ' = 6, the path A > B, B < C, A > C gives n1 7.0/5.0, n3 6.0/6.0 and n2 5.0/7.0.
                If Val(A) > Val(B) Then
                    If Val(B) > Val(C) Then
                        DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        GoTo prozi
                    ElseIf Val(B) < Val(C) Then
                        If A > Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            GoTo prozi
                        ElseIf A < Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            GoTo prozi
                        ElseIf Val(A) = Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            GoTo prozi
                        End If
                    ElseIf Val(B) = Val(C) Then
                        DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        GoTo prozi
                    End If
                ElseIf Val(A) < Val(B) Then
                    If Val(B) > Val(C) Then
                        If Val(A) > Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            GoTo prozi
                        ElseIf Val(A) < Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            GoTo prozi
                        ElseIf Val(A) = Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            GoTo prozi
                        End If
                    ElseIf Val(B) < Val(C) Then
                        DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        GoTo prozi
                    ElseIf Val(B) = Val(C) Then
                        If Val(A) > Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            GoTo prozi
                        ElseIf Val(A) < Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            GoTo prozi
                        End If
                    End If
                ElseIf Val(A) = Val(B) Then
                    ' With A = B, the B < C and B > C cases set their values without a jump, but
                    ' the prozi label follows at once, so control reaches the rescale either way.
                    If Val(B) < Val(C) Then
                        DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                    ElseIf Val(B) > Val(C) Then
                        DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                    ElseIf Val(B) = Val(C) Then
                        DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        GoTo prozi
                    End If
                End If
                'Matchpunktscore
prozi:
                ' prozi rescales every row without "§", up to RowCount - 1, by (N * old + anz) /
                ' (N - anz) with N = RowCount - 1, rounded to one decimal. With six counted rows
                ' and three marked, old = 2 becomes (12 + 3) / 3 = 5.0. The ranked marked rows are
                ' left alone.
                For m = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then

                    Else
                        DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(m).Cells(0).Value) + ((DGVScoreZet.RowCount - 1) - ((DGVScoreZet.RowCount - 1) - anz))) / (DGVScoreZet.RowCount - 1 - anz)), 1)
                        DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(m).Cells(6).Value) + ((DGVScoreZet.RowCount - 1) - ((DGVScoreZet.RowCount - 1) - anz))) / (DGVScoreZet.RowCount - 1 - anz)), 1)
                    End If
                Next

                'Siegliste
                'für alle boards ohne Score
                For m = 0 To DGVScoreZet.RowCount - 2
                    ' Winners-list credit for each counted marked row. A DGVSiegliste row whose
                    ' column 1 equals the score row's column 1 gains 1 in column 11 when column 0
                    ' is high enough. A row equal to column 4 gains 1 when column 6 is high
                    ' enough. The loop over DGVSiegliste stops at RowCount - 2, leaving its last
                    ' row out.
                    If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then
                        For siegi = 0 To DGVSiegliste.RowCount - 2
                            ' Math.Round without digits rounds to a whole number, with halves
                            ' going to the even one, so the bar Math.Round(4.8) is 5. Values 4.8
                            ' and 5.2 count; 4.4 does not, and neither does 4.5, which rounds to
                            ' 4.
                            If DGVSiegliste.Rows(siegi).Cells(1).Value = DGVScoreZet.Rows(m).Cells(1).Value And Math.Round(DGVScoreZet.Rows(m).Cells(0).Value) >= Math.Round(4.8) Then
                                DGVSiegliste.Rows(siegi).Cells(11).Value = DGVSiegliste.Rows(siegi).Cells(11).Value + 1
                            End If
                            If DGVSiegliste.Rows(siegi).Cells(1).Value = DGVScoreZet.Rows(m).Cells(4).Value And Math.Round(DGVScoreZet.Rows(m).Cells(6).Value) >= Math.Round(4.8) Then
                                DGVSiegliste.Rows(siegi).Cells(11).Value = DGVSiegliste.Rows(siegi).Cells(11).Value + 1
                            End If
                        Next
                    End If
                Next

                ' After the winners-list credit, the board goes to the shared tail; paths through
                ' korrektur give no such credit.
                GoTo match
            End If
            If anz = 1 And (DGVScoreZet.RowCount - 2) * 2 >= 8 Then
                For m = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(m).Cells(2).Value, "§") Then
                        DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        GoTo korrektur
                    End If
                Next
            End If
            ' A single unmarked row with a top of at least 8 gets 60% on both sides and goes
            ' straight to match, without the rescale at korrektur.
            If ests = 1 And (DGVScoreZet.RowCount - 2) * 2 >= 8 Then
                For m = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then
                    Else
                        ' Only the first unmarked row is reached, since the loop jumps on it; ests
                        ' = 1 means it is the only one among the counted rows.
                        DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        GoTo match
                    End If
                Next
            End If
            'Wenn zwei Boards ohne Score sind
            If anz = 2 Then
                ' Two marked rows on a board size not handled above, for example seven counted
                ' rows (T = 12). The first pair of marked rows is ranked as in the five-row case,
                ' giving 7.8 for 65, 6.6 for 55 and 7.2 for 60 percent, and korrektur then
                ' rescales the unmarked rows.
                For m = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then
                        For n = m + 1 To DGVScoreZet.RowCount - 1
                            If InStr(DGVScoreZet.Rows(n).Cells(3).Value, "§") Then
                                If Val(Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)) > Val(Mid(DGVScoreZet.Rows(n).Cells(3).Value, 2)) Then
                                    DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                    DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                    DGVScoreZet.Rows(n).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                    DGVScoreZet.Rows(n).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                    GoTo korrektur
                                ElseIf Val(Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)) < Val(Mid(DGVScoreZet.Rows(n).Cells(3).Value, 2)) Then
                                    DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                    DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                    DGVScoreZet.Rows(n).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                    DGVScoreZet.Rows(n).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                    GoTo korrektur
                                ElseIf Val(Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)) = Val(Mid(DGVScoreZet.Rows(n).Cells(3).Value, 2)) Then
                                    DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                    DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                    DGVScoreZet.Rows(n).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                    DGVScoreZet.Rows(n).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                    GoTo korrektur
                                End If
                            End If
                        Next
                    End If
                Next
            End If
            If ests = 2 Then
                ' The first unmarked row is compared with the next unmarked row. One of the three
                ' outcomes always holds, so the jump to match, without the rescale at korrektur,
                ' comes at that first pair.
                For m = 0 To DGVScoreZet.RowCount - 1
                    For n = m + 1 To DGVScoreZet.RowCount - 1
                        If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Or InStr(DGVScoreZet.Rows(n).Cells(3).Value, "§") Then
                        Else
                            If Val(Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)) > Val(Mid(DGVScoreZet.Rows(n).Cells(3).Value, 2)) Then
                                DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                DGVScoreZet.Rows(n).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                DGVScoreZet.Rows(n).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                GoTo match
                            ElseIf Val(Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)) < Val(Mid(DGVScoreZet.Rows(n).Cells(3).Value, 2)) Then
                                DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                DGVScoreZet.Rows(n).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                DGVScoreZet.Rows(n).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                GoTo match
                            ElseIf Val(Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)) = Val(Mid(DGVScoreZet.Rows(n).Cells(3).Value, 2)) Then
                                DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                DGVScoreZet.Rows(n).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                DGVScoreZet.Rows(n).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                GoTo match
                            End If
                        End If
                    Next
                Next
            End If
            ' Three marked rows on a board with other than four, five or six counted rows: the
            ' same three scans and ranking as above, but ending at korrektur, with no winners-list
            ' credit.
            If anz = 3 Then
                ' m restarts at 0 as a manual scan index. Each Do loop stops at the next marked
                ' row and leaves m one past it, and anz = 3 keeps every scan inside the grid.
                m = 0
                Do
                    If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then
                        A = Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)
                        n1 = m
                        m = m + 1
                        Exit Do
                    End If
                    m = m + 1
                Loop
                Do
                    If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then
                        B = Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)
                        n2 = m
                        m = m + 1
                        Exit Do
                    End If
                    m = m + 1
                Loop
                Do
                    If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then
                        C = Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)
                        n3 = m
                        m = m + 1
                        Exit Do
                    End If
                    m = m + 1
                Loop
' vergleich is also entered from the ests = 3 branch, where A, B and C come from unmarked rows;
' the ranking works the same for either kind of row.
vergleich:
                If Val(A) > Val(B) Then
                    If Val(B) > Val(C) Then
                        DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        GoTo korrektur
                    ElseIf Val(B) < Val(C) Then
                        If A > Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            GoTo korrektur
                        ElseIf A < Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            GoTo korrektur
                        ElseIf Val(A) = Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            GoTo korrektur
                        End If
                    ElseIf Val(B) = Val(C) Then
                        DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        GoTo korrektur
                    End If
                End If
                ' Every path in the A > B block above ends in a jump, so this test is reached only
                ' with A <= B; this If and the ElseIf for A = B cover that rest.
                If Val(A) < Val(B) Then
                    If Val(B) > Val(C) Then
                        If Val(A) > Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            GoTo korrektur
                        ElseIf Val(A) < Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            GoTo korrektur
                        ElseIf Val(A) = Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            GoTo korrektur
                        End If
                    ElseIf Val(B) < Val(C) Then
                        DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        GoTo korrektur
                    ElseIf Val(B) = Val(C) Then
                        If Val(A) > Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            GoTo korrektur
                        ElseIf Val(A) < Val(C) Then
                            DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            GoTo korrektur
                        End If
                    End If
                ElseIf Val(A) = Val(B) Then
                    ' As in the first copy of the ranking, the A = B cases without a jump run on
                    ' into korrektur, which is the next line.
                    If Val(B) < Val(C) Then
                        DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                    ElseIf Val(B) > Val(C) Then
                        DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                    ElseIf Val(B) = Val(C) Then
                        DGVScoreZet.Rows(n1).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n1).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n2).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(n3).Cells(6).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                    End If
                End If
                'Matchpunktscore
korrektur:
                ' korrektur rescales every row without "§", up to RowCount - 1, by (N * old + anz)
                ' / (N - anz) with N = RowCount - 1, rounded to one decimal. With seven counted
                ' rows and two marked, old = 4 becomes (28 + 2) / 5 = 6.0.
                For m = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then

                    Else
                        DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(m).Cells(0).Value) + ((DGVScoreZet.RowCount - 1) - ((DGVScoreZet.RowCount - 1) - anz))) / (DGVScoreZet.RowCount - 1 - anz)), 1)
                        DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(m).Cells(6).Value) + ((DGVScoreZet.RowCount - 1) - ((DGVScoreZet.RowCount - 1) - anz))) / (DGVScoreZet.RowCount - 1 - anz)), 1)
                    End If
                Next
                GoTo match
            End If
            ' Three unmarked rows, reached only when none of the earlier tests applied, for
            ' example four counted rows with one marked. The ranking at vergleich sets columns 0
            ' and 6 of the three unmarked rows. Those rows carry no "§", so korrektur then
            ' rescales them again with anz.
            If ests = 3 Then
                m = 0
                ' Do While keeps going while the row carries "§", so m stops on the next unmarked
                ' row; ests = 3 ensures three such rows exist among the counted rows.
                Do While InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§")
                    m = m + 1
                Loop
                A = Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)
                n1 = m
                m = m + 1
                Do While InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§")
                    m = m + 1
                Loop
                B = Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)
                n2 = m
                m = m + 1
                Do While InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§")
                    m = m + 1
                Loop
                C = Mid(DGVScoreZet.Rows(m).Cells(3).Value, 2)
                n3 = m
                GoTo vergleich
            End If
            ' Both kinds with more than three rows each, for example eight counted rows split four
            ' and four. A combination that meets none of the tests in this branch, such as four
            ' counted rows that are all marked, leaves the method without the steps at match.
            If anz > 3 And ests > 3 Then
                For m = 0 To DGVScoreZet.RowCount - 2
                    If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "&") Or InStr(DGVScoreZet.Rows(m).Cells(3).Value, "%") Then

                    Else
                        If InStr(DGVScoreZet.Rows(m).Cells(3).Value, "§") Then
                            ' Marked rows use ests as k and unmarked rows use anz, each by (N *
                            ' old + k) / (N - k). With N = 8 and k = 4, old = 3 becomes (24 + 4) /
                            ' 4 = 7.0.
                            DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(m).Cells(0).Value) + ((DGVScoreZet.RowCount - 1) - ((DGVScoreZet.RowCount - 1) - ests))) / (DGVScoreZet.RowCount - 1 - ests)), 1)
                            DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(m).Cells(6).Value) + ((DGVScoreZet.RowCount - 1) - ((DGVScoreZet.RowCount - 1) - ests))) / (DGVScoreZet.RowCount - 1 - ests)), 1)
                        Else
                            DGVScoreZet.Rows(m).Cells(0).Value = Math.Round(((((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(m).Cells(0).Value) + ((DGVScoreZet.RowCount - 1) - ((DGVScoreZet.RowCount - 1) - anz))) / (DGVScoreZet.RowCount - 1 - anz)), 1)
                            DGVScoreZet.Rows(m).Cells(6).Value = Math.Round(((((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(m).Cells(6).Value) + ((DGVScoreZet.RowCount - 1) - ((DGVScoreZet.RowCount - 1) - anz))) / (DGVScoreZet.RowCount - 1 - anz)), 1)
                        End If
                    End If
                Next
                GoTo match
            End If
        End If
    End Sub
End Class
