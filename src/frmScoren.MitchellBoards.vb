' Reads one section's settings from a binary file, then builds a per-round grid of number pairs in
' DGVScoreZet and writes it to per-board files under the section's Abt folder. It also makes one
' button per board and colours each button by how many rows of its board file carry an entry. A
' last routine saves some columns of DGVSiegliste. The pruf1–pruf4 arrays, bf, Bod, GesBoard and
' the DGVScoreZet grid are shared state, and the grid is cleared and reused as a scratch buffer
' between steps. NurTurnierdatenAuslesen must run before the generator, and the buttons must exist
' before the colouring routine indexes them.
Imports System.IO
Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form
    '################################################################################################################
    'Turnierdaten
   ''' <summary>
   ''' Reads section bf's settings. LW and dfDat must already be set, and LW must end with a path
   ''' separator.
   ''' </summary>
   Public Sub NurTurnierdatenAuslesen()
        ' The path is built from LW, dfDat and the section number bf, so a new bf selects a
        ' different settings file under the same tournament folder.
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Turnierdaten" & bf & ".bri")
        If Dat.Exists Then
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Turnierdaten" & bf & ".bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            ' BinaryReader reads in sequence, so the field order must match the writer exactly: 2
            ' strings, 4 booleans, 10 strings, then 2 booleans. Closing the reader also closes st.
            pruf1 = {Br.ReadString(), Br.ReadString()}
            pruf2 = {Br.ReadBoolean(), Br.ReadBoolean(), Br.ReadBoolean(), Br.ReadBoolean()}
            pruf3 = {Br.ReadString(), Br.ReadString(), Br.ReadString(), Br.ReadString(), Br.ReadString(), Br.ReadString(), Br.ReadString(), Br.ReadString(), Br.ReadString(), Br.ReadString()}
            pruf4 = {Br.ReadBoolean(), Br.ReadBoolean()}
            Br.Close()
        Else
            ' On a missing file the pruf arrays are not touched and keep the values of the last
            ' section read.
            MsgBox("Für das ausgewählte Turnier sind keine Daten vorhanden!", MsgBoxStyle.Critical)
        End If
    End Sub
    '#################################################################################################################
    Sub PruefenObAufgewertetWird()
        If pruf2(2) = True And CDbl(pruf3(1)) * 2 - 1 = CDbl(pruf3(2)) Then
        ElseIf pruf2(3) = True And CDbl(pruf3(1)) - 1 = CDbl(pruf3(2)) Then


        End If
    End Sub
    Sub BoardsaetzeGemaeßAbteilungsichern()
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Abt" & bf)
        If Diro.Exists = True Then
        Else
            System.IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Abt" & bf)
        End If
        ' Each round owns a block of pruf3(3) consecutive boards. With Bod = 2 and pruf3(3) = 3,
        ' bih = 4 and bis = 4 + 2 = 6.
        Dim bih As Integer = (Bod - 1) * CInt(pruf3(3)) + 1
        Dim bis As Integer = (Bod - 1) * CInt(pruf3(3)) + 1 + CInt(CDbl(pruf3(3)) - 1)
        For j = bih To bis
            ' Every board in the round's block gets an identical copy of the current grid.
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Abt" & bf & "\Board" & j & ".bri", FileMode.OpenOrCreate, FileAccess.Write)
            Bw = New BinaryWriter(st)
            ' The count excludes the grid's last row, and the loop below writes the same number of
            ' rows. AlleBoardsGemVollzaehligkeitEinfaerben reads this count back first.
            Bw.Write(DGVScoreZet.RowCount - 1)
            For i = 0 To DGVScoreZet.RowCount - 2
                For u = 0 To 4
                    ' Columns 1 and 3 hold the two pair numbers and are written as Int32. An empty
                    ' cell converts to 0.
                    If u = 1 Or u = 3 Then
                        Bw.Write(CType(DGVScoreZet.Rows(i).Cells(u).Value, Integer))
                    Else
                        pruf = CType(DGVScoreZet.Rows(i).Cells(u).Value, String)
                        ' BinaryWriter.Write(String) rejects Nothing, so empty text cells are
                        ' stored as the marker "leer", which readers compare against.
                        If pruf = vbNullString Then
                            pruf = "leer"
                        End If
                        Bw.Write(pruf)
                    End If
                Next
            Next
            Bw.Close()
        Next
    End Sub
    Sub MitchellBoardsGemaeßAbteilungErstellenAlle()
        Dim m As Integer
        Dim ub, ubhalb, anz, bodAbt As Integer
        Dim ubh, ubz As Integer
        Dim uber As Integer
        Dim uberz As Integer
        Dim arr() As Integer

        DGVScoreZet.Rows.Clear()

        ' Tests whether pruf3(1) is odd. For 7, 7/2 = 3.5 and CInt gives 4, which differs, so
        ' ugerTiZa is True. For 8 both sides are 4, so it is False.
        If CDec(CInt(CDbl(pruf3(1)) / 2)) = CDec(CDbl(pruf3(1)) / 2) = True Then
            ugerTiZa = False
        Else
            ugerTiZa = True
        End If
        ub = CInt(pruf3(6))
        If ugerTiZa = False Then
            ' ubhalb marks the middle of the column-1 range. With pruf3(6) = 1 and pruf3(1) = 8,
            ' ubhalb = 1 + 3 = 4, and the step at ubhalb + 1 = 5 is treated specially below.
            ubhalb = CInt(pruf3(6)) + CInt(CDbl(pruf3(1)) / 2 - 1)
        End If
        anz = CInt(pruf3(2))


        DGVScoreZet.Rows.Clear()
        ' One pass per round m. Each pass fills the grid, saves it as round m + 1's boards, then
        ' clears it.
        For m = 0 To CDbl(pruf3(1)) - 1


            ' Column-1 values cycle in pruf3(6)..uberz and column-3 values in pruf3(7)..ubz, each
            ' range pruf3(1) wide. Every decrement below a lower bound wraps to the upper bound.
            uber = CInt(pruf3(6))
            uberz = CInt(pruf3(6)) + CInt(pruf3(1)) - 1
            ubh = CInt(pruf3(7))
            ubz = CInt(pruf3(7)) + CInt(pruf3(1)) - 1


            ' Even count with pruf3(1) = pruf3(2): column 1 steps down by 1 and column 3 normally
            ' by 2. When leaving ub, column 3 moves only 1, and from ubhalb + 1 it moves 3.
            If ugerTiZa = False And CInt(pruf3(1)) = CInt(pruf3(2)) Then
                Do
                    ' Data rows are counted as RowCount - 1, so this branch is the first pass. It
                    ' offsets both start values by the round number m before the first row is
                    ' added.
                    If DGVScoreZet.RowCount - 1 = 0 Then
                        uber = uber + m
                        ubh = ubh + m

                        If uber = ubhalb + 1 Then
                            uber = uber - 1

                            If uber < CInt(pruf3(6)) Then
                                uber = uberz
                            End If
                            ubh = ubh - 1

                            If ubh < CInt(pruf3(7)) Then
                                ubh = ubz
                            End If
                            ubh = ubh - 1

                            If ubh < CInt(pruf3(7)) Then
                                ubh = ubz
                            End If
                        ElseIf uber > ubhalb + 1 Then

                            uber = uber - 1

                            If uber < CInt(pruf3(6)) Then
                                uber = uberz
                            End If
                            ubh = ubh - 1

                            If ubh < CInt(pruf3(7)) Then
                                ubh = ubz
                            End If
                        ElseIf uber = ub Then

                            ' When the round starts at ub, that row is added here, and the
                            ' decremented pair is then added at the end of the same pass, giving
                            ' two rows on the first pass.
                            DGVScoreZet.Rows.Add(Nothing, uber, Nothing, ubh, Nothing)

                            uber = uber - 1

                            If uber < CInt(pruf3(6)) Then
                                uber = uberz
                            End If
                            ubh = ubh - 1

                            If ubh < CInt(pruf3(7)) Then
                                ubh = ubz
                            End If
                        End If
                    Else
                        If uber = ub Then
                            uber = uber - 1
                            If uber < CInt(pruf3(6)) Then
                                uber = uberz
                            End If
                            ubh = ubh - 1

                            If ubh < CInt(pruf3(7)) Then
                                ubh = ubz
                            End If
                        Else
                            ' Crossing ubhalb + 1 costs column 3 one extra step, for three in this
                            ' pass.
                            If uber = ubhalb + 1 Then
                                ubh = ubh - 1

                                If ubh < CInt(pruf3(7)) Then
                                    ubh = ubz
                                End If
                            End If
                            uber = uber - 1

                            If uber < CInt(pruf3(6)) Then
                                uber = uberz
                            End If
                            ubh = ubh - 1

                            If ubh < CInt(pruf3(7)) Then
                                ubh = ubz
                            End If
                            ' The second decrement is checked separately, so a wrap followed by a
                            ' step is still cyclic: with range 8..14, 8 becomes 14 and then 13.
                            ubh = ubh - 1

                            If ubh < CInt(pruf3(7)) Then
                                ubh = ubz
                            End If
                        End If
                    End If
                    ' The loop ends once the number of data rows reaches anz = pruf3(2).
                    DGVScoreZet.Rows.Add(Nothing, uber, Nothing, ubh, Nothing)
                Loop While DGVScoreZet.RowCount - 1 < anz

            ElseIf ugerTiZa = True Then
                ' Odd count: the first row is the start pair shifted by m, and each further row
                ' steps column 1 down by 1 and column 3 down by 2. With ranges 1..7 and 8..14 and
                ' m = 0, the rows are (1,8), (7,13), (6,11), (5,9), (4,14).
                uber = uber + m

                ubh = ubh + m
                DGVScoreZet.Rows.Add(Nothing, uber, Nothing, ubh, Nothing)
                Do While DGVScoreZet.RowCount - 1 < anz


                    uber = uber - 1

                    If uber < CInt(pruf3(6)) Then
                        uber = uberz
                    End If
                    ubh = ubh - 1

                    If ubh < CInt(pruf3(7)) Then
                        ubh = ubz
                    End If
                    ubh = ubh - 1

                    If ubh < CInt(pruf3(7)) Then
                        ubh = ubz
                    End If

                    DGVScoreZet.Rows.Add(Nothing, uber, Nothing, ubh, Nothing)
                Loop
            ElseIf ugerTiZa = False And CInt(pruf3(1)) > CInt(pruf3(2)) Then


                uber = uber + m
                ubh = ubh + m
                DGVScoreZet.Rows.Add(Nothing, uber, Nothing, ubh, Nothing)
                Do While DGVScoreZet.RowCount - 1 < anz
                    ' Even count with pruf3(1) > pruf3(2): once the number of data rows equals
                    ' pruf3(8), column 3 takes one extra step before the usual 1-and-2 step.
                    If DGVScoreZet.RowCount - 1 = CInt(pruf3(8)) Then
                        ubh = ubh - 1
                        If ubh < CInt(pruf3(7)) Then
                            ubh = ubz
                        End If
                    End If
                    uber = uber - 1

                    If uber < CInt(pruf3(6)) Then
                        uber = uberz
                    End If
                    ubh = ubh - 1

                    If ubh < CInt(pruf3(7)) Then
                        ubh = ubz
                    End If
                    ubh = ubh - 1

                    If ubh < CInt(pruf3(7)) Then
                        ubh = ubz
                    End If
                    DGVScoreZet.Rows.Add(Nothing, uber, Nothing, ubh, Nothing)
                Loop
            End If
            ' The row at index RowCount - 1 is left outside every count, and is shrunk to 1 pixel
            ' here.
            DGVScoreZet.Rows(DGVScoreZet.RowCount - 1).Height = 1
            If pruf3(9) <> "leer" Then
                bodAbt = CInt(pruf3(9))
            End If


            ' Dropping the first row shifts every later row up by one, so the row index taken from
            ' pruf3(9) is lowered by 1 when pruf3(8) is set.
            If pruf4(0) = True Then

                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(0))
                If pruf3(8) <> "leer" Then
                    bodAbt = bodAbt - 1
                End If
            End If
            Dim p3 As Integer
            ' The walk runs backwards so that removing row p3 does not shift rows still to be
            ' visited.
            For p3 = DGVScoreZet.RowCount - 2 To 0 Step -1
                If pruf3(9) = "leer" Then
                ElseIf p3 > bodAbt - 1 Then
                    ' From row index bodAbt onward, columns 1 and 3 trade places. With bodAbt = 3,
                    ' rows 3, 4, … are swapped and rows 0–2 are kept.
                    arr = {DGVScoreZet.Rows(p3).Cells(1).Value, DGVScoreZet.Rows(p3).Cells(3).Value}

                    DGVScoreZet.Rows(p3).Cells(1).Value = arr(1)
                    DGVScoreZet.Rows(p3).Cells(3).Value = arr(0)
                End If


                ' A numeric pruf3(4) names one pair number. Its opponent is looked up by column 1
                ' of DGVSiegliste and flagged with 1 in column 10.
                If IsNumeric(pruf3(4)) Then
                    If pruf3(1) = pruf3(2) Then
                        If DGVScoreZet.Rows(p3).Cells(1).Value = pruf3(4) Then

                            For zei = 0 To DGVSiegliste.RowCount - 1
                                If DGVScoreZet.Rows(p3).Cells(3).Value = CInt(DGVSiegliste.Rows(zei).Cells(1).Value) Then
                                    ' With pruf3(1) = pruf3(2), the row holding that number is
                                    ' removed from the grid. With pruf3(1) > pruf3(2), further
                                    ' down, it is kept and marked "Paar fehlt" instead.
                                    DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(p3))

                                    DGVSiegliste.Rows(zei).Cells(10).Value = 1
                                    ' Jumping to label 1 skips the remaining checks for this p3,
                                    ' which would otherwise read a row that has just been removed
                                    ' or already handled.
                                    GoTo 1
                                End If
                            Next
                        End If
                        If DGVScoreZet.Rows(p3).Cells(3).Value = CInt(pruf3(4)) Then
                            For zei = 0 To DGVSiegliste.RowCount - 1
                                If DGVScoreZet.Rows(p3).Cells(1).Value = CInt(DGVSiegliste.Rows(zei).Cells(1).Value) Then
                                    DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(p3))

                                    DGVSiegliste.Rows(zei).Cells(10).Value = 1
                                    GoTo 1
                                End If
                            Next
                        End If
                    End If
                    If CInt(pruf3(1)) > CInt(pruf3(2)) Then
                        ' Cell values are compared to the string pruf3(4) here, while the inner
                        ' checks convert it with CInt.
                        If DGVScoreZet.Rows(p3).Cells(1).Value = pruf3(4) Or DGVScoreZet.Rows(p3).Cells(3).Value = pruf3(4) Then


                            DGVScoreZet.Rows(p3).Cells(2).Value = "Paar fehlt"
                            If DGVScoreZet.Rows(p3).Cells(1).Value = pruf3(4) Then

                                For zei = 0 To DGVSiegliste.RowCount - 1

                                    If DGVScoreZet.Rows(p3).Cells(3).Value = CInt(DGVSiegliste.Rows(zei).Cells(1).Value) Then
                                        DGVSiegliste.Rows(zei).Cells(10).Value = 1
                                        GoTo 1
                                    End If

                                Next
                            End If
                            If DGVScoreZet.Rows(p3).Cells(3).Value = CInt(pruf3(4)) Then
                                For zei = 0 To DGVSiegliste.RowCount - 1
                                    If DGVScoreZet.Rows(p3).Cells(1).Value = CInt(DGVSiegliste.Rows(zei).Cells(1).Value) Then
                                        DGVSiegliste.Rows(zei).Cells(10).Value = 1
                                        GoTo 1
                                    End If

                                Next
                            End If
                        End If
                    End If
                End If
1:
            Next
            ' Bod has to be set before the save, because BoardsaetzeGemaeßAbteilungsichern derives
            ' the board range from it. Round m is stored as boards m·pruf3(3)+1 to (m+1)·pruf3(3).
            Bod = m + 1
            BoardsaetzeGemaeßAbteilungsichern()
            DGVScoreZet.Rows.Clear()

        Next
    End Sub
    Sub HowellMitchellBoardButtonsAuflisten()
        Dim Links As Single
        Dim Oben As Single
        Dim sum As Integer
        For anzBo = 1 To anzAbtges

            ' Setting bf and reloading leaves bf and the pruf arrays holding the last section's
            ' settings after the loop.
            bf = anzBo
            NurTurnierdatenAuslesen()


            ' A section's board count is pruf3(3) times either pruf3(2) or pruf3(1), depending on
            ' pruf2(2). With 7 and 3 the count is 21.
            If pruf2(2) = True Then
                test = CInt(CDbl(pruf3(2)) * CDbl(pruf3(3)))
            Else
                test = CInt(CDbl(pruf3(1)) * CDbl(pruf3(3)))
            End If
            ' GesBoard ends as the largest board count over all sections. Each section's count
            ' goes through test before it is compared.
            If sum < test Then
                sum = test

            End If
        Next
        GesBoard = sum
        Links = 20
        Oben = 5
        ' The buttons are laid out in one row, 40 pixels apart, starting at Left 20. They are
        ' added in board order, so board i sits at panel index i - 1.
        For i = 1 To GesBoard

            BoNr = New System.Windows.Forms.Button
            With BoNr
                .BackColor = Color.DarkOrange
                .Text = i
                .Width = 40
                .Height = 40
                .Top = Oben
                .Left = Links
                Links = Links + 40
            End With
            PanBoards.Controls.Add(BoNr)

            ' All board buttons share the Button_click handler.
            AddHandler BoNr.Click, AddressOf Button_click


        Next
        BoNr = New Button
    End Sub
    Sub AlleBoardsGemVollzaehligkeitEinfaerben()

        Dim zlf, zlw As Integer
        For y = 1 To GesBoard
            DGVScoreZet.Rows.Clear()
            ' FileMode.Open needs every BoardN.bri for 1..GesBoard to exist in the tournament
            ' folder, or the call throws.
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Board" & y & ".bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)

            Dim n As Integer
            n = Br.ReadInt32()
            Bozeil = n
            For z = 0 To n - 1

                ' VB evaluates arguments left to right, so the five reads follow the written
                ' order: string, Int32, string, Int32, string.
                DGVScoreZet.Rows.Add(Br.ReadString(), Br.ReadInt32, Br.ReadString, Br.ReadInt32, Br.ReadString)
            Next
            Br.Close()

            zlf = 0
            zlw = 0

            ' zlw counts rows marked "Paar fehlt". zlf counts rows whose column 2 holds any other
            ' text besides "leer" or empty.
            For c = 0 To DGVScoreZet.RowCount - 2

                If DGVScoreZet.Rows(c).Cells(2).Value = "Paar fehlt" Then
                    zlw = zlw + 1

                ElseIf DGVScoreZet.Rows(c).Cells(2).Value = vbNullString Or DGVScoreZet.Rows(c).Cells(2).Value = "leer" Then
                Else

                    zlf = zlf + 1
                End If
            Next
            ' And binds tighter than Or. So orange, the colour the buttons are created with, means
            ' no entries at all, or exactly one entry while TBFehlPaar has text.
            If zlf + zlw = 0 Or zlf + zlw = 1 And frmPaarturnier.TBFehlPaar.Text <> vbNullString Then

                ' Indexing by y - 1 relies on the panel holding the board buttons first and in
                ' board order.
                PanBoards.Controls(y - 1).BackColor = Color.DarkOrange
            ElseIf zlf > 0 And zlf + zlw < DGVScoreZet.RowCount - 1 Then
                PanBoards.Controls(y - 1).BackColor = Color.LightSkyBlue
            Else

                PanBoards.Controls(y - 1).BackColor = Color.White
            End If


            DGVScoreZet.Rows.Clear()
        Next
    End Sub
    Public Sub SiegerlisteSpaltenSichern()

        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\SpaltSiegerlist.bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)

        ' Each row is stored as five strings: columns 1, 10, 11, 12 and 13, in that order.
        Bw.Write(DGVSiegliste.RowCount - 1)
        For f = 0 To DGVSiegliste.RowCount - 1
            pruf = CType(DGVSiegliste.Rows(f).Cells(1).Value, String)
            ' Empty cells become "leer", because Write(String) does not accept Nothing.
            If pruf = vbNullString Then
                pruf = "leer"
            End If
            Bw.Write(pruf)

            pruf = CType(DGVSiegliste.Rows(f).Cells(10).Value, String)
            If pruf = vbNullString Then
                pruf = "leer"
            End If
            Bw.Write(pruf)
            pruf = CType(DGVSiegliste.Rows(f).Cells(11).Value, String)
            If pruf = vbNullString Then
                pruf = "leer"
            End If
            Bw.Write(pruf)
            pruf = CType(DGVSiegliste.Rows(f).Cells(12).Value, String)
            If pruf = vbNullString Then
                pruf = "leer"
            End If
            Bw.Write(pruf)
            pruf = CType(DGVSiegliste.Rows(f).Cells(13).Value, String)
            If pruf = vbNullString Then
                pruf = "leer"
            End If
            Bw.Write(pruf)
        Next
        Bw.Close()
    End Sub

End Class
