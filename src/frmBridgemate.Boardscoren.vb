' Fills the two score columns, 0 and 4, of every row in the form's DGVScoreZet grid from the
' result texts in column 2. Rows whose text holds "%", "&", "§" or "Paar fehlt" follow special
' rules. Boardscoren counts those markers and takes the first matching path, in the order plain
' scoring, percentages, split results, "§" rules and missing pairs; only the "§" path can fall
' through into the missing-pair path. Every path first has MatchPunktScoren score the grid, then
' overwrites or rescales chosen rows, with DGVScoErsZet as a scratch grid for the "&" and "§"
' paths. Most paths end with one call to NullMPPruefen after all scores are written, and the
' counters fp, fobo, spsc and pro are form fields that keep their values after the call.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class frmBridgemate
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Let n = RowCount − 1 be the number of rows the counting loops visit, and T = (RowCount − 2)
    ''' × 2 = 2(n − 1) the value used as the full score; for RowCount 6 that is n = 5 and T = 8.
    ''' Fixed results are written as percentages of T rounded to one decimal with Math.Round, whose
    ''' default rounds halves to even. The cells of columns 0 and 4 are Object values, so the
    ''' arithmetic on them is late-bound.
    ''' </summary>
    Public Sub Boardscoren()
        Dim i As Integer

        ' The four counters are form fields, not locals. Resetting them here keeps counts from an
        ' earlier call out of this one, and they still hold this call's counts after it returns.
        fp = 0
        fobo = 0
        spsc = 0
        pro = 0
        ' The loop stops at RowCount − 2, so the grid's last row is never counted. A text holding
        ' several markers is counted once in each matching counter, and InStr gives 0 for an empty
        ' cell, so an empty cell counts for none.
        For i = 0 To DGVScoreZet.RowCount - 2

            If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "Paar fehlt") <> 0 Then
                fp = fp + 1
            End If
            If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                fobo = fobo + 1
            End If
            If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "&") <> 0 Then
                spsc = spsc + 1

            End If
            If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "%") <> 0 Then
                pro = pro + 1
            End If
        Next
        ' Without any marker the normal scoring is the whole result.
        If fp = 0 And fobo = 0 And spsc = 0 And pro = 0 Then
            MatchPunktScoren()
            NullMPPruefen()
            Exit Sub
        End If
        ' Percentages win over every other marker. Because this branch exits, rows with "&", "§"
        ' or "Paar fehlt" are only rescaled like plain rows when a "%" row exists.
        If pro <> 0 Then
            ' All rows are scored normally first. The "%" rows are then overwritten, and the other
            ' rows are rescaled from these values.
            MatchPunktScoren()
            Dim zweierg() As String
            For i = 0 To DGVScoreZet.RowCount - 2
                If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "%") <> 0 Then
                    ' A text "a%b" gives a percent of T in column 0 and b percent in column 4.
                    ' With RowCount 6 (T = 8), "60%40" yields 60 × 8 / 100 = 4.8 and 3.2. Only the
                    ' parts before and after the first "%" are read, each through CInt.
                    zweierg = Split(DGVScoreZet.Rows(i).Cells(2).Value, "%")
                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(CInt(zweierg(0)) * ((DGVScoreZet.RowCount - 2) * 2) / 100, 1)
                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(CInt(zweierg(1)) * ((DGVScoreZet.RowCount - 2) * 2) / 100, 1)
                End If
            Next
            ' Every row without "%" is rescaled as (n × v + pro) / (n − pro): the middle term
            ' RowCount − 1 − (RowCount − 1 − pro) reduces to pro, and n − pro is the number of
            ' rows being rescaled. With n = 5, pro = 1 and v = 5 that gives (25 + 1) / 4 = 6.5. If
            ' every counted row carries "%", the body never runs, so a zero divisor is never
            ' reached.
            For i = 0 To DGVScoreZet.RowCount - 2 ' nichtprozentzahlen verringern ---------------------------------------------------
                If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "%") <> 0 Then
                Else
                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(i).Cells(0).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - pro))) / (DGVScoreZet.RowCount - 1 - pro), 1)
                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(i).Cells(4).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - pro))) / (DGVScoreZet.RowCount - 1 - pro), 1)

                End If
            Next
            ' NullMPPruefen runs only after the rescale, so it sees the final values.
            NullMPPruefen()
            Exit Sub
        End If





        ' Reached only when no row carries "%".
        If spsc <> 0 Then
            Dim zweierg() As String
            ' The board is scored twice, first with every "a&b" row holding a, then with every
            ' one holding b, so the split rows are measured against each other too. Column 0 is
            ' kept from the first scoring and column 4 from the second. DGVScoErsZet keeps each
            ' row's text in column 2 and, after the first scoring, its column 0, one row per
            ' DGVScoreZet row in the same order.
            DGVScoErsZet.Rows.Clear()
            For i = 0 To DGVScoreZet.RowCount - 1
                DGVScoErsZet.Rows.Add(Nothing, Nothing, DGVScoreZet.Rows(i).Cells(2).Value, Nothing, Nothing)
                If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "&") <> 0 Then
                    zweierg = Split(DGVScoreZet.Rows(i).Cells(2).Value, "&")
                    DGVScoreZet.Rows(i).Cells(2).Value = zweierg(0)
                End If
            Next
            MatchPunktScoren()
            For j = 0 To DGVScoreZet.RowCount - 1
                DGVScoErsZet.Rows(j).Cells(0).Value = DGVScoreZet.Rows(j).Cells(0).Value
                ' The marker is read from DGVScoErsZet and not from DGVScoreZet, because column 2
                ' of DGVScoreZet now holds only the part before "&" and no longer contains the
                ' sign.
                If InStr(DGVScoErsZet.Rows(j).Cells(2).Value, "&") <> 0 Then
                    zweierg = Split(DGVScoErsZet.Rows(j).Cells(2).Value, "&")
                    DGVScoreZet.Rows(j).Cells(2).Value = zweierg(1)
                End If
            Next
            MatchPunktScoren()
            ' Column 4 keeps the value from the scoring with b; column 0 and the "a&b" texts come
            ' back.
            For j = 0 To DGVScoreZet.RowCount - 1
                DGVScoreZet.Rows(j).Cells(0).Value = DGVScoErsZet.Rows(j).Cells(0).Value
                DGVScoreZet.Rows(j).Cells(2).Value = DGVScoErsZet.Rows(j).Cells(2).Value
            Next
            NullMPPruefen()
            Exit Sub
        End If

        ' Reached only when no row has "%" or "&". ofobe and ofoze count the counted rows with and
        ' without "§", and the cases below choose by those counts and by T. The fixed results they
        ' write are 50, 55, 60, 65 or 70 percent of T, always in column pairs adding up to 120
        ' percent (70/50, 65/55, 60/60 and their mirrors). A case that matches ends at Ende; if
        ' none matches, control falls out of the branch.
        If fobo <> 0 Then
            Dim ofobe = 0
            Dim ofoze = 0
            Dim ofoge = 0



            Dim stnz As Integer
            Dim xnr As Integer
            Dim ynr As Integer
            Dim znr As Integer
            Dim xnaz As String
            Dim ynaz As String
            Dim znaz As String
            ' The scratch grid gets columns 1 to 3 of each counted row, with empty score cells.
            ' The loop after ErsatzScoreZettelScoren reads columns 0 and 4 back from it and finds
            ' rows by columns 1 and 3.
            DGVScoErsZet.Rows.Clear()
            For i = 0 To DGVScoreZet.RowCount - 2
                DGVScoErsZet.Rows.Add(Nothing, DGVScoreZet.Rows(i).Cells(1).Value, DGVScoreZet.Rows(i).Cells(2).Value, DGVScoreZet.Rows(i).Cells(3).Value, Nothing)
                If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                    ' This loop uses the same range and test as the counting loop, so ofobe equals
                    ' fobo and ofobe + ofoze = n.
                    ofobe = ofobe + 1
                Else
                    ofoze = ofoze + 1
                End If
            Next


            ' The main grid is scored normally first, and then ErsatzScoreZettelScoren is called.
            ' Only after both does the loop below give each "§" row the scores found for it in
            ' DGVScoErsZet, while all other rows keep the values from MatchPunktScoren.
            MatchPunktScoren()
            ErsatzScoreZettelScoren()


            For i = 0 To DGVScoreZet.RowCount - 1
                If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                    For j = 0 To DGVScoErsZet.RowCount - 1
                        ' A row matches when both column 1 and column 3 are equal. With several
                        ' matches the last one wins, and with none the row keeps its value from
                        ' MatchPunktScoren. CDec stores the copied values as Decimal.
                        If DGVScoErsZet.Rows(j).Cells(1).Value = DGVScoreZet.Rows(i).Cells(1).Value And DGVScoErsZet.Rows(j).Cells(3).Value = DGVScoreZet.Rows(i).Cells(3).Value Then
                            DGVScoreZet.Rows(i).Cells(0).Value = CDec(DGVScoErsZet.Rows(j).Cells(0).Value)
                            DGVScoreZet.Rows(i).Cells(4).Value = CDec(DGVScoErsZet.Rows(j).Cells(4).Value)
                        End If
                    Next

                End If

            Next
            ' One "§" row with n ≥ 5: it gets 60 percent of T in both columns, e.g. 4.8 and 4.8
            ' for T = 8, and control then jumps to the rescale of the rows without "§" at
            ' ofzettelgeschrieben2die.
            If ofobe = 1 And (DGVScoreZet.RowCount - 2) * 2 >= 8 Then ' speziell von 5 an
                For i = 0 To DGVScoreZet.RowCount - 1

                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                        DGVScoreZet.Rows(i).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(i).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                        ' With ofobe = 1 there is only this one "§" row, so leaving the loop at
                        ' the first hit scores it completely.
                        GoTo ofzettelgeschrieben2die
                    End If
                Next
            End If
            ' Two "§" rows in a grid of n = 3 (T = 4): no percentages are used. Every counted row,
            ' "§" or not, gets 1 added to both columns, e.g. 1.5 becomes 2.5, and the method ends
            ' without a rescale. The next case adds 2 instead for n = 4 (T = 6).
            If ofobe = 2 And (DGVScoreZet.RowCount - 2) * 2 = 4 Then
                For i = 0 To DGVScoreZet.RowCount - 2
                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(DGVScoreZet.Rows(i).Cells(0).Value + 1, 1)
                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(DGVScoreZet.Rows(i).Cells(4).Value + 1, 1)
                Next
                GoTo Ende
            End If
            If ofobe = 2 And (DGVScoreZet.RowCount - 2) * 2 = 6 Then
                For i = 0 To DGVScoreZet.RowCount - 2
                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(DGVScoreZet.Rows(i).Cells(0).Value + 2, 1)
                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(DGVScoreZet.Rows(i).Cells(4).Value + 2, 1)
                Next
                GoTo Ende
            End If

            ' Two "§" rows with n = 5 (T = 8): the first two found are compared by the number
            ' after the first character of their text. Equal numbers give both rows 4.8/4.8.
            ' Otherwise the higher one gets 65/55 percent (5.2 and 4.4) and the lower one 55/65
            ' (4.4 and 5.2). The jump goes to Ofzettelgeschrieben, which sits in the n = 6
            ' three-row case below and rescales the rows without "§".
            If ofobe = 2 And (DGVScoreZet.RowCount - 2) * 2 = 8 Then
                For i = 0 To DGVScoreZet.RowCount - 2

                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                        For j = (i + 1) To DGVScoreZet.RowCount - 2
                            If InStr(DGVScoreZet.Rows(j).Cells(2).Value, "§") <> 0 Then
                                ' Mid(text, 2) drops the first character, and Val reads the number
                                ' at the start of the rest, giving 0 when there is none.
                                If Val(Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)) = Val(Mid(DGVScoreZet.Rows(j).Cells(2).Value, 2)) Then
                                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                                    DGVScoreZet.Rows(j).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                                    DGVScoreZet.Rows(j).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                                    ' The jump leaves both loops as soon as the first pair is
                                    ' written, so each of the two "§" rows is scored once.
                                    GoTo Ofzettelgeschrieben
                                End If
                                If Val(Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)) > Val(Mid(DGVScoreZet.Rows(j).Cells(2).Value, 2)) Then
                                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)

                                    DGVScoreZet.Rows(j).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                                    DGVScoreZet.Rows(j).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                                    GoTo Ofzettelgeschrieben
                                End If
                                If Val(Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)) < Val(Mid(DGVScoreZet.Rows(j).Cells(2).Value, 2)) Then
                                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)

                                    DGVScoreZet.Rows(j).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                                    DGVScoreZet.Rows(j).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                                    GoTo Ofzettelgeschrieben
                                End If
                            End If
                        Next

                    End If
                Next
                ' Reached only if no second "§" row was found; the method then ends without a
                ' rescale.
                GoTo Ende
            End If

            ' Three "§" rows with n = 4 (T = 6) or n = 5 (T = 8): every counted row gets 1 or 2
            ' added to both columns, and the method ends without a rescale.
            If ofobe = 3 And (DGVScoreZet.RowCount - 2) * 2 = 6 Then
                For i = 0 To DGVScoreZet.RowCount - 2
                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(DGVScoreZet.Rows(i).Cells(0).Value + 1, 1)
                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(DGVScoreZet.Rows(i).Cells(4).Value + 1, 1)
                Next
                GoTo Ende
            End If

            If ofobe = 3 And (DGVScoreZet.RowCount - 2) * 2 = 8 Then
                For i = 0 To DGVScoreZet.RowCount - 2
                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(DGVScoreZet.Rows(i).Cells(0).Value + 2, 1)
                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(DGVScoreZet.Rows(i).Cells(4).Value + 2, 1)
                Next
                GoTo Ende
            End If

            ' Three "§" rows with n = 6 (T = 10): the three searches below find the first, second
            ' and third "§" rows in grid order. They keep the row indexes in xnr, ynr and znr, and
            ' the texts after the first character in xnaz, ynaz and znaz.
            If ofobe = 3 And (DGVScoreZet.RowCount - 2) * 2 = 10 Then
                For i = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                        xnaz = Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)

                        xnr = i
                        ' Moving i one past the found row before Exit For makes the next search,
                        ' which starts at i, begin after this row. These searches run to RowCount
                        ' − 1, one row further than the counting loop.
                        i = i + 1
                        Exit For
                    End If
                Next
                ' Continues from the index left by the previous search. Had that search run to its
                ' end without a hit, i would be RowCount and this loop would not run at all.
                For i = i To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                        ynaz = Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)

                        ynr = i
                        i = i + 1
                        Exit For
                    End If
                Next
                For i = i To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                        znaz = Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)

                        znr = i
                        i = i + 1
                        Exit For
                    End If
                Next

                ' Ofzettelfall1
                If Val(xnaz) > Val(ynaz) Then
                    If Val(ynaz) > Val(znaz) Then
                        DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                        DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                        DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                        DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                        DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                        GoTo Ofzettelgeschrieben
                    End If

                    ' Here y is below x, so only the place of z is open. With x above z, z is in
                    ' the middle; with x below z, z is the top; with x equal to z, x and z share
                    ' the top.
                    If Val(ynaz) < Val(znaz) Then
                        If xnaz > Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                            GoTo Ofzettelgeschrieben
                        End If

                        If xnaz < Val(znaz) Then

                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            GoTo Ofzettelgeschrieben
                        End If
                        If Val(xnaz) = Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                            GoTo Ofzettelgeschrieben
                        End If

                    End If
                    ' x is the top, and y and z share the bottom.
                    If Val(ynaz) = Val(znaz) Then

                        DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                        DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                        DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                        DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)

                        DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                        DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                        GoTo Ofzettelgeschrieben
                    End If

                End If

                ' Mirror of the case above with y above x; the inner tests place z against x and
                ' y.
                If Val(xnaz) < Val(ynaz) Then
                    If Val(ynaz) > Val(znaz) Then
                        If Val(xnaz) > Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            GoTo Ofzettelgeschrieben
                        End If

                        If Val(xnaz) < Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                            GoTo Ofzettelgeschrieben
                        End If


                        If Val(xnaz) = Val(znaz) Then

                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            GoTo Ofzettelgeschrieben
                        End If

                    End If


                    If Val(ynaz) < Val(znaz) Then
                        DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                        DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)

                        DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                        DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                        DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                        GoTo Ofzettelgeschrieben
                    End If
                    If Val(ynaz) = Val(znaz) Then
                        If Val(xnaz) > Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                            GoTo Ofzettelgeschrieben
                        End If

                        If Val(xnaz) < Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                            GoTo Ofzettelgeschrieben
                        End If
                    End If
                End If

                ' x and y are equal. With z above them, both get 55/65; with z below them, both
                ' get 65/55; with all three equal, every row gets 60/60.
                If Val(xnaz) = Val(ynaz) Then
                    If Val(ynaz) < Val(znaz) Then
                        DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                        DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)

                        DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                        DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)

                        DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                        DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                        GoTo Ofzettelgeschrieben
                    End If
                    If Val(ynaz) > Val(znaz) Then
                        DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                        DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)

                        DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                        DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)

                        DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                        DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                        GoTo Ofzettelgeschrieben
                    End If
                    If Val(ynaz) = Val(znaz) Then

                        DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                        DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                        DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        GoTo Ofzettelgeschrieben

                    End If
                End If

' Shared rescale of every row without "§". It is reached from the two-row case for n = 5 and after
' the ranking for n = 6. Each value becomes (n × v + ofobe) / (n − ofobe), where n − ofobe is the
' number of rows without "§": with n = 6, ofobe = 3 and v = 4 that is (24 + 3) / 3 = 9. The loop
' runs to RowCount − 1, so it also visits the last grid row.
Ofzettelgeschrieben:
            For i = 0 To DGVScoreZet.RowCount - 1 ' nichtprozentzahlen verringern ---------------------------------------------------
                If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                Else
                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(i).Cells(0).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - ofobe))) / (DGVScoreZet.RowCount - 1 - ofobe), 1)
                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(i).Cells(4).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - ofobe))) / (DGVScoreZet.RowCount - 1 - ofobe), 1)

                End If
            Next

                ' Ends here so that none of the later cases also runs.
                GoTo Ende
            End If
            If ofobe = 1 And (DGVScoreZet.RowCount - 2) * 2 >= 8 Then ' speziell von 5 an
                For i = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                        DGVScoreZet.Rows(i).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(i).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                        GoTo ofzettelgeschrieben2die
                    End If
                Next
            End If
            ' Exactly one row without "§" and n ≥ 5: that row gets 60 percent of T in both
            ' columns, and the method ends without a rescale. The "§" rows keep the values copied
            ' from DGVScoErsZet.
            If ofoze = 1 And (DGVScoreZet.RowCount - 2) * 2 >= 8 Then ' speziell von 5 an
                For i = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                    Else
                        DGVScoreZet.Rows(i).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(i).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                        GoTo Ende
                    End If
                Next
            End If

            ' Two "§" rows in grids not handled above (n other than 3, 4 and 5) use the same
            ' comparison and the same 65/55, 55/65 or 60/60 split as for n = 5, e.g. 6.5 and 5.5
            ' for T = 10. Control then goes to the rescale at ofzettelgeschrieben2die.
            If ofobe = 2 Then
                For i = 0 To DGVScoreZet.RowCount - 1

                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                        For j = i + 1 To DGVScoreZet.RowCount - 1
                            If InStr(DGVScoreZet.Rows(j).Cells(2).Value, "§") <> 0 Then
                                If Val(Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)) > Val(Mid(DGVScoreZet.Rows(j).Cells(2).Value, 2)) Then
                                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)

                                    DGVScoreZet.Rows(j).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                                    DGVScoreZet.Rows(j).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                                    GoTo ofzettelgeschrieben2die
                                End If
                                If Val(Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)) < Val(Mid(DGVScoreZet.Rows(j).Cells(2).Value, 2)) Then
                                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)

                                    DGVScoreZet.Rows(j).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                                    DGVScoreZet.Rows(j).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                                    GoTo ofzettelgeschrieben2die
                                End If
                                If Val(Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)) = Val(Mid(DGVScoreZet.Rows(j).Cells(2).Value, 2)) Then
                                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                                    DGVScoreZet.Rows(j).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                                    DGVScoreZet.Rows(j).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                                    GoTo ofzettelgeschrieben2die
                                End If
                            End If
                        Next
                    End If
                Next
            End If
            ' Two rows without "§", when no earlier case matched: the first two such rows are
            ' compared by the number after their first character. They get 65/55, 55/65 or 60/60
            ' percent of T, and the method ends without a rescale. Both loops run to RowCount − 1.
            If ofoze = 2 Then
                For i = 0 To DGVScoreZet.RowCount - 1
                    For j = i + 1 To DGVScoreZet.RowCount - 1
                        If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Or InStr(DGVScoreZet.Rows(j).Cells(2).Value, "§") <> 0 Then
                        Else
                            If Val(Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)) > Val(Mid(DGVScoreZet.Rows(j).Cells(2).Value, 2)) Then
                                DGVScoreZet.Rows(i).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                                DGVScoreZet.Rows(i).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)

                                DGVScoreZet.Rows(j).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                                DGVScoreZet.Rows(j).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                                GoTo Ende
                            End If
                            If Val(Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)) < Val(Mid(DGVScoreZet.Rows(j).Cells(2).Value, 2)) Then
                                DGVScoreZet.Rows(i).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                                DGVScoreZet.Rows(i).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)

                                DGVScoreZet.Rows(j).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                                DGVScoreZet.Rows(j).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                                GoTo Ende
                            End If
                            If Val(Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)) = Val(Mid(DGVScoreZet.Rows(j).Cells(2).Value, 2)) Then
                                DGVScoreZet.Rows(i).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                                DGVScoreZet.Rows(i).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                                DGVScoreZet.Rows(j).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                                DGVScoreZet.Rows(j).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                                GoTo Ende
                            End If
                        End If
                    Next
                Next
            End If

            ' Three "§" rows in grids not handled above (n other than 4, 5 and 6): the same three
            ' searches as for n = 6 find the rows. The ranking at ofzettelvergleich2die then
            ' writes their scores, and ofzettelgeschrieben2die rescales the rest.
            If ofobe = 3 Then


                For i = 0 To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                        xnaz = Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)

                        xnr = i
                        i = i + 1
                        Exit For
                    End If
                Next
                For i = i To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                        ynaz = Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)

                        ynr = i
                        i = i + 1
                        Exit For
                    End If
                Next
                For i = i To DGVScoreZet.RowCount - 1
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                        znaz = Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)

                        znr = i
                        i = i + 1
                        Exit For
                    End If
                Next

' This label is also the target of the three-plain-rows case below, which sets xnr, ynr, znr and
' their texts before jumping here, so the ranking works on whichever three rows were chosen. Its
' rules are the same as in the n = 6 ranking. The x = y part ends in an ElseIf chain and falls
' straight through to the rescale.
ofzettelvergleich2die:
                ' Ofzettelfall1
                If Val(xnaz) > Val(ynaz) Then
                    If Val(ynaz) > Val(znaz) Then
                        DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                        DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                        DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                        DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                        DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                        GoTo ofzettelgeschrieben2die
                    End If

                    If Val(ynaz) < Val(znaz) Then
                        If xnaz > Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                            GoTo ofzettelgeschrieben2die
                        End If
                        If xnaz < Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            GoTo ofzettelgeschrieben2die
                        End If
                        If Val(xnaz) = Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                            GoTo ofzettelgeschrieben2die
                        End If

                    End If
                    If Val(ynaz) = Val(znaz) Then
                        DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                        DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                        DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                        DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)

                        DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                        DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                        GoTo ofzettelgeschrieben2die
                    End If

                End If
                If Val(xnaz) < Val(ynaz) Then
                    If Val(ynaz) > Val(znaz) Then

                        If Val(xnaz) > Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            GoTo ofzettelgeschrieben2die
                        End If

                        If Val(xnaz) < Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                            GoTo ofzettelgeschrieben2die
                        End If


                        If Val(xnaz) = Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            GoTo ofzettelgeschrieben2die
                        End If

                    End If

                    If Val(ynaz) < Val(znaz) Then
                        DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                        DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)

                        DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                        DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                        DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                        GoTo ofzettelgeschrieben2die
                    End If

                    If Val(ynaz) = Val(znaz) Then

                        If Val(xnaz) > Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                            GoTo ofzettelgeschrieben2die
                        End If

                        If Val(xnaz) < Val(znaz) Then
                            DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                            DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)

                            DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)

                            DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                            DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                            GoTo ofzettelgeschrieben2die
                        End If
                    End If
                End If
                If Val(xnaz) = Val(ynaz) Then

                    If Val(ynaz) < Val(znaz) Then
                        DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                        DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)

                        DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)
                        DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)

                        DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)
                        DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)

                    ElseIf Val(ynaz) > Val(znaz) Then
                        DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                        DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)

                        DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 65 / 100, 1)
                        DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 55 / 100, 1)

                        DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 50 / 100, 1)
                        DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 70 / 100, 1)


                    ElseIf Val(ynaz) = Val(znaz) Then

                        DGVScoreZet.Rows(xnr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(xnr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                        DGVScoreZet.Rows(ynr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(ynr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                        DGVScoreZet.Rows(znr).Cells(0).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)
                        DGVScoreZet.Rows(znr).Cells(4).Value = Math.Round((DGVScoreZet.RowCount - 2) * 2 * 60 / 100, 1)

                    End If
                End If
' Rescale of every row without "§" by (n × v + ofobe) / (n − ofobe). It is reached from the
' one-"§" case, the general two- and three-"§" cases and the three-plain-rows case; in that last
' case the three ranked rows carry no "§" and are rescaled here too. Example: n = 5, ofobe = 1 and
' v = 3 give (15 + 1) / 4 = 4.
ofzettelgeschrieben2die:
            For i = 0 To DGVScoreZet.RowCount - 1 ' nichtprozentzahlen verringern der ofzette ---------------------------------------------------
                If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                Else
                    DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(i).Cells(0).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - ofobe))) / (DGVScoreZet.RowCount - 1 - ofobe), 1)
                    DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(i).Cells(4).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - ofobe))) / (DGVScoreZet.RowCount - 1 - ofobe), 1)

                End If
            Next
            GoTo Ende
            End If

            ' Three rows without "§": each Do While skips "§" rows from the current index and
            ' stops at the next row without one, so x, y and z are the first three such rows in
            ' grid order. The loops have no upper bound and depend on three such rows existing,
            ' which ofoze = 3 gives within the counted rows.
            If ofoze = 3 Then
                i = 0
                Do While InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0
                    i = i + 1
                Loop
                xnaz = Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)
                xnr = i
                i = i + 1
                Do While InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0
                    i = i + 1
                Loop
                ynaz = Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)
                ynr = i
                i = i + 1
                Do While InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0
                    i = i + 1
                Loop
                znaz = Mid(DGVScoreZet.Rows(i).Cells(2).Value, 2)
                znr = i
                ' Jumps into the ranking of the general three-"§" case, so these three plain rows
                ' get the 70/60/50 style scores and are then rescaled with the other rows without
                ' "§".
                GoTo ofzettelvergleich2die
            End If

            ' More than three rows in each group: no fixed results are written, and every counted
            ' row is rescaled against the size of the other group. "§" rows use ofoze and the rest
            ' use ofobe, so each group is divided by its own row count. Rows also carrying "Paar
            ' fehlt", "&" or "%" are left as they are. With n = 8 and four rows per group, v = 3
            ' becomes (8 × 3 + 4) / 4 = 7.
            If ofobe > 3 And ofoze > 3 Then
                For i = 0 To DGVScoreZet.RowCount - 2
                    If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "Paar fehlt") <> 0 Or InStr(DGVScoreZet.Rows(i).Cells(2).Value, "&") <> 0 Or InStr(DGVScoreZet.Rows(i).Cells(2).Value, "%") <> 0 Then
                    Else
                        If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Then
                            DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(i).Cells(0).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - ofoze))) / (DGVScoreZet.RowCount - 1 - ofoze), 1)
                            DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(i).Cells(4).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - ofoze))) / (DGVScoreZet.RowCount - 1 - ofoze), 1)
                        Else
                            DGVScoreZet.Rows(i).Cells(0).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(i).Cells(0).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - ofobe))) / (DGVScoreZet.RowCount - 1 - ofobe), 1)
                            DGVScoreZet.Rows(i).Cells(4).Value = Math.Round(((DGVScoreZet.RowCount - 1) * DGVScoreZet.Rows(i).Cells(4).Value + (DGVScoreZet.RowCount - 1 - (DGVScoreZet.RowCount - 1 - ofobe))) / (DGVScoreZet.RowCount - 1 - ofobe), 1)
                        End If
                    End If
                Next
                GoTo Ende
            End If
        End If
        ' Reached when no row has "%" or "&", and either no row has "§" or none of the "§" cases
        ' matched. In the second case the grid is scored again from scratch here.
        If fp <> 0 Then
            Dim fprem As Integer = 0
            MatchPunktScoren()
            ' fprem counts the rows that take part in the rescale: counted rows with none of "%",
            ' "§" or "Paar fehlt".
            For i = 0 To DGVScoreZet.RowCount - 2
                If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "%") <> 0 Or InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Or InStr(DGVScoreZet.Rows(i).Cells(2).Value, "Paar fehlt") <> 0 Then

                Else
                    fprem = fprem + 1
                End If
            Next
            For i = 0 To DGVScoreZet.RowCount - 2 ' Fehlpaar bestimmen ---------------------------------------------------------------------
                If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "Paar fehlt") <> 0 Then
                    ' The row of a missing pair gets empty score cells.
                    DGVScoreZet.Rows(i).Cells(0).Value = Nothing
                    DGVScoreZet.Rows(i).Cells(4).Value = Nothing
                End If
                If InStr(DGVScoreZet.Rows(i).Cells(2).Value, "%") <> 0 Or InStr(DGVScoreZet.Rows(i).Cells(2).Value, "§") <> 0 Or InStr(DGVScoreZet.Rows(i).Cells(2).Value, "Paar fehlt") <> 0 Then
                Else
                    ' Each remaining row is scaled by n / fprem, with no rounding. With n = 5 and
                    ' one missing pair (fprem = 4), a score of 3 becomes 3 × 5 / 4 = 3.75.
                    DGVScoreZet.Rows(i).Cells(0).Value = DGVScoreZet.Rows(i).Cells(0).Value * (DGVScoreZet.RowCount - 1) / fprem
                    DGVScoreZet.Rows(i).Cells(4).Value = DGVScoreZet.Rows(i).Cells(4).Value * (DGVScoreZet.RowCount - 1) / fprem
                    ' A score that compares equal to "0" is refilled as T minus the other column.
                    If DGVScoreZet.Rows(i).Cells(0).Value = "0" Then
                        DGVScoreZet.Rows(i).Cells(0).Value = (DGVScoreZet.RowCount - 2) * 2 - DGVScoreZet.Rows(i).Cells(4).Value
                    End If
                    If DGVScoreZet.Rows(i).Cells(4).Value = "0" Then
                        DGVScoreZet.Rows(i).Cells(4).Value = (DGVScoreZet.RowCount - 2) * 2 - DGVScoreZet.Rows(i).Cells(0).Value
                    End If
                    ' Column 4 is finally set to T minus column 0, so the two columns of each row
                    ' add up to T. With T = 8 and column 0 = 3.75, column 4 becomes 4.25.
                    DGVScoreZet.Rows(i).Cells(4).Value = (DGVScoreZet.RowCount - 2) * 2 - DGVScoreZet.Rows(i).Cells(0).Value
                End If
            Next
            GoTo Ende
        End If
        ' Reached only when the "§" branch fell through and no row says "Paar fehlt"; this exit
        ' skips NullMPPruefen.
        Exit Sub
' Common end for the branches that jump here: NullMPPruefen runs once, after every score in the
' grid is final.
Ende:
        NullMPPruefen()
    End Sub


End Class
