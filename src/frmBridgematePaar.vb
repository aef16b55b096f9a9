' Builds the Mitchell movement for one section round by round and writes each round's table list
' to board files. For every round it fills DGVScoreZet with one row per table, putting a pair from
' one number range in column 1 and a pair from a second range in column 3. It then adjusts the
' rows for a swap threshold, a dropped first table and a missing pair, which it flags in
' DGVSiegliste. After that it sets Bod and calls the save routine, which writes the same table
' list into every board file of that round.
Imports System.IO

Partial Public Class frmBridgematePaar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' LW is put directly in front of "Alles Bridge 2.0", so it has to end with a path separator.
    ''' </summary>
    Public LW As String
    ''' <summary>
    ''' st and Bw are opened again for each board file, and closing Bw also closes st.
    ''' </summary>
    Public st As FileStream
    Public Bw As BinaryWriter
    Public Diro As DirectoryInfo
    Dim pruf As String
    ''' <summary>
    ''' bf is the section number used in the "Abt" folder name, ugerTiZa is 0 when pruf3(1) is even
    ''' and 1 when it is odd, and Bod is the 1-based round that the save routine writes.
    ''' </summary>
    Dim bf, ugerTiZa, Bod As Integer
    ''' <summary>
    ''' pruf3 holds the settings as strings: 1 is the length of each pair range and the number of
    ''' rounds, 2 is the table count used when pruf2(3) is set, 3 is the boards per round, 4 is a
    ''' missing pair, 6 and 7 are the first numbers of the two ranges, and 8 and 9 are row
    ''' thresholds.
    ''' </summary>
    Dim pruf3 As String()
    Dim pruf2, pruf4 As Boolean()
    ''' <summary>
    ''' DGVScoreZet is used as a scratch table, and the code treats its last row as not holding
    ''' data, which is why counts use RowCount - 1.
    ''' </summary>
    Friend WithEvents DGVScoreZet As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Column 1 of DGVSiegliste holds a pair number, and column 10 is set to 1 for the pair whose
    ''' opponent is missing.
    ''' </summary>
    Friend WithEvents DGVSiegliste As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Every round clears and rebuilds DGVScoreZet, so only the current round's rows exist when
    ''' BoardsaetzeGemaeßAbteilungsichern runs.
    ''' </summary>
    Public Sub MitchellBoardsGemaeßAbteilungErstellenAlle() 'Karte Boards einteilen


        Dim Runde As Integer
        Dim A51, A52, BordNr, Zweitscore, PaareSP As Integer
        Dim A61, Agre, Agre2, Agre3 As Integer
        Dim A As Integer()
        DGVScoreZet.Rows.Clear()
        ' CInt rounds halves to even, so an odd count never equals its exact half: 7 gives 3.5
        ' against 4 and sets 1, while 6 gives 3 against 3 and sets 0.
        If CInt(pruf3(1) / 2) = CDec(pruf3(1) / 2) Then
            ugerTiZa = 0
        Else
            ugerTiZa = 1
        End If
        A51 = pruf3(6)
        If ugerTiZa = 0 Then
            ' A52 is the last number in the first half of range one; with pruf3(6)=1 and
            ' pruf3(1)=6 it is 3.
            A52 = CInt(pruf3(6)) + CInt(pruf3(1) / 2) - 1
        End If

        ' Zweitscore is the number of table rows each round must reach.
        If pruf2(3) = True Then
            Zweitscore = pruf3(2)
        Else
            Zweitscore = pruf3(1)
        End If

        For Runde = 0 To CInt(pruf3(1)) - 1

            DGVScoreZet.Rows.Clear()

            ' Decrementing below pruf3(6) wraps A61 to Agre, the top of range one; Agre2 wraps the
            ' same way between pruf3(7) and Agre3.
            A61 = pruf3(6)
            Agre = CInt(pruf3(6)) + CInt(pruf3(1)) - 1
            Agre2 = pruf3(7)
            Agre3 = CInt(pruf3(7)) + CInt(pruf3(1)) - 1


            ' This branch handles an even range with as many tables as pairs per range, where the
            ' second-range pair has to skip once at the half point so that pairs do not meet
            ' again.
            If ugerTiZa = 0 And CInt(pruf3(1)) = CInt(pruf3(2)) Then
                Do

                    ' The first row starts from an offset of Runde - 1, then A61 is corrected
                    ' depending on where it falls relative to A52 + 1 and A51.
                    If DGVScoreZet.RowCount - 1 = 0 Then
                        A61 = A61 + (Runde - 1)
                        Agre2 = Agre2 + (Runde - 1)
                        If A61 = A52 + 1 Then
                            A61 = A61 - 1
                            If A61 < CInt(pruf3(6)) Then
                                A61 = Agre
                            End If
                            Agre2 = Agre2 - 1
                            If Agre2 < CInt(pruf3(7)) Then
                                Agre2 = Agre3
                            End If

                            Agre2 = Agre2 - 1
                            If Agre2 < CInt(pruf3(7)) Then
                                Agre2 = Agre3
                            End If
                        Else
                            If A61 > A52 + 1 Then
                                A61 = A61 - 1
                                If A61 < CInt(pruf3(6)) Then
                                    A61 = Agre
                                End If

                                Agre2 = Agre2 - 1
                                If Agre2 < CInt(pruf3(7)) Then
                                    Agre2 = Agre3
                                End If

                            Else
                                If A61 = A51 Then
                                    ' When A61 starts on A51, a row is added at once before
                                    ' stepping, so this iteration adds two rows.
                                    DGVScoreZet.Rows.Add(Nothing, A61, Nothing, Agre2, Nothing)
                                    A61 = A61 - 1
                                    If A61 < CInt(pruf3(6)) Then
                                        A61 = Agre
                                    End If
                                    Agre2 = Agre2 - 1
                                    If Agre2 < CInt(pruf3(7)) Then
                                        Agre2 = Agre3
                                    End If
                                End If
                            End If
                        End If
                    Else

                        ' For later rows, A61 steps back one and Agre2 steps back two, with one
                        ' extra step when A61 has reached A52 + 1.
                        If A61 = A51 Then
                            A61 = A61 - 1
                            If A61 < CInt(pruf3(6)) Then
                                A61 = Agre
                            End If

                            Agre2 = Agre2 - 1
                            If Agre2 < CInt(pruf3(7)) Then
                                Agre2 = Agre3
                            End If
                        Else
                            If A61 = A52 + 1 Then
                                Agre2 = Agre2 - 1
                                If Agre2 < CInt(pruf3(7)) Then
                                    Agre2 = Agre3
                                End If
                            End If
                            A61 = A61 - 1
                            If A61 < CInt(pruf3(6)) Then
                                A61 = Agre
                            End If
                            Agre2 = Agre2 - 1
                            If Agre2 < CInt(pruf3(7)) Then
                                Agre2 = Agre3
                            End If

                            Agre2 = Agre2 - 1
                            If Agre2 < CInt(pruf3(7)) Then
                                Agre2 = Agre3
                            End If

                        End If
                    End If


                    DGVScoreZet.Rows.Add(Nothing, A61, Nothing, Agre2, Nothing)

                Loop While DGVScoreZet.RowCount - 1 < Zweitscore

            Else
                ' Odd range: the first row is offset by Runde, then A61 steps back one and Agre2
                ' steps back two, both wrapping. With start numbers 1 and 6 and length 5, round 0
                ' gives (1,6), (5,9), (4,7), (3,10), (2,8).
                If ugerTiZa = 1 Then
                    A61 = A61 + Runde
                    Agre2 = Agre2 + Runde
                    DGVScoreZet.Rows.Add(Nothing, A61, Nothing, Agre2, Nothing)
                    Do While DGVScoreZet.RowCount - 1 < Zweitscore
                        A61 = A61 - 1
                        If A61 < CInt(pruf3(6)) Then
                            A61 = Agre
                        End If

                        Agre2 = Agre2 - 1
                        If Agre2 < CInt(pruf3(7)) Then
                            Agre2 = Agre3
                        End If

                        Agre2 = Agre2 - 1
                        If Agre2 < CInt(pruf3(7)) Then
                            Agre2 = Agre3
                        End If

                        DGVScoreZet.Rows.Add(Nothing, A61, Nothing, Agre2, Nothing)

                    Loop

                Else
                    ' Even range with fewer tables than pairs: this works like the odd case, but
                    ' when the row count equals pruf3(8), Agre2 takes one extra step back.
                    If ugerTiZa = 0 And CInt(pruf3(1)) > CInt(pruf3(2)) Then
                        A61 = A61 + Runde
                        Agre2 = Agre2 + Runde
                        DGVScoreZet.Rows.Add(Nothing, A61, Nothing, Agre2, Nothing)
                        Do While DGVScoreZet.RowCount - 1 < Zweitscore
                            If DGVScoreZet.RowCount - 1 = CInt(pruf3(8)) Then
                                Agre2 = Agre2 - 1
                                If Agre2 < CInt(pruf3(7)) Then
                                    Agre2 = Agre3
                                End If
                            End If
                            A61 = A61 - 1
                            If A61 < CInt(pruf3(6)) Then
                                A61 = Agre
                            End If

                            Agre2 = Agre2 - 1
                            If Agre2 < CInt(pruf3(7)) Then
                                Agre2 = Agre3
                            End If

                            Agre2 = Agre2 - 1
                            If Agre2 < CInt(pruf3(7)) Then
                                Agre2 = Agre3
                            End If

                            DGVScoreZet.Rows.Add(Nothing, A61, Nothing, Agre2, Nothing)
                        Loop

                    End If
                End If
            End If


            ' The last row, which holds no data, is shrunk to 1 pixel in height.
            DGVScoreZet.Rows(DGVScoreZet.RowCount - 1).Height = 1
            ' pruf4(0) drops the first table of the round.
            If pruf4(0) = True Then
                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(0))
                If IsNumeric(pruf3(8)) = True Then
                    PaareSP = PaareSP - 1
                End If
            End If

            ' The loop runs backwards, so removing a row does not shift the rows it has yet to
            ' visit.
            For BordNr = DGVScoreZet.RowCount - 2 To 0 Step -1 'Übertragen
                ' Rows from index pruf3(9) onward swap their two pairs; with pruf3(9)=3, rows 3, 4
                ' and up are swapped.
                If IsNumeric(pruf3(9)) = True AndAlso pruf3(9) > 0 Then
                    If BordNr > pruf3(9) - 1 Then
                        A = New Integer(1) {DGVScoreZet.Rows(BordNr).Cells(1).Value, DGVScoreZet.Rows(BordNr).Cells(3).Value}
                        DGVScoreZet.Rows(BordNr).Cells(1).Value = A(1)
                        DGVScoreZet.Rows(BordNr).Cells(3).Value = A(0)
                    End If
                End If
                If IsNumeric(pruf3(4)) = True AndAlso pruf3(4) > 0 Then
                    ' When pruf3(1) equals pruf3(2), the row holding the missing pair pruf3(4) is
                    ' removed. The opponent, matched by pair number in column 1 of DGVSiegliste,
                    ' gets 1 in column 10. GoTo Weiter ends the work on this row.
                    If CInt(pruf3(1)) = CInt(pruf3(2)) Then
                        If DGVScoreZet.Rows(BordNr).Cells(1).Value = pruf3(4) Then
                            For Spielers As Integer = 0 To DGVSiegliste.RowCount - 1
                                If DGVScoreZet.Rows(BordNr).Cells(3).Value = CInt(DGVSiegliste.Rows(Spielers).Cells(1).Value) Then
                                    DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(BordNr))
                                    DGVSiegliste.Rows(Spielers).Cells(10).Value = 1
                                    GoTo Weiter
                                End If
                            Next
                        End If

                        If DGVScoreZet.Rows(BordNr).Cells(3).Value = CInt(pruf3(4)) Then
                            For Spielers As Integer = 0 To DGVSiegliste.RowCount - 1
                                If DGVScoreZet.Rows(BordNr).Cells(1).Value = CInt(DGVSiegliste.Rows(Spielers).Cells(1).Value) Then
                                    DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(BordNr))
                                    DGVSiegliste.Rows(Spielers).Cells(10).Value = 1
                                    GoTo Weiter
                                End If
                            Next
                        End If
                    End If
                    ' With more pairs than tables, the row stays in the list and is marked "Paar
                    ' fehlt", and the opponent is flagged the same way.
                    If CInt(pruf3(1)) > CInt(pruf3(2)) Then
                        If DGVScoreZet.Rows(BordNr).Cells(1).Value = CInt(pruf3(4)) Or DGVScoreZet.Rows(BordNr).Cells(3).Value = CInt(pruf3(4)) Then
                            DGVScoreZet.Rows(BordNr).Cells(2).Value = "Paar fehlt"
                            If DGVScoreZet.Rows(BordNr).Cells(1).Value = CInt(pruf3(4)) Then
                                For Spielers As Integer = 0 To DGVSiegliste.RowCount - 1
                                    If DGVScoreZet.Rows(BordNr).Cells(3).Value = CInt(DGVSiegliste.Rows(Spielers).Cells(1).Value) Then
                                        DGVSiegliste.Rows(Spielers).Cells(10).Value = 1
                                        GoTo Weiter
                                    End If
                                Next
                            End If
                            If DGVScoreZet.Rows(BordNr).Cells(3).Value = CInt(pruf3(4)) Then
                                For Spielers As Integer = 0 To DGVSiegliste.RowCount - 1
                                    If DGVScoreZet.Rows(BordNr).Cells(1).Value = CInt(DGVSiegliste.Rows(Spielers).Cells(1).Value) Then
                                        DGVSiegliste.Rows(Spielers).Cells(10).Value = 1
                                        GoTo Weiter
                                    End If
                                Next
                            End If
                        End If
                    End If
                End If
Weiter:
            Next
            ' Bod must be set before the save call, because the call derives its board range from
            ' it.
            Bod = Runde + 1
            BoardsaetzeGemaeßAbteilungsichern()
        Next
    End Sub

    ''' <summary>
    ''' Writes the current DGVScoreZet rows into the board files of round Bod, creating the section
    ''' folder first if it does not exist.
    ''' </summary>
    Public Sub BoardsaetzeGemaeßAbteilungsichern() 'Boardnummern übertragen
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Abt" & bf)
        If Diro.Exists = True Then

        Else
            System.IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Abt" & bf)
        End If
        Dim BordNr, SpiSpa, Paare As Integer
        ' Round Bod covers pruf3(3) consecutive boards; with 3 boards and Bod=2 the loop runs from
        ' 4 to 6.
        For BordNr = (Bod - 1) * CInt(pruf3(3)) + 1 To ((Bod - 1) * CInt(pruf3(3))) + 1 + CInt(pruf3(3) - 1)
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Abt" & bf & "\Board" & BordNr & ".bri", FileMode.OpenOrCreate, FileAccess.Write)
            Bw = New BinaryWriter(st)
            ' The file begins with the row count, then five fields for each row in column order:
            ' columns 1 and 3 as Int32, and the rest as strings.
            Bw.Write(DGVScoreZet.RowCount - 1)
            For Paare = 0 To DGVScoreZet.RowCount - 2
                For SpiSpa = 0 To 4
                    If SpiSpa = 1 Or SpiSpa = 3 Then
                        Bw.Write(CInt(DGVScoreZet.Rows(Paare).Cells(SpiSpa).Value))
                    Else
                        pruf = DGVScoreZet.Rows(Paare).Cells(SpiSpa).Value
                        ' In VB, a String compared with Nothing is also equal when it is empty, so
                        ' both empty and missing cells are written as "leer".
                        If pruf = Nothing Then
                            pruf = "leer"
                        End If
                        Bw.Write(pruf)
                    End If
                Next
            Next
            Bw.Close()
        Next
    End Sub
End Class
