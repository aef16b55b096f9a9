' Reads one section's tournament settings from a binary file, builds that section's rows in the
' grid DGVScoreZet once for every round, and saves each round's rows into one binary file per
' board. NurTurnierdatenAuslesen fills the shared arrays pruf1 to pruf4, and the generator reads
' pruf3 and pruf4, so the reader has to run first. For every round,
' MitchellBoardsGemaeßAbteilungErstellenAlle refills the grid, sets Bod to the round number and
' calls BoardsaetzeGemaeßAbteilungsichern. That method turns Bod into a range of board numbers and
' writes the same grid rows into the file of each board in that range.
Imports System.IO

Partial Public Class frmPaarturnier
    Inherits System.Windows.Forms.Form

    Sub NurTurnierdatenAuslesen()
        ' The folder name comes from TBTurNam and the file name ends with the section suffix bf,
        ' so each section has its own settings file.
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Turnierdaten" & bf & ".bri")
        If Dat.Exists Then
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Turnierdaten" & bf & ".bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            ' The reads must follow the file layout exactly: two strings, four booleans, ten
            ' strings and two booleans. Reading in another order or with other types would shift
            ' every later value.
            pruf1 = {Br.ReadString, Br.ReadString}
            pruf2 = {Br.ReadBoolean, Br.ReadBoolean, Br.ReadBoolean, Br.ReadBoolean}
            pruf3 = {Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString}
            pruf4 = {Br.ReadBoolean, Br.ReadBoolean}
            ' Closing the BinaryReader also closes the stream st underneath it.
            Br.Close()
            ' "leer" marks an empty entry in the file. Slots 4, 5, 8 and 9 become zero, and slots
            ' 6 and 7 become an empty string.
            If pruf3(4) = "leer" Then pruf3(4) = 0
            If pruf3(5) = "leer" Then pruf3(5) = 0
            If pruf3(6) = "leer" Then pruf3(6) = vbNullString
            If pruf3(7) = "leer" Then pruf3(7) = vbNullString
            If pruf3(8) = "leer" Then pruf3(8) = 0
            If pruf3(9) = "leer" Then pruf3(9) = 0
        Else
            ' No pruf array is assigned on this path, so they keep whatever values they held
            ' before.
            MsgBox("Für das ausgewählte Turnier sind keine Daten vorhanden!", MsgBoxStyle.Critical)
        End If
    End Sub


    Sub BoardsaetzeGemaeßAbteilungsichern()
        ' Creates the section folder if it is missing, so the board files below can be opened.
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Abt" & bf)
        If Diro.Exists Then
        Else
            Directory.CreateDirectory(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Abt" & bf)
        End If
        ' Each round covers pruf3(3) boards in a row. For example, Bod = 2 and pruf3(3) = 3 gives
        ' boards 4 to 6.
        Dim Bvl As Integer = (Bod - 1) * CInt(pruf3(3)) + 1
        Dim Bbs As Integer = (Bod - 1) * CInt(pruf3(3)) + 1 + CInt(pruf3(3) - 1)

        For i = Bvl To Bbs
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Abt" & bf & "\Board" & i & ".bri", FileMode.OpenOrCreate, FileAccess.Write)
            Bw = New BinaryWriter(st)
            ' RowCount - 1 and the loop bound RowCount - 2 both leave out the grid's last row,
            ' which the generator keeps as a trailing placeholder.
            Bw.Write(DGVScoreZet.RowCount - 1)
            For x = 0 To DGVScoreZet.RowCount - 2
                For y = 0 To 4
                    ' Cells 1 and 3 hold the numbers and are written as Int32. The other three
                    ' cells are written as strings, with "leer" standing in for an empty cell.
                    If y = 1 Or y = 3 Then
                        Bw.Write(CInt(DGVScoreZet.Rows(x).Cells(y).Value))
                    Else
                        pruf = CStr(DGVScoreZet.Rows(x).Cells(y).Value)
                        If pruf = vbNullString Then pruf = "leer"
                        Bw.Write(pruf)
                    End If
                Next
            Next
            Bw.Close()
        Next
    End Sub

    Sub MitchellBoardsGemaeßAbteilungErstellenAlle()
        Dim Nsv As Integer
        Dim Nsr As Integer
        Dim zae2 As Integer
        Dim zae3 As Integer
        Dim zae4 As Integer
        Dim zae5 As Integer
        Dim Nsut As Integer
        Dim Nstu As Integer
        Dim pf() As Integer = Nothing

        DGVScoreZet.Rows.Clear()

        ' Tests whether pruf3(1) is even. For 6, 6/2 = 3 on both sides, which gives 0. For 5,
        ' CInt(2.5) rounds to 2 while CDec keeps 2.5, which gives -1 (odd).
        If CInt(pruf3(1) / 2) = CDec(pruf3(1) / 2) Then
            ugerTiZa = 0
        Else
            ugerTiZa = -1
        End If

        zae5 = pruf3(6)

        If ugerTiZa = 0 Then
            ' Marks the middle of the column-1 range. For example, pruf3(6) = 1 and pruf3(1) = 6
            ' gives Nstu = 3, and the first branch below treats Nsr = 4 specially.
            Nstu = CInt(pruf3(6)) + CInt(pruf3(1) / 2 - 1)
        End If

        ' Each round gets pruf3(2) rows, not counting the trailing placeholder row.
        Nsv = pruf3(2)

        ' Runs once per round, and round a starts both columns a steps above their range starts.
        For a = 0 To CInt(pruf3(1) - 1)
            DGVScoreZet.Rows.Clear()

            Nsr = pruf3(6)
            ' zae2 and zae3 are the last values of the two ranges. Stepping below a range start
            ' wraps to these values, so a range starting at 1 with 5 members goes from 1 back to
            ' 5.
            zae2 = CInt(pruf3(6)) + CInt(pruf3(1)) - 1
            Nsut = pruf3(7)
            zae3 = CInt(pruf3(7)) + CInt(pruf3(1)) - 1

            ' This branch applies only when the count is even and equals the rows per round. Every
            ' other case falls through to the simpler branches below.
            If ugerTiZa = 0 And CInt(pruf3(1)) = CInt(pruf3(2)) Then


                Do

                    ' On the first pass, the round offset is added, and the start is adjusted
                    ' depending on where Nsr lands relative to the middle value Nstu + 1.
                    If DGVScoreZet.RowCount - 1 = 0 Then
                        Nsr += a
                        Nsut += a

                        If Nsr = Nstu + 1 Then
                            Nsr -= 1
                            If Nsr < CInt(pruf3(6)) Then
                                Nsr = zae2
                            End If

                            Nsut -= 1
                            If Nsut < CInt(pruf3(7)) Then
                                Nsut = zae3
                            End If

                            Nsut -= 1
                            If Nsut < CInt(pruf3(7)) Then
                                Nsut = zae3
                            End If

                        Else
                            If Nsr > Nstu + 1 Then
                                Nsr -= 1
                                If Nsr < CInt(pruf3(6)) Then
                                    Nsr = zae2
                                End If

                                Nsut -= 1
                                If Nsut < CInt(pruf3(7)) Then
                                    Nsut = zae3
                                End If

                            Else
                                ' If the offset value is still the column-1 start, that row is
                                ' added here, and the shared add at the end of the loop then adds
                                ' a second row one step lower.
                                If Nsr = zae5 Then

                                    DGVScoreZet.Rows.Add(Nothing, Nsr, Nothing, Nsut, Nothing)


                                    Nsr -= 1
                                    If Nsr < CInt(pruf3(6)) Then
                                        Nsr = zae2
                                    End If

                                    Nsut -= 1
                                    If Nsut < CInt(pruf3(7)) Then
                                        Nsut = zae3
                                    End If
                                End If
                            End If
                        End If

                    Else
                        ' Later rows: when Nsr is at its start, both columns step down by one.
                        ' Otherwise column 1 steps down one and column 3 steps down two, or three
                        ' if Nsr has just reached the middle value.
                        If Nsr = zae5 Then
                            Nsr -= 1
                            If Nsr < CInt(pruf3(6)) Then
                                Nsr = zae2
                            End If

                            Nsut -= 1
                            If Nsut < CInt(pruf3(7)) Then
                                Nsut = zae3
                            End If

                        Else
                            If Nsr = Nstu + 1 Then
                                Nsut -= 1
                                If Nsut < CInt(pruf3(7)) Then
                                    Nsut = zae3
                                End If
                            End If

                            Nsr -= 1
                            If Nsr < CInt(pruf3(6)) Then
                                Nsr = zae2
                            End If

                            Nsut -= 1
                            If Nsut < CInt(pruf3(7)) Then
                                Nsut = zae3
                            End If

                            Nsut -= 1
                            If Nsut < CInt(pruf3(7)) Then
                                Nsut = zae3
                            End If
                        End If
                    End If

                    DGVScoreZet.Rows.Add(Nothing, Nsr, Nothing, Nsut, Nothing)

                Loop Until DGVScoreZet.RowCount - 1 >= Nsv

            Else
                ' With an odd count, column 1 steps down by one and column 3 by two. For example,
                ' start 1, count 5 and round 0 give (1,1), (5,4), (4,2), (3,5), (2,3).
                If ugerTiZa = -1 Then
                    Nsr += a
                    Nsut += a

                    DGVScoreZet.Rows.Add(Nothing, Nsr, Nothing, Nsut, Nothing)

                    Do Until DGVScoreZet.RowCount - 1 >= Nsv
                        Nsr -= 1
                        If Nsr < CInt(pruf3(6)) Then
                            Nsr = zae2
                        End If

                        Nsut -= 1
                        If Nsut < CInt(pruf3(7)) Then
                            Nsut = zae3
                        End If

                        Nsut -= 1
                        If Nsut < CInt(pruf3(7)) Then
                            Nsut = zae3
                        End If

                        DGVScoreZet.Rows.Add(Nothing, Nsr, Nothing, Nsut, Nothing)

                    Loop

                Else
                    ' This branch uses the same steps as the odd case, except at row pruf3(8),
                    ' where column 3 steps down one more time. With an even count smaller than
                    ' pruf3(2), no branch adds rows.
                    If ugerTiZa = 0 And CInt(pruf3(1)) > CInt(pruf3(2)) Then
                        Nsr += a
                        Nsut += a

                        DGVScoreZet.Rows.Add(Nothing, Nsr, Nothing, Nsut, Nothing)

                        Do Until DGVScoreZet.RowCount - 1 >= Nsv
                            If DGVScoreZet.RowCount - 1 = CInt(pruf3(8)) Then
                                Nsut -= 1
                                If Nsut < CInt(pruf3(7)) Then
                                    Nsut = zae3
                                End If
                            End If

                            Nsr -= 1
                            If Nsr < CInt(pruf3(6)) Then
                                Nsr = zae2
                            End If

                            Nsut -= 1
                            If Nsut < CInt(pruf3(7)) Then
                                Nsut = zae3
                            End If

                            Nsut -= 1
                            If Nsut < CInt(pruf3(7)) Then
                                Nsut = zae3
                            End If

                            DGVScoreZet.Rows.Add(Nothing, Nsr, Nothing, Nsut, Nothing)

                        Loop

                    End If
                End If
            End If

            ' The last row is the placeholder that the save loop skips, and shrinking it to one
            ' pixel hides it.
            DGVScoreZet.Rows(DGVScoreZet.RowCount - 1).Height = 1

            If pruf3(9) <> "leer" Then
                zae4 = pruf3(9)
            End If

            ' Drops the first generated row. The swap threshold is lowered by one so that it still
            ' points at the same rows as before the removal.
            If pruf4(0) Then
                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows.Item(0))
                If pruf3(8) <> "leer" Then
                    zae4 -= 1
                End If
            End If

            ' When pruf3(9) holds a count, every row from index zae4 onward has columns 1 and 3
            ' swapped. For example, zae4 = 3 swaps rows 3 and later.
            For e = 0 To DGVScoreZet.RowCount - 2
                If pruf3(9) = "leer" Or pruf3(9) = "0" Then
                Else
                    If e > zae4 - 1 Then
                        pf = {CInt(DGVScoreZet.Rows(e).Cells(1).Value), CInt(DGVScoreZet.Rows(e).Cells(3).Value)}

                        DGVScoreZet.Rows(e).Cells(1).Value = pf(1)
                        DGVScoreZet.Rows(e).Cells(3).Value = pf(0)
                    End If
                End If
            Next

            ' Bod is the 1-based round number that BoardsaetzeGemaeßAbteilungsichern turns into
            ' this round's board range.
            Bod = a + 1
            BoardsaetzeGemaeßAbteilungsichern()
        Next
    End Sub

End Class
