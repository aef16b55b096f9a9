' Fills in scores for the rows of the grid DGVScoreZet. Column 2 of each row holds either a plain
' entry or one marked with "§", and the results go into columns 0 and 4. NullMPPruefen tidies
' columns 0 and 4. FouldBoardBerechnen first scores the "§" rows against each other and then
' scores the remaining plain rows. BtmPaarTausch_Click swaps the values in columns 1 and 3 of row
' ZN. FouldBoardBerechnen saves every column 2 entry in FeBoNr, uses column 2 as scratch space,
' and writes the saved entries back before it finishes; its loops stop before the last grid row.
Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks every row, including the last, and normalises columns 0 and 4: "leer" becomes empty;
    ''' if exactly one of the two is empty it becomes "0,0" and the other is left unrounded; if both
    ''' are filled each is rounded to one decimal; if both are empty the row is left alone.
    ''' </summary>
    Sub NullMPPruefen()
        For i As Integer = 0 To DGVScoreZet.RowCount - 1
            If CStr(DGVScoreZet.Rows(i).Cells(0).Value) = "leer" Then DGVScoreZet.Rows(i).Cells(0).Value = Nothing
            If CStr(DGVScoreZet.Rows(i).Cells(4).Value) = "leer" Then DGVScoreZet.Rows(i).Cells(4).Value = Nothing
            ' An empty pair matches this branch and does nothing, and the two rounding lines below
            ' then skip it because neither cell has a value.
            If DGVScoreZet.Rows(i).Cells(0).Value = Nothing And DGVScoreZet.Rows(i).Cells(4).Value = Nothing Then
            ElseIf DGVScoreZet.Rows(i).Cells(0).Value = Nothing And DGVScoreZet.Rows(i).Cells(4).Value <> Nothing Then
                ' Continue For keeps the filled partner cell from being rounded in this pass.
                DGVScoreZet.Rows(i).Cells(0).Value = "0,0"
                Continue For
            ElseIf DGVScoreZet.Rows(i).Cells(4).Value = Nothing And DGVScoreZet.Rows(i).Cells(0).Value <> Nothing Then
                DGVScoreZet.Rows(i).Cells(4).Value = "0,0"
                Continue For
            End If
            ' Multiplying by 1 turns the late-bound cell value into a number before Math.Round, so
            ' 12.34 is stored as 12.3.
            If DGVScoreZet.Rows(i).Cells(0).Value <> Nothing Then DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(DGVScoreZet.Rows(i).Cells(0).Value * 1, 1)
            If DGVScoreZet.Rows(i).Cells(4).Value <> Nothing Then DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(DGVScoreZet.Rows(i).Cells(4).Value * 1, 1)
        Next
    End Sub

    ''' <summary>
    ''' Chooses a scoring path by the number of "§" rows. With one, two or three such rows, fixed
    ''' percentage pairs are written into column 2 and Boardscoren is called. With none or more than
    ''' three, rows are scored pairwise directly into columns 0 and 4. Every path that changes
    ''' column 2 ends at ZB01, which restores it from FeBoNr.
    ''' </summary>
    Sub FouldBoardBerechnen()
        Dim Reihung As Integer, NeReihung As Integer, FoBoRe As Integer
        Dim FoBo90 As Integer 'wird in einer Schleife benötigt um die Boardnummer kleiner 100 zu erhalten
        Dim FoBo90a As Integer
        Dim FoBo90re As Integer
        Dim Test As Integer = 0
        Dim Test2 As Integer = 0

        ' FeBoNr holds one slot per scored row and is the only record of the original column 2
        ' text once the cases below overwrite it.
        Dim FeBoNr(DGVScoreZet.RowCount - 2) As String
        Dim ReZa As Integer = 0, NeReZa As Integer = 0

        'alle Boardnummer
        For i As Integer = 0 To DGVScoreZet.RowCount - 2
            FeBoNr(i) = DGVScoreZet.Rows(i).Cells(2).Value
        Next
        'Board Reihung <90 und Neureihung der Reihung >170
        For i As Integer = 0 To DGVScoreZet.RowCount - 2
            ' InStr returns a 1-based position, so any nonzero result counts as True; rows without
            ' "§" add to NeReZa instead.
            If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") Then
                ReZa = ReZa + 1
            Else 'die Boards Reihung >170
                NeReZa = NeReZa + 1
            End If
        Next

        ' Case Else also catches ReZa = 0, so a grid with no "§" rows goes through the pairwise
        ' branch.
        Select Case ReZa
            Case 1 'es gibt nur ein Board kleiner 90
                For i As Integer = 0 To DGVScoreZet.RowCount - 2
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") Then
                        ' A lone marked row gets the even pair 60%60; the Exit Sub below is
                        ' reached only if no row matches.
                        DGVScoreZet.Rows(i).Cells(2).Value = "60%60"
                        Boardscoren()
                        GoTo ZB01
                    End If
                Next
                Exit Sub

            Case 2 ' Es gibt zwei Boards
                'Reihung der Boards erkennen2
                For i As Integer = 0 To DGVScoreZet.RowCount - 2
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") Then
                        ' Mid(...,2) drops the first character, the marker, and CInt turns the
                        ' rest into the number compared below; "§7" gives 7, so the remainder must
                        ' be numeric.
                        FoBo90 = CInt(Mid(Trim(DGVScoreZet.Rows(i).Cells(2).Value), 2)) 'Boardnummer
                        FoBoRe = i
                        Exit For
                    End If
                Next
                For i As Integer = FoBoRe + 1 To DGVScoreZet.RowCount - 2 ' letztes Board
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") Then
                        NeReihung = i
                        FoBo90a = CInt(Mid(Trim(DGVScoreZet.Rows(i).Cells(2).Value), 2)) 'Boardnummer
                        ' The higher number gets 65%55 and the lower 55%65, while equal numbers
                        ' both get 60%60; for §9 above §4 the first row gets 65%55.
                        If FoBo90 > FoBo90a Then
                            DGVScoreZet.Rows(FoBoRe).Cells(2).Value = "65%55"
                            DGVScoreZet.Rows(NeReihung).Cells(2).Value = "55%65"
                            Boardscoren()
                            GoTo ZB01
                        ElseIf FoBo90 < FoBo90a Then
                            DGVScoreZet.Rows(FoBoRe).Cells(2).Value = "55%65"
                            DGVScoreZet.Rows(NeReihung).Cells(2).Value = "65%55"
                            Boardscoren()
                            GoTo ZB01
                        Else
                            DGVScoreZet.Rows(FoBoRe).Cells(2).Value = "60%60" : DGVScoreZet.Rows(NeReihung).Cells(2).Value = "60%60"
                            Boardscoren()
                            GoTo ZB01
                        End If
                    End If
                Next
                Exit Sub
            Case 3 'es gibt drei Boards
                For i As Integer = 0 To DGVScoreZet.RowCount - 2
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") Then
                        FoBo90 = CInt(Mid(Trim(DGVScoreZet.Rows(i).Cells(2).Value), 2)) 'Boardnummer
                        FoBoRe = i
                        Exit For
                    End If
                Next

                For i As Integer = FoBoRe + 1 To DGVScoreZet.RowCount - 2 ' letztes Board

                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") Then
                        NeReihung = i
                        FoBo90a = CInt(Mid(Trim(DGVScoreZet.Rows(i).Cells(2).Value), 2)) 'Boardnummer
                        Exit For
                    End If
                Next

                ' If the second marked row is the last scored row, the method leaves before
                ' changing any cell, so nothing needs restoring.
                If NeReihung + 1 > DGVScoreZet.RowCount - 2 Then Exit Sub 'Sprung aus dem Fouldboard ins Normalboard beim letzten Board
                For i As Integer = NeReihung + 1 To DGVScoreZet.RowCount - 2

                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") Then
                        FoBo90re = CInt(Mid(Trim(DGVScoreZet.Rows(i).Cells(2).Value), 2)) 'Boardnummer
                        Reihung = i
                        'drei Klassen Sortierung
                        If FoBo90 > FoBo90a And FoBo90 > FoBo90re Then
                            DGVScoreZet.Rows(FoBoRe).Cells(2).Value = "70%50"
                            If FoBo90a > FoBo90re Then
                                DGVScoreZet.Rows(NeReihung).Cells(2).Value = "60%60"
                                DGVScoreZet.Rows(Reihung).Cells(2).Value = "50%70"
                                Boardscoren()
                                GoTo ZB01
                            ElseIf FoBo90re > FoBo90a Then
                                DGVScoreZet.Rows(Reihung).Cells(2).Value = "60%60"
                                DGVScoreZet.Rows(NeReihung).Cells(2).Value = "50%70"
                                Boardscoren()
                                GoTo ZB01
                            Else
                                DGVScoreZet.Rows(Reihung).Cells(2).Value = "60%60"
                                DGVScoreZet.Rows(NeReihung).Cells(2).Value = "60%60"
                                Boardscoren()
                                GoTo ZB01
                            End If
                        ElseIf FoBo90a > FoBo90 And FoBo90a > FoBo90re Then
                            DGVScoreZet.Rows(NeReihung).Cells(2).Value = "70%50"
                            If FoBo90 > FoBo90re Then
                                DGVScoreZet.Rows(FoBoRe).Cells(2).Value = "60%60"
                                DGVScoreZet.Rows(Reihung).Cells(2).Value = "50%70"
                                Boardscoren()
                                GoTo ZB01
                            ElseIf FoBo90re > FoBo90 Then
                                DGVScoreZet.Rows(Reihung).Cells(2).Value = "60%60"
                                DGVScoreZet.Rows(FoBoRe).Cells(2).Value = "50%70"
                                Boardscoren()
                                GoTo ZB01
                            Else
                                DGVScoreZet.Rows(FoBoRe).Cells(2).Value = "50%70"
                                DGVScoreZet.Rows(Reihung).Cells(2).Value = "60%60"
                                Boardscoren()
                                GoTo ZB01
                            End If
                        ElseIf FoBo90re > FoBo90 And FoBo90re > FoBo90a Then
                            DGVScoreZet.Rows(Reihung).Cells(2).Value = "70%50"
                            If FoBo90 > FoBo90a Then
                                DGVScoreZet.Rows(FoBoRe).Cells(2).Value = "60%60"
                                DGVScoreZet.Rows(NeReihung).Cells(2).Value = "50%70"
                                Boardscoren()
                                GoTo ZB01
                            ElseIf FoBo90a > FoBo90 Then
                                DGVScoreZet.Rows(NeReihung).Cells(2).Value = "60%60"
                                DGVScoreZet.Rows(FoBoRe).Cells(2).Value = "50%70"
                                Boardscoren()
                                GoTo ZB01
                            Else
                                DGVScoreZet.Rows(FoBoRe).Cells(2).Value = "60%60"
                                DGVScoreZet.Rows(NeReihung).Cells(2).Value = "60%60"
                                Boardscoren()
                                GoTo ZB01
                            End If
                        Else
                            DGVScoreZet.Rows(FoBoRe).Cells(2).Value = "60%60"
                            DGVScoreZet.Rows(NeReihung).Cells(2).Value = "60%60"
                            DGVScoreZet.Rows(Reihung).Cells(2).Value = "60%60"
                            If FoBo90 < FoBo90a Then DGVScoreZet.Rows(FoBoRe).Cells(2).Value = "50%70"
                            If FoBo90a < FoBo90 Then DGVScoreZet.Rows(NeReihung).Cells(2).Value = "50%70"
                            If FoBo90re < FoBo90 Then DGVScoreZet.Rows(Reihung).Cells(2).Value = "50%70"
                            Boardscoren()
                            GoTo ZB01
                        End If
                    End If
                Next
                Exit Sub
            Case Else 'mehr als 3 Boards
                Dim ReZBo100 As Integer 'Reihunganzahl kleiner 100
                Dim NeReBo100 As Integer 'NeReihunganzahl kleiner 100
                ReZBo100 = 0 : NeReBo100 = 0

                'Boardarray, Bo 90-100, Neureihee
                Dim Bo90_100(ReZa, 4) As String
                Dim NeReBo90_100(NeReZa, 4) As String

                'Prozentpunkte setzen
                For i As Integer = 0 To DGVScoreZet.RowCount - 2
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") Then

                        For j As Integer = 0 To 4
                            ' The marker is stripped in the grid itself before the copy at j = 2,
                            ' so array column 2 holds only the number; FeBoNr puts the marker back
                            ' later.
                            If j = 2 Then DGVScoreZet.Rows(i).Cells(j).Value = Mid(Trim(DGVScoreZet.Rows(i).Cells(j).Value), 2)
                            If j = 0 Or j = 4 Then
                                Bo90_100(ReZBo100, j) = Nothing
                            Else
                                Bo90_100(ReZBo100, j) = DGVScoreZet.Rows(i).Cells(j).Value
                            End If
                        Next
                        ReZBo100 = ReZBo100 + 1
                    Else
                        'Neureihung kann mitgezählt werden
                        NeReBo100 = NeReBo100 + 1
                    End If
                Next

                ' Unentschieden-Erkennung
                For i As Integer = 0 To ReZa - 1
                    ' Each marked row is compared with each of the other ReZa - 1 marked rows
                    ' through a cyclic index that starts just after i and wraps to 0. A higher
                    ' value earns 2 in column 0, a lower one 2 in column 4, and a tie 1 in each.
                    ' With values 8, 5, 5, the 8 row scores 4 and 0, and each 5 row scores 1 and
                    ' 3.
                    ReZBo100 = i + 1
                    If ReZBo100 > ReZa - 1 Then ReZBo100 = 0
                    For j As Integer = 0 To ReZa - 2
                        If CInt(Bo90_100(i, 2)) > CInt(Bo90_100(ReZBo100, 2)) Then Bo90_100(i, 0) = Bo90_100(i, 0) + 2
                        If CInt(Bo90_100(i, 2)) < CInt(Bo90_100(ReZBo100, 2)) Then Bo90_100(i, 4) = Bo90_100(i, 4) + 2
                        If CInt(Bo90_100(i, 2)) = CInt(Bo90_100(ReZBo100, 2)) Then
                            Bo90_100(i, 0) = Bo90_100(i, 0) + 1
                            Bo90_100(i, 4) = Bo90_100(i, 4) + 1
                        End If
                        ReZBo100 = ReZBo100 + 1
                        If ReZBo100 > ReZa - 1 Then ReZBo100 = 0
                    Next
                Next
                'Mp setzen
                For i As Integer = 0 To DGVScoreZet.RowCount - 2
                    ' Restores the markers so the next loop finds the same rows, in the same order
                    ' in which they were copied.
                    DGVScoreZet.Rows(i).Cells(2).Value = FeBoNr(i)
                Next
                ReZBo100 = 0
                'Mittelwerte von MP setzen
                For i As Integer = 0 To DGVScoreZet.RowCount - 2
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") Then
                        ' Scales the pairwise score to the full field of ReZa + NeReZa rows, adds
                        ' NeReZa, then divides by ReZa. With ReZa = 4 and NeReZa = 2, a row that
                        ' beat the other three (6 and 0) gets (6·6+2)/4 = 9.5 and (0+2)/4 = 0.5,
                        ' which add up to 10, the 2·(6-1) top for six rows.
                        DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(((ReZa + NeReZa) * CDbl(Bo90_100(ReZBo100, 0)) + NeReZa) / ReZa, 1)
                        DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(((ReZa + NeReZa) * CDbl(Bo90_100(ReZBo100, 4)) + NeReZa) / ReZa, 1)
                        ReZBo100 = ReZBo100 + 1
                    End If
                Next

' Second pass for rows with no marker at all. Rows containing "§", "%" or "fehlt" are counted into
' ReZa, which now has this new meaning. The other rows are copied into NeReBo90_100, with Test2 as
' their count.
ZB02:
                'Daten für die Neureihung sammeln
                For i As Integer = 0 To DGVScoreZet.RowCount - 2
                    DGVScoreZet.Rows(i).Cells(2).Value = FeBoNr(i)
                Next

                Test = 0 : ReZa = 0 : Test2 = 0 : NeReBo100 = 0

                For i As Integer = 0 To DGVScoreZet.RowCount - 2
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "%") Or InStr(DGVScoreZet.Rows(i).Cells(2).Value, "fehlt") Or InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") Then
                        ReZa = ReZa + 1
                    Else
                        For j As Integer = 0 To 4
                            NeReBo90_100(NeReBo100, j) = DGVScoreZet.Rows(i).Cells(j).Value
                            ' Columns 0 and 4 are cleared after the copy so they can collect fresh
                            ' pairwise scores.
                            If j = 0 Or j = 4 Then NeReBo90_100(NeReBo100, j) = Nothing
                        Next
                        Test2 = Test2 + 1

                        NeReBo100 = NeReBo100 + 1
                    End If
                Next

                'Unentschieden erkennen
                'Bo100
                For i As Integer = 0 To Test2 - 1
                    Test = i + 1
                    If Test > Test2 - 1 Then Test = 0

                    For j As Integer = 0 To Test2 - 2
                        If CInt(NeReBo90_100(i, 2)) > CInt(NeReBo90_100(Test, 2)) Then NeReBo90_100(i, 0) = NeReBo90_100(i, 0) + 2
                        If CInt(NeReBo90_100(i, 2)) < CInt(NeReBo90_100(Test, 2)) Then NeReBo90_100(i, 4) = NeReBo90_100(i, 4) + 2
                        If CInt(NeReBo90_100(i, 2)) = CInt(NeReBo90_100(Test, 2)) Then
                            NeReBo90_100(i, 0) = NeReBo90_100(i, 0) + 1
                            NeReBo90_100(i, 4) = NeReBo90_100(i, 4) + 1
                        End If


                        Test = Test + 1
                        If Test > Test2 - 1 Then Test = 0
                    Next
                Next
                'Mp2 setzen
                For i As Integer = 0 To DGVScoreZet.RowCount - 2
                    DGVScoreZet.Rows(i).Cells(2).Value = FeBoNr(i)
                Next
                Test = 0
                'Mittelwerte von MP setzen
                'Es muss von oben noch die Bo-Nr und Neureihung gezogen werden: %  bleibt = (ReZa/2+NeReZa/2)/ReZa
                For i As Integer = 0 To DGVScoreZet.RowCount - 2
                    ' Marked rows keep the values set earlier; only the other rows are rewritten,
                    ' read from NeReBo90_100 in the order they were collected.
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") Or InStr(DGVScoreZet.Rows(i).Cells(2).Value, "%") Or InStr(DGVScoreZet.Rows(i).Cells(2).Value, "fehlt") Then
                        'Die alten MP und Neureihung bleiben Alle Anderen müssen gerechnet werden
                    Else
                        ' With ReZa = 2 marked rows and Test2 = 3 others, a row that beat both
                        ' others (4 and 0) gets (5·4+2)/3 ≈ 7.3 and 2/3 ≈ 0.7, adding up to the 8
                        ' top for five rows.
                        DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(((ReZa + Test2) * CDbl(NeReBo90_100(Test, 0)) + ReZa) / Test2, 1)
                        DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(((ReZa + Test2) * CDbl(NeReBo90_100(Test, 4)) + ReZa) / Test2, 1)
                        Test = Test + 1
                    End If
                Next
        End Select
' Every case that writes into column 2 arrives here, including the fall-through from Case Else, so
' the saved entries are written back.
ZB01:
        'Boardnummern zurücksetzen
        For i As Integer = 0 To DGVScoreZet.RowCount - 2
            DGVScoreZet.Rows(i).Cells(2).Value = FeBoNr(i)
        Next
    End Sub

    ''' <summary>
    ''' Swaps the values in columns 1 and 3 of row ZN, mirrors them into TBPNS and TBPOW, then moves
    ''' focus to TBScoNS.
    ''' </summary>
    Private Sub BtmPaarTausch_Click(sender As System.Object, e As System.EventArgs) Handles BtmPaarTausch.Click

        ' The warning appears only when both the colour test and the row-count test hold;
        ' otherwise the swap goes ahead.
        If BtmBoAbLeg.BackColor = Color.DarkSlateGray And DGVScoreZet.RowCount <= 1 Then MsgBox("Es ist kein Board vorhanden", MsgBoxStyle.Critical) : Exit Sub

        'Nord und Ost tauschen
        Dim PNSPOW() As Integer = New Integer() {DGVScoreZet.Rows(ZN).Cells(1).Value, DGVScoreZet.Rows(ZN).Cells(3).Value}

        ' Both values were read into PNSPOW before either cell is written, so the second
        ' assignment still uses the original column 1 value.
        DGVScoreZet.Rows(ZN).Cells(3).Value = PNSPOW(0)
        DGVScoreZet.Rows(ZN).Cells(1).Value = PNSPOW(1)

        ' TBPNS gets the old column 3 value and TBPOW the old column 1 value, matching the swapped
        ' cells.
        TBPNS.Text = PNSPOW(1) : TBPOW.Text = PNSPOW(0)

        TBScoNS.Focus()
    End Sub


End Class
