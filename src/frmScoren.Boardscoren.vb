' Scores one board held in the DGVScoreZet grid, where each row has a result text in column 2,
' pair entries in columns 1 and 3, and the two sides' scores in columns 0 and 4. Boardscoren
' counts four markers in those texts into the class fields fp, fobo, spsc and pro. It then lets
' MatchPunktScoren do the basic scoring and adjusts columns 0 and 4 for the one marker kind it
' handles. DGVScoErsZet serves as a scratch grid read by row index, and for § rows the win column
' 12 of DGVSiegliste can be raised directly. Every path that finishes scoring ends at Abschluss,
' which calls five further methods in a fixed order.
Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Branches are tried in a fixed order: % rows first, then &amp;, then §, then 'Paar fehlt'.
    ''' The % and &amp; branches always jump to Abschluss, while the § branch can fall through to
    ''' the 'Paar fehlt' branch. Below, T stands for (RowCount - 2) * 2, the value every percentage
    ''' here is taken of; with RowCount 6, T is 8. The labels A_1 to A_5 and Auswertung2 let several
    ''' § cases share one ranking table and one rescaling loop.
    ''' </summary>
    Sub Boardscoren()

        Dim Reihe As Integer
        Dim y As Integer
        Dim Split3() As String
        Dim Split6() As String
        ' Index into DGVSiegliste while win counts for § rows are raised.
        Dim SieglistenReihe As Integer
        ' Row indexes of the three rows compared in the three-row ranking; the texts after their
        ' first character go into DreierBoard1 to DreierBoard3.
        Dim DreierBoard1Reihe As Integer
        Dim DreierBoard2Reihe As Integer
        Dim DreierBoard3Reihe As Integer
        ' Counts over rows 0 to RowCount - 2 in the § branch: rows with § go into
        ' BoardErsatzCaseTwoBoards and all others into BoardErsatzCaseOneBoard, so the two always
        ' add up to RowCount - 1.
        Dim BoardErsatzCaseOneBoard As Integer
        Dim BoardErsatzCaseTwoBoards As Integer
        ' Hold a row text minus its first character; they are mostly compared through Val, so a
        ' text with no leading number compares as 0.
        Dim DreierBoard1 As String
        Dim DreierBoard2 As String
        Dim DreierBoard3 As String
        Dim BoardNummerCaseTwoBoard As Integer
        ' Number of rows with none of %, § and 'Paar fehlt', used as the divisor in the 'Paar
        ' fehlt' branch.
        Dim BoardNrDrei As Integer

        ' These counters are class fields, so they are cleared before each count; otherwise the
        ' counts from the last board scored would add up. Their values stay readable after the
        ' method returns.
        fp = 0
        fobo = 0
        spsc = 0
        pro = 0

        ' Counting stops at RowCount - 2, leaving the grid's last row out; T uses the same row
        ' count. A row can hold several markers and then adds to each counter. InStr returns 0 for
        ' an empty cell, so an empty text counts as no marker.
        For Reihe = 0 To DGVScoreZet.RowCount - 2
            If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "Paar fehlt") Then fp += 1
            If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then fobo += 1
            If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "&") Then spsc += 1
            If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "%") Then pro += 1
        Next

        ' With no marker on any row, MatchPunktScoren alone scores the board, and control skips
        ' the Else to reach Abschluss.
        If fp = 0 And fobo = 0 And spsc = 0 And pro = 0 Then
            'Kein Paar fehlt, kein OBo fehlt, kein Split, kein Prozent
            MatchPunktScoren()

        Else

            ' Percentage rows take precedence: if any row has %, this branch handles the whole
            ' board, and &, § or 'Paar fehlt' rows on it get only the general rescaling below.
            If pro <> 0 Then
                MatchPunktScoren()
                For Reihe = 0 To DGVScoreZet.RowCount - 2
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "%") Then
                        ' A text such as '60%40' splits into '60' and '40'; with T 8, column 0
                        ' becomes 60 * 8 / 100 = 4.8 and column 4 becomes 3.2. An empty or
                        ' non-numeric part makes CInt throw, and any part after a second % is
                        ' ignored.
                        Split3 = Split(DGVScoreZet.Rows(Reihe).Cells(2).Value, "%")
                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round((CInt(Split3(0)) * ((DGVScoreZet.RowCount - 2) * 2)) / 100, 1)
                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round((CInt(Split3(1)) * ((DGVScoreZet.RowCount - 2) * 2)) / 100, 1)
                    End If
                Next

                'Rest auf Average setzen
                For Reihe = 0 To DGVScoreZet.RowCount - 2
                    ' Every row without % is rescaled as (N * old + pro) / (N - pro) with N =
                    ' RowCount - 1, since N - (N - pro) equals pro. With RowCount 6 and one % row,
                    ' a column 0 value of 3 becomes (15 + 1) / 4 = 4.0. Each result is rounded to
                    ' one decimal.
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "%") Then
                    Else
                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(Reihe).Cells(0).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - pro))) / (DGVScoreZet.RowCount - 1 - pro), 1)
                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(Reihe).Cells(4).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - pro))) / (DGVScoreZet.RowCount - 1 - pro), 1)
                    End If
                Next
                GoTo Abschluss

            End If

            ' The board is scored twice, the first time with every split row holding its first
            ' variant and the second time with every split row holding its second, so the split
            ' rows are measured against each other too.
            If spsc <> 0 Then
                ' DGVScoErsZet keeps each row's text in column 2 and, after the first scoring, its
                ' column 0. One row is added per DGVScoreZet row, in the same order.
                DGVScoErsZet.Rows.Clear()
                ' This loop and the two below run to RowCount - 1, so the grid's last row is
                ' copied and restored as well, unlike in the counting loop at the top.
                For Reihe = 0 To DGVScoreZet.RowCount - 1
                    DGVScoErsZet.Rows.Add(Nothing, Nothing, DGVScoreZet.Rows(Reihe).Cells(2).Value, Nothing, Nothing)
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "&") Then
                        ' A text 'a&b' is cut to 'a' for the first scoring, and anything after a
                        ' second & is never used. The full text survives only in DGVScoErsZet
                        ' column 2 until it is written back.
                        Split6 = Split(DGVScoreZet.Rows(Reihe).Cells(2).Value, "&")
                        DGVScoreZet.Rows(Reihe).Cells(2).Value = Split6(0)
                    End If
                Next

                ' First scoring: every split row holds its first variant.
                MatchPunktScoren()

                ' Column 0 from the first scoring is kept in the scratch grid before the second
                ' scoring overwrites it. The & test reads the scratch copy because column 2 of
                ' DGVScoreZet now holds the cut text.
                For y = 0 To DGVScoreZet.RowCount - 1
                    DGVScoErsZet.Rows(y).Cells(0).Value = DGVScoreZet.Rows(y).Cells(0).Value
                    If InStr(DGVScoErsZet.Rows(y).Cells(2).Value, "&") Then
                        Split6 = Split(DGVScoErsZet.Rows(y).Cells(2).Value, "&")
                        ' Split6(1) is the second variant; a text ending in & gives an empty
                        ' second variant.
                        DGVScoreZet.Rows(y).Cells(2).Value = Split6(1)
                    End If
                Next

                ' Second scoring with every split row holding its second variant; its column 4
                ' values stay as they are.
                MatchPunktScoren()

                ' Column 0 is restored from the first scoring, so the first side keeps its scores
                ' from the first variants and the second side its scores from the second. The
                ' "first&second" texts go back so the markers are still there the next time the
                ' board is scored.
                For y = 0 To DGVScoreZet.RowCount - 1
                    DGVScoreZet.Rows(y).Cells(0).Value = DGVScoErsZet.Rows(y).Cells(0).Value
                    DGVScoreZet.Rows(y).Cells(2).Value = DGVScoErsZet.Rows(y).Cells(2).Value
                Next
                GoTo Abschluss
            End If

            ' Reached only when no row has % or &, because both branches above always end at
            ' Abschluss.
            If fobo <> 0 Then
                BoardErsatzCaseTwoBoards = 0
                BoardErsatzCaseOneBoard = 0
                SieglistenReihe = 0
                BoardNummerCaseTwoBoard = 0
                ' The scratch grid is cleared first, so rows from an earlier board or from the &
                ' branch cannot mix into the match below.
                DGVScoErsZet.Rows.Clear()

                For Reihe = 0 To DGVScoreZet.RowCount - 2
                    ' Columns 1 to 3 are copied for rows 0 to RowCount - 2, and columns 0 and 4
                    ' are left empty.
                    DGVScoErsZet.Rows.Add(Nothing, DGVScoreZet.Rows(Reihe).Cells(1).Value, DGVScoreZet.Rows(Reihe).Cells(2).Value, DGVScoreZet.Rows(Reihe).Cells(3).Value, Nothing)
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                        BoardErsatzCaseTwoBoards += 1
                    Else
                        BoardErsatzCaseOneBoard += 1
                    End If
                Next

                ' MatchPunktScoren scores the whole board first. ErsatzScoreZettelScoren runs
                ' after the copy above, and the loop below reads its results from DGVScoErsZet
                ' columns 0 and 4.
                MatchPunktScoren()
                ErsatzScoreZettelScoren()

                ' Each § row takes its scores from the scratch row whose columns 1 and 3 both
                ' match. If several scratch rows match, the last one wins. A § row with no match
                ' keeps the MatchPunktScoren result.
                For Reihe = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                        For y = 0 To DGVScoErsZet.RowCount - 1
                            If DGVScoErsZet.Rows(y).Cells(1).Value = DGVScoreZet.Rows(Reihe).Cells(1).Value And DGVScoErsZet.Rows(y).Cells(3).Value = DGVScoreZet.Rows(Reihe).Cells(3).Value Then
                                DGVScoreZet.Rows(Reihe).Cells(0).Value = CDec(DGVScoErsZet.Rows(y).Cells(0).Value)
                                DGVScoreZet.Rows(Reihe).Cells(4).Value = CDec(DGVScoErsZet.Rows(y).Cells(4).Value)
                            End If
                        Next
                    End If
                Next

                ' A single § row on a board with T of 8 or more gets 60% on both sides, 4.8 and
                ' 4.8 with T 8, and A_1 then rescales the other rows.
                If BoardErsatzCaseTwoBoards = 1 And (DGVScoreZet.RowCount - 2) * 2 >= 8 Then
                    For Reihe = 0 To DGVScoreZet.RowCount - 1
                        If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                            DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            GoTo A_1
                        End If
                    Next
                End If

                ' Two § rows with T 4 add 1 to both sides of every row up to RowCount - 2, and
                ' with T 6 they add 2. Both cases go straight to Abschluss without any rescaling.
                If BoardErsatzCaseTwoBoards = 2 And (DGVScoreZet.RowCount - 2) * 2 = 4 Then
                    For Reihe = 0 To DGVScoreZet.RowCount - 2
                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(DGVScoreZet.Rows(Reihe).Cells(0).Value + 1, 1)
                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(DGVScoreZet.Rows(Reihe).Cells(4).Value + 1, 1)
                    Next
                    GoTo Abschluss
                End If
                If BoardErsatzCaseTwoBoards = 2 And (DGVScoreZet.RowCount - 2) * 2 = 6 Then
                    For Reihe = 0 To DGVScoreZet.RowCount - 2
                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(DGVScoreZet.Rows(Reihe).Cells(0).Value + 2, 1)
                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(DGVScoreZet.Rows(Reihe).Cells(4).Value + 2, 1)
                    Next
                    GoTo Abschluss
                End If
                ' Two § rows with T 8: each § row is paired with a later § row, and their numbers
                ' after the first character decide the shares. The first pair found ends the
                ' search through A_2.
                If BoardErsatzCaseTwoBoards = 2 And (DGVScoreZet.RowCount - 2) * 2 = 8 Then
                    For Reihe = 0 To DGVScoreZet.RowCount - 2
                        If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                            ' Starting at Reihe + 1 means each pair is looked at once with the
                            ' earlier row first, so the 'upper' row in the comparisons below is
                            ' always the earlier one.
                            For y = Reihe + 1 To DGVScoreZet.RowCount - 2
                                If InStr(DGVScoreZet.Rows(y).Cells(2).Value, "§") Then
                                    ' Equal numbers give both rows 60% on each side, 4.8 with T 8.
                                    ' Val(Mid(text, 2)) drops the first character and reads the
                                    ' leading number, so '§420' gives 420, and a text with no
                                    ' leading number gives 0.
                                    If Val(Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)) = Val(Mid(DGVScoreZet.Rows(y).Cells(2).Value, 2)) Then
                                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                        DGVScoreZet.Rows(y).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                        DGVScoreZet.Rows(y).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                        GoTo A_2
                                    End If

                                    ' The higher number gets 65% in column 0 and 55% in column 4,
                                    ' 5.2 and 4.4 with T 8; the other row gets the mirror, 4.4 and
                                    ' 5.2.
                                    If Val(Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)) > Val(Mid(DGVScoreZet.Rows(y).Cells(2).Value, 2)) Then
                                        'Der GrößereValue KOmmt in die Row Die drüber liegt!
                                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                        DGVScoreZet.Rows(y).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                        DGVScoreZet.Rows(y).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                        GoTo A_2
                                    End If

                                    ' Mirror case: the later row holds the higher number and gets
                                    ' 65% in column 0.
                                    If Val(Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)) < Val(Mid(DGVScoreZet.Rows(y).Cells(2).Value, 2)) Then
                                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                        DGVScoreZet.Rows(y).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                        DGVScoreZet.Rows(y).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                        GoTo A_2
                                    End If
                                End If
                            Next
                        End If
                    Next
' Win counting for § rows: each side is matched against DGVSiegliste column 1 on its own, column 1
' with column 0 and column 3 with column 4. A match raises column 12 by one when the score rounds
' to at least Math.Round(4.8), which is 5. Math.Round without digits rounds halves to even, so
' with T 8 the values 5.2 and 4.8 count and 4.4 does not.
A_2:
                    For Reihe = 0 To DGVScoreZet.RowCount - 2
                        If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                            ' DGVSiegliste is scanned only up to its RowCount - 2, so its last row
                            ' is never matched.
                            For SieglistenReihe = 0 To DGVSiegliste.RowCount - 2
                                If DGVSiegliste.Rows(SieglistenReihe).Cells(1).Value = DGVScoreZet.Rows(Reihe).Cells(1).Value And Math.Round(DGVScoreZet.Rows(Reihe).Cells(0).Value) >= Math.Round(4.8) Then
                                    DGVSiegliste.Rows(SieglistenReihe).Cells(12).Value += 1
                                End If

                                ' Same test for the pair in column 3 against column 4, so both
                                ' pairs on one § row can be credited on the same board.
                                If DGVSiegliste.Rows(SieglistenReihe).Cells(1).Value = DGVScoreZet.Rows(Reihe).Cells(3).Value And Math.Round(DGVScoreZet.Rows(Reihe).Cells(4).Value) >= Math.Round(4.8) Then
                                    DGVSiegliste.Rows(SieglistenReihe).Cells(12).Value += 1
                                End If
                            Next
                        End If
                    Next
                Else
                    ' Three § rows with T 6 add 1 to both sides of every row, and with T 8 they
                    ' add 2; both go straight to Abschluss.
                    If BoardErsatzCaseTwoBoards = 3 And (DGVScoreZet.RowCount - 2) * 2 = 6 Then
                        For Reihe = 0 To DGVScoreZet.RowCount - 2
                            DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(DGVScoreZet.Rows(Reihe).Cells(0).Value + 1, 1)
                            DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(DGVScoreZet.Rows(Reihe).Cells(4).Value + 1, 1)
                        Next
                        GoTo Abschluss
                    End If
                    If BoardErsatzCaseTwoBoards = 3 And (DGVScoreZet.RowCount - 2) * 2 = 8 Then
                        For Reihe = 0 To DGVScoreZet.RowCount - 2
                            DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(DGVScoreZet.Rows(Reihe).Cells(0).Value + 2, 1)
                            DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(DGVScoreZet.Rows(Reihe).Cells(4).Value + 2, 1)
                        Next
                        GoTo Abschluss
                    End If
                    ' Only three § rows with T 10 reach the ranking below; every other combination
                    ' continues at A_4.
                    If Not (BoardErsatzCaseTwoBoards = 3 And (DGVScoreZet.RowCount - 2) * 2 = 10) Then GoTo A_4

                    ' Three scans find the first, second and third § rows in order, each starting
                    ' one row after the previous hit. They have no upper bound and rely on the
                    ' count of 3 to meet three § rows before the end of the grid.
                    y = 0
                    Do
                        If InStr(DGVScoreZet.Rows(y).Cells(2).Value, "§") Then
                            DreierBoard1 = Mid(DGVScoreZet.Rows(y).Cells(2).Value, 2)
                            DreierBoard1Reihe = y
                            y += 1
                            Exit Do
                        End If
                        y += 1
                    Loop

                    Do
                        If InStr(DGVScoreZet.Rows(y).Cells(2).Value, "§") Then
                            DreierBoard2 = Mid(DGVScoreZet.Rows(y).Cells(2).Value, 2)
                            DreierBoard2Reihe = y
                            y += 1
                            Exit Do
                        End If
                        y += 1
                    Loop

                    Do
                        If InStr(DGVScoreZet.Rows(y).Cells(2).Value, "§") Then
                            DreierBoard3 = Mid(DGVScoreZet.Rows(y).Cells(2).Value, 2)
                            DreierBoard3Reihe = y
                            y += 1
                            Exit Do
                        End If
                        y += 1
                    Loop

                    ' Ranking table: the highest number gets 70% in column 0 and 50% in column 4,
                    ' the middle one 60% and 60%, and the lowest 50% and 70%. Two rows tied at the
                    ' top share 65% and 55%, two tied at the bottom share 55% and 65%, and three
                    ' equal rows all get 60%. Each row's two sides add up to 120% of T. With T 10,
                    ' the numbers 420, 300 and 300 give the first row 7 and 5, and the other two
                    ' 5.5 and 6.5.
                    If Val(DreierBoard1) > Val(DreierBoard2) Then
                        If Val(DreierBoard2) > Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            GoTo A_3
                        End If
                        ' Here the second number is below the third, so comparing the first with
                        ' the third decides which of them is highest.
                        If Val(DreierBoard2) < Val(DreierBoard3) Then
                            If DreierBoard1 > Val(DreierBoard3) Then
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                GoTo A_3
                            End If
                            If DreierBoard1 < Val(DreierBoard3) Then
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                                GoTo A_3
                            End If
                            If Val(DreierBoard1) = Val(DreierBoard3) Then
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                GoTo A_3
                            End If
                        End If
                        ' Second and third tie below the first, so they share 55% and 65%.
                        If Val(DreierBoard2) = Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            GoTo A_3
                        End If
                    End If

                    ' First below second: the second or the third can be highest, depending on the
                    ' comparisons below.
                    If Val(DreierBoard1) < Val(DreierBoard2) Then
                        If Val(DreierBoard2) > Val(DreierBoard3) Then
                            If Val(DreierBoard1) > Val(DreierBoard3) Then
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                                GoTo A_3
                            End If
                            If Val(DreierBoard1) < Val(DreierBoard3) Then
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                GoTo A_3
                            End If
                            If Val(DreierBoard1) = Val(DreierBoard3) Then
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                GoTo A_3
                            End If
                        End If
                        If Val(DreierBoard2) < Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            GoTo A_3
                        End If
                        If Val(DreierBoard2) = Val(DreierBoard3) Then
                            If Val(DreierBoard1) > Val(DreierBoard3) Then
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                GoTo A_3
                            End If
                            If Val(DreierBoard1) < Val(DreierBoard3) Then
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                GoTo A_3
                            End If
                        End If
                    End If

                    ' First and second tie. This block has no jumps and falls through to A_3 in
                    ' every case.
                    If Val(DreierBoard1) = Val(DreierBoard2) Then
                        If Val(DreierBoard2) < Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        ElseIf Val(DreierBoard2) > Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        ElseIf Val(DreierBoard2) = Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        End If
                    End If
                End If
' Rows without § are rescaled as (N * old + k) / (N - k), with N = RowCount - 1 and k the number
' of § rows, rounded to one decimal. The loop runs to RowCount - 1 and so includes the grid's last
' row. With RowCount 7 and k 3, a value of 4 becomes (24 + 3) / 3 = 9.0.
A_3:
                For Reihe = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                    Else
                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(Reihe).Cells(0).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - BoardErsatzCaseTwoBoards))) / (DGVScoreZet.RowCount - 1 - BoardErsatzCaseTwoBoards), 1)
                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(Reihe).Cells(4).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - BoardErsatzCaseTwoBoards))) / (DGVScoreZet.RowCount - 1 - BoardErsatzCaseTwoBoards), 1)
                    End If
                Next

                ' Two § rows had their wins counted at A_2 already.
                If BoardErsatzCaseTwoBoards = 2 Then GoTo Abschluss

                ' Only the three-row case with T 10 reaches this loop. Its § rows hold values from
                ' 5 to 7, and each rounds to 5 or more (5.5 to 6 and 6.5 to 6 under
                ' round-half-to-even), so every side found in DGVSiegliste gets a win.
                For Reihe = 0 To DGVScoreZet.RowCount - 2
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                        For SieglistenReihe = 0 To DGVSiegliste.RowCount - 2
                            If DGVSiegliste.Rows(SieglistenReihe).Cells(1).Value = DGVScoreZet.Rows(Reihe).Cells(1).Value And Math.Round(DGVScoreZet.Rows(Reihe).Cells(0).Value) >= Math.Round(4.8) Then
                                DGVSiegliste.Rows(SieglistenReihe).Cells(12).Value += 1
                            End If

                            If DGVSiegliste.Rows(SieglistenReihe).Cells(1).Value = DGVScoreZet.Rows(Reihe).Cells(3).Value And Math.Round(DGVScoreZet.Rows(Reihe).Cells(4).Value) >= Math.Round(4.8) Then
                                DGVSiegliste.Rows(SieglistenReihe).Cells(12).Value += 1
                            End If
                        Next
                    End If
                Next
                GoTo Abschluss

' Reached for § counts and T values that none of the cases above handles, for example two § rows
' with T 10 or three with T 12.
A_4:
                ' Gives a lone § row 60% on both sides before the rescaling at A_1.
                If BoardErsatzCaseTwoBoards = 1 And (DGVScoreZet.RowCount - 2) * 2 >= 8 Then
                    For Reihe = 0 To DGVScoreZet.RowCount - 1
                        If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                            DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            GoTo A_1
                        End If
                    Next
                End If

                ' With exactly one row lacking §, the first such row gets 60% on both sides, 4.8
                ' with T 8. The board then goes to Abschluss without rescaling any row.
                If BoardErsatzCaseOneBoard = 1 And (DGVScoreZet.RowCount - 2) * 2 >= 8 Then
                    For Reihe = 0 To DGVScoreZet.RowCount - 1
                        If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                        Else
                            DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            GoTo Abschluss
                        End If
                    Next
                End If

                ' Two § rows reach this point only when T is not 4, 6 or 8. The higher number gets
                ' 65% and 55%, the lower 55% and 65%, and equal numbers 60% each; with T 10 that
                ' is 6.5 and 5.5, or 6 and 6.
                If BoardErsatzCaseTwoBoards = 2 Then
                    For Reihe = 0 To DGVScoreZet.RowCount - 1
                        If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                            For y = Reihe + 1 To DGVScoreZet.RowCount - 1
                                If InStr(DGVScoreZet.Rows(y).Cells(2).Value, "§") Then
                                    ' Same comparison as in the T 8 case, but these loops run to
                                    ' RowCount - 1 and each outcome continues at A_1 instead of
                                    ' the win counting.
                                    If Val(Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)) > Val(Mid(DGVScoreZet.Rows(y).Cells(2).Value, 2)) Then
                                        'Der GrößereValue KOmmt in die Row Die drüber liegt!
                                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                        DGVScoreZet.Rows(y).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                        DGVScoreZet.Rows(y).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                        GoTo A_1
                                    End If

                                    If Val(Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)) < Val(Mid(DGVScoreZet.Rows(y).Cells(2).Value, 2)) Then
                                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                        DGVScoreZet.Rows(y).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                        DGVScoreZet.Rows(y).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                        GoTo A_1
                                    End If

                                    If Val(Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)) = Val(Mid(DGVScoreZet.Rows(y).Cells(2).Value, 2)) Then
                                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                        DGVScoreZet.Rows(y).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                        DGVScoreZet.Rows(y).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                        GoTo A_1
                                    End If
                                End If
                            Next
                        End If
                    Next
                End If

                ' The first row without § is compared with the next row without §. One
                ' comparison always holds, so only that single pair is set before the jump.
                If BoardErsatzCaseOneBoard = 2 Then
                    For Reihe = 0 To DGVScoreZet.RowCount - 1
                        For y = Reihe + 1 To DGVScoreZet.RowCount - 1
                            ' The Or of two InStr positions is nonzero if either text holds §, so
                            ' any pair that includes a § row is skipped.
                            If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Or InStr(DGVScoreZet.Rows(y).Cells(2).Value, "§") Then
                            Else
                                If Val(Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)) > Val(Mid(DGVScoreZet.Rows(y).Cells(2).Value, 2)) Then
                                    'Der GrößereValue KOmmt in die Row Die drüber liegt!
                                    DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                    DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                    DGVScoreZet.Rows(y).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                    DGVScoreZet.Rows(y).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                    ' Unlike the § pairs, this case skips the A_1 rescaling and
                                    ' goes straight to Abschluss.
                                    GoTo Abschluss
                                End If

                                If Val(Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)) < Val(Mid(DGVScoreZet.Rows(y).Cells(2).Value, 2)) Then
                                    DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                    DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                    DGVScoreZet.Rows(y).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                                    DGVScoreZet.Rows(y).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                                    GoTo Abschluss
                                End If

                                If Val(Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)) = Val(Mid(DGVScoreZet.Rows(y).Cells(2).Value, 2)) Then
                                    DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                    DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                    DGVScoreZet.Rows(y).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                    DGVScoreZet.Rows(y).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                                    GoTo Abschluss
                                End If
                            End If
                        Next
                    Next
                End If

                ' Three § rows with a T other than 6, 8 or 10 are ranked below; anything else goes
                ' on to A_5.
                If BoardErsatzCaseTwoBoards <> 3 Then GoTo A_5

                ' Same three scans as in the T 10 case, this time with Reihe as the cursor; they
                ' rely on the count of 3 to stop.
                Reihe = 0
                Do
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                        DreierBoard1 = Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)
                        DreierBoard1Reihe = Reihe
                        Reihe += 1
                        Exit Do
                    End If
                    Reihe += 1
                Loop

                Do
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                        DreierBoard2 = Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)
                        DreierBoard2Reihe = Reihe
                        Reihe += 1
                        Exit Do
                    End If
                    Reihe += 1
                Loop

                Do
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                        DreierBoard3 = Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)
                        DreierBoard3Reihe = Reihe
                        Reihe += 1
                        Exit Do
                    End If
                    Reihe += 1
                Loop
' Auswertung2 applies the same ranking table as the T 10 case, but every outcome continues at A_1.
' With T 12, the highest row gets 8.4 and 6, the middle one 7.2 and 7.2, and tied rows 7.8 and
' 6.6. A_5 also jumps here with three rows that lack §.
Auswertung2:
                If Val(DreierBoard1) > Val(DreierBoard2) Then
                    If Val(DreierBoard2) > Val(DreierBoard3) Then
                        DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        GoTo A_1
                    End If
                    If Val(DreierBoard2) < Val(DreierBoard3) Then
                        If DreierBoard1 > Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            GoTo A_1
                        End If
                        If DreierBoard1 < Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            GoTo A_1
                        End If
                        If Val(DreierBoard1) = Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            GoTo A_1
                        End If
                    End If
                    If Val(DreierBoard2) = Val(DreierBoard3) Then
                        DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        GoTo A_1
                    End If
                End If

                If Val(DreierBoard1) < Val(DreierBoard2) Then
                    If Val(DreierBoard2) > Val(DreierBoard3) Then
                        If Val(DreierBoard1) > Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            GoTo A_1
                        End If
                        If Val(DreierBoard1) < Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                            GoTo A_1
                        End If
                        If Val(DreierBoard1) = Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            GoTo A_1
                        End If
                    End If
                    If Val(DreierBoard2) < Val(DreierBoard3) Then
                        DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        GoTo A_1
                    End If
                    If Val(DreierBoard2) = Val(DreierBoard3) Then
                        If Val(DreierBoard1) > Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            GoTo A_1
                        End If
                        If Val(DreierBoard1) < Val(DreierBoard3) Then
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                            DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                            GoTo A_1
                        End If
                    End If
                End If

                ' The tie block uses ElseIf without jumps and falls through to A_1.
                If Val(DreierBoard1) = Val(DreierBoard2) Then
                    If Val(DreierBoard2) < Val(DreierBoard3) Then
                        DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                    ElseIf Val(DreierBoard2) > Val(DreierBoard3) Then
                        DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 65) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 55) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 50) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 70) / 100, 1)
                    ElseIf Val(DreierBoard2) = Val(DreierBoard3) Then
                        DGVScoreZet.Rows(DreierBoard1Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard1Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard2Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard2Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard3Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                        DGVScoreZet.Rows(DreierBoard3Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 2) * 2 * 60) / 100, 1)
                    End If
                End If
' Same rescaling as at A_3, with k the number of § rows. With RowCount 6 and one § row, a value of
' 3 becomes (15 + 1) / 4 = 4.0. Rows ranked after coming from A_5 have no § and are rescaled here
' as well.
A_1:
                For Reihe = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                    Else
                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(Reihe).Cells(0).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - BoardErsatzCaseTwoBoards))) / (DGVScoreZet.RowCount - 1 - BoardErsatzCaseTwoBoards), 1)
                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(Reihe).Cells(4).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - BoardErsatzCaseTwoBoards))) / (DGVScoreZet.RowCount - 1 - BoardErsatzCaseTwoBoards), 1)
                    End If
                Next
                GoTo Abschluss

' Three rows without § are found by skipping § rows and then ranked with the same table at
' Auswertung2. The scans have no upper bound and rely on the count of 3.
A_5:
                If BoardErsatzCaseOneBoard = 3 Then
                    Reihe = 0
                    Do While InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§")
                        Reihe += 1
                    Loop
                    DreierBoard1 = Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)
                    DreierBoard1Reihe = Reihe
                    Reihe += 1

                    Do While InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§")
                        Reihe += 1
                    Loop
                    DreierBoard2 = Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)
                    DreierBoard2Reihe = Reihe
                    Reihe += 1

                    Do While InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§")
                        Reihe += 1
                    Loop
                    DreierBoard3 = Mid(DGVScoreZet.Rows(Reihe).Cells(2).Value, 2)
                    DreierBoard3Reihe = Reihe
                    GoTo Auswertung2
                End If

                ' When both counts exceed 3, § rows are rescaled with k = BoardErsatzCaseOneBoard
                ' and the other rows with k = BoardErsatzCaseTwoBoards. With RowCount 10, four §
                ' rows and five others, a § row's 3 becomes (27 + 5) / 4 = 8.0, and another row's
                ' 3 becomes (27 + 4) / 5 = 6.2.
                If BoardErsatzCaseTwoBoards > 3 And BoardErsatzCaseOneBoard > 3 Then
                    For Reihe = 0 To DGVScoreZet.RowCount - 2
                        ' Rows with 'Paar fehlt' are left unchanged; & and % rows cannot occur
                        ' here, because those branches always end at Abschluss.
                        If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "Paar fehlt") Or InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "&") Or InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "%") Then
                        Else
                            If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Then
                                DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(Reihe).Cells(0).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - BoardErsatzCaseOneBoard))) / (DGVScoreZet.RowCount - 1 - BoardErsatzCaseOneBoard), 1)
                                DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(Reihe).Cells(4).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - BoardErsatzCaseOneBoard))) / (DGVScoreZet.RowCount - 1 - BoardErsatzCaseOneBoard), 1)
                            Else
                                DGVScoreZet.Rows(Reihe).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(Reihe).Cells(0).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - BoardErsatzCaseTwoBoards))) / (DGVScoreZet.RowCount - 1 - BoardErsatzCaseTwoBoards), 1)
                                DGVScoreZet.Rows(Reihe).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(Reihe).Cells(4).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - BoardErsatzCaseTwoBoards))) / (DGVScoreZet.RowCount - 1 - BoardErsatzCaseTwoBoards), 1)
                            End If
                        End If
                    Next
                    GoTo Abschluss
                End If
            End If

            ' Reached when no row has %, & or §, or when the § branch matched none of its cases.
            ' If fp is 0 as well, the method then ends at Exit Sub.
            If fp <> 0 Then
                BoardNrDrei = 0
                MatchPunktScoren()

                ' BoardNrDrei counts rows with none of %, § and 'Paar fehlt'; it becomes the
                ' divisor below.
                For Reihe = 0 To DGVScoreZet.RowCount - 2
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "%") Or InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Or InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "Paar fehlt") Then
                    Else
                        BoardNrDrei += 1
                    End If
                Next

                For Reihe = 0 To DGVScoreZet.RowCount - 2
                    ' Rows marked 'Paar fehlt' lose both scores, whatever MatchPunktScoren gave
                    ' them.
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "Paar fehlt") Then
                        DGVScoreZet.Rows(Reihe).Cells(0).Value = Nothing
                        DGVScoreZet.Rows(Reihe).Cells(4).Value = Nothing
                    End If
                    If InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "%") Or InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "§") Or InStr(DGVScoreZet.Rows(Reihe).Cells(2).Value, "Paar fehlt") Then
                    Else
                        ' Every other row is scaled by (RowCount - 1) / BoardNrDrei without
                        ' rounding. With RowCount 6 and one 'Paar fehlt' row, BoardNrDrei is 4,
                        ' and a column 0 value of 3 becomes 3 * 5 / 4 = 3.75.
                        DGVScoreZet.Rows(Reihe).Cells(0).Value = DGVScoreZet.Rows(Reihe).Cells(0).Value * (DGVScoreZet.RowCount - 1) / BoardNrDrei
                        DGVScoreZet.Rows(Reihe).Cells(4).Value = DGVScoreZet.Rows(Reihe).Cells(4).Value * (DGVScoreZet.RowCount - 1) / BoardNrDrei
                        ' A side that scaled to 0 is rebuilt as T minus the other side.
                        If DGVScoreZet.Rows(Reihe).Cells(0).Value = "0" Then
                            DGVScoreZet.Rows(Reihe).Cells(0).Value = (DGVScoreZet.RowCount - 2) * 2 - DGVScoreZet.Rows(Reihe).Cells(4).Value
                        End If
                        If DGVScoreZet.Rows(Reihe).Cells(4).Value = "0" Then
                            DGVScoreZet.Rows(Reihe).Cells(4).Value = (DGVScoreZet.RowCount - 2) * 2 - DGVScoreZet.Rows(Reihe).Cells(0).Value
                        End If

                        ' Column 4 is then set to T minus column 0 on every such row, so both
                        ' sides add up to T; in the example, column 4 becomes 8 - 3.75 = 4.25.
                        DGVScoreZet.Rows(Reihe).Cells(4).Value = (DGVScoreZet.RowCount - 2) * 2 - DGVScoreZet.Rows(Reihe).Cells(0).Value
                    End If
                Next

                GoTo Abschluss
            End If

            ' Reached only when the § rows fit none of the cases above and no row has 'Paar
            ' fehlt'. The board then ends without the Abschluss calls.
            Exit Sub
        End If

' Every path that finishes scoring ends here, including a board with no markers, and the five
' calls run in this order.
Abschluss:
        NullMPPruefen()
        SiegerlisteMitFertigenBoardsErstellen()
        SiegerlisteSpaltenSichern()
        SiegerlisteSortMitRang()
        FertigeBoardsZaehlen()

    End Sub

End Class
