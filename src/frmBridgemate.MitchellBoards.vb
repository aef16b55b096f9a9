' Reads section settings into shared arrays and builds two grids from them: DGVSiegliste, a list
' of consecutive numbers per section, and DGVScoreZet, a table of number pairs for each round.
' Each method sets bf before calling NurTurnierdatenAuslesen and reads pruf3 only after that call,
' while the pair builder sets no bf and uses pruf3 as it finds it. Pairs come from stepping two
' cyclic number ranges downward with wraparound. The number in pruf3(4) then removes or marks its
' pairs and flags the partner in column 10 of DGVSiegliste, so SiegerlistenErsterstellung should
' run before the pair builder, which passes each finished round to
' BoardsaetzeGemaeßAbteilungsichern through Bod.
Imports System.Data.OleDb
Imports System.Drawing.Printing


Partial Public Class frmBridgemate
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Derives bofepa1, bofepa2 and bofepa from pruf3(4), read with bf set to 1 and then 2. The
    ''' text "leer" becomes Nothing, and bofepa becomes "2" only when both values are present,
    ''' otherwise Nothing. When Pruf1(0) is not "1", bofepa1 keeps whatever value it already had.
    ''' </summary>
    Public Sub AnzAbtPlusFepaSich()
        bf = 1
        NurTurnierdatenAuslesen()
        If Pruf1(0) = "1" Then
            bofepa1 = pruf3(4)
            If bofepa1 = "leer" Then
                bofepa1 = Nothing
            End If
        End If

        ' Pruf1(1) is compared as text here. This branch clears bofepa2 and leaves bofepa
        ' untouched, as does any value sorting before "2".
        If Pruf1(1) > "2" Then
            bofepa2 = Nothing
            If bofepa2 = "leer" Then
                bofepa2 = Nothing
            End If
        ElseIf Pruf1(1) = "2" Then
            ' bf must change before the second NurTurnierdatenAuslesen call so that pruf3(4) is
            ' read again after it, while bofepa1 is kept from the first read.
            bf = 2
            NurTurnierdatenAuslesen()
            bofepa2 = pruf3(4)
            If bofepa2 = "leer" Then
                bofepa2 = Nothing
            End If

            If Not bofepa1 = Nothing And Not bofepa2 = Nothing Then
                bofepa = "2"
            Else
                bofepa = Nothing
            End If

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds DGVSiegliste with one row per number, held in column 1, and all other columns
    ''' empty.
    ''' </summary>
    Public Sub SiegerlistenErsterstellung()
        DGVSiegliste.Rows.Clear()
        Dim u, z, s, i, Abt As Integer

        For Abt = 1 To Pruf1(1)
            bf = Abt
            NurTurnierdatenAuslesen()
            ' And binds tighter than Or, so numbering restarts at 1 either when pruf3(5) is "leer"
            ' or when Pruf1(0) and Pruf1(1) are both 1.
            If pruf3(5) = "leer" Or Pruf1(0) = 1 And Pruf1(1) = 1 Then
                pruf3(5) = 1
            End If

            ' Each section adds 2 × pruf3(1) consecutive numbers starting at pruf3(5). For
            ' example, pruf3(5) = 11 and pruf3(1) = 4 give rows 11 to 18.
            For u = pruf3(5) To CInt(pruf3(5)) + CInt(pruf3(1)) * 2 - 1
                DGVSiegliste.Rows.Add(Nothing, u, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            Next
        Next


        ' In this second pass, each section whose pruf3(4) is numeric drops the first row carrying
        ' that number. Exit For stops after one removal so that shifted rows are not visited with
        ' stale indices. The scan stops before the grid's last row.
        For Abt = 1 To Pruf1(1)
            bf = Abt
            NurTurnierdatenAuslesen()
            If IsNumeric(pruf3(4)) Then
                z = pruf3(4)

                For s = 0 To DGVSiegliste.RowCount - 2
                    If DGVSiegliste.Rows(s).Cells(1).Value = z Then
                        DGVSiegliste.Rows.Remove(DGVSiegliste.Rows(s))
                        Exit For
                    End If
                Next
            End If
        Next
        ' Leaves no row of the rebuilt list selected.
        For i = 0 To DGVSiegliste.RowCount - 1
            DGVSiegliste.Rows(i).Selected = False
        Next

    End Sub


    ''' <summary>
    ''' For each round u, builds a fresh DGVScoreZet table of pairs, with column 1 cycling over
    ''' pruf3(6) to a and column 3 over pruf3(7) to c. It then saves the table with Bod = u + 1.
    ''' </summary>
    Public Sub MitchellBoardsGemaeßAbteilungErstellenAlle()
        Dim Abt, z, u, y, i, a, b, c, j, zAnfang As Integer
        Dim Temp() As Integer = Nothing
        DGVScoreZet.Rows.Clear()

        ' ugerTiZa is 0 for an even pruf3(1) and 1 for an odd one. For 7, 3.5 differs from
        ' CInt(3.5) = 4, so the result is 1.
        If CDec(CInt(pruf3(1) / 2)) = CDec(pruf3(1) / 2) Then
            ugerTiZa = 0
        Else
            ugerTiZa = 1
        End If


        zAnfang = pruf3(6)
        ' i is the last number of the lower half. With pruf3(6) = 1 and pruf3(1) = 8 it is 4, so i
        ' + 1 = 5 opens the upper half.
        If ugerTiZa = 0 Then
            i = CInt(pruf3(6)) + CInt(pruf3(1) / 2) - 1
        End If

        ' y is the number of rows that each round's table must reach, measured as RowCount - 1.
        If pruf2(3) = True Then
            y = pruf3(2)
        Else
            y = pruf3(1)
        End If

        ' a and c are recomputed at the start of every pass, so reusing a as a loop index further
        ' down does not disturb later rounds.
        For u = 0 To CInt(pruf3(1)) - 1

            DGVScoreZet.Rows.Clear()
            z = pruf3(6)
            a = CInt(pruf3(6)) + CInt(pruf3(1)) - 1

            b = pruf3(7)
            c = CInt(pruf3(7)) + CInt(pruf3(1)) - 1

            ' In this even case, b drops once after zAnfang, three times after i + 1 and twice
            ' otherwise. On the first step both starts shift by u and are realigned at the half
            ' boundary. With pruf3(6) = pruf3(7) = 1, pruf3(1) = pruf3(2) = 4, u = 0 and RowCount
            ' 1 on the emptied grid, the rows are (1,1), (4,4), (3,2), (2,3).
            If ugerTiZa = 0 And CInt(pruf3(1)) = CInt(pruf3(2)) Then

                Do
                    If DGVScoreZet.RowCount - 1 = 0 Then
                        z = z + u
                        b = b + u
                        If z = i + 1 Then
                            z = z - 1
                            If z < CInt(pruf3(6)) Then
                                z = a
                            End If
                            b = b - 1
                            If b < CInt(pruf3(7)) Then
                                b = c
                            End If
                            b = b - 1
                            If b < CInt(pruf3(7)) Then
                                b = c
                            End If
                        ElseIf z > i + 1 Then
                            z = z - 1
                            If z < CInt(pruf3(6)) Then
                                z = a
                            End If
                            b = b - 1
                            If b < CInt(pruf3(7)) Then
                                b = c
                            End If

                        ElseIf z = zAnfang Then
                            DGVScoreZet.Rows.Add(Nothing, z, Nothing, b, Nothing)
                            z = z - 1
                            If z < CInt(pruf3(6)) Then
                                z = a
                            End If
                            b = b - 1
                            If b < CInt(pruf3(7)) Then
                                b = c
                            End If
                        End If

                    ElseIf z = zAnfang Then
                        z = z - 1
                        If z < CInt(pruf3(6)) Then
                            z = a
                        End If
                        b = b - 1
                        If b < CInt(pruf3(7)) Then
                            b = c
                        End If
                    ElseIf z = i + 1 Then
                        b = b - 1
                        If b < CInt(pruf3(7)) Then
                            b = c
                        End If
                        z = z - 1
                        If z < CInt(pruf3(6)) Then
                            z = a
                        End If
                        b = b - 1
                        If b < CInt(pruf3(7)) Then
                            b = c
                        End If
                        b = b - 1
                        If b < CInt(pruf3(7)) Then
                            b = c
                        End If
                    Else
                        z = z - 1
                        If z < CInt(pruf3(6)) Then
                            z = a
                        End If
                        b = b - 1
                        If b < CInt(pruf3(7)) Then
                            b = c
                        End If
                        b = b - 1
                        If b < CInt(pruf3(7)) Then
                            b = c
                        End If
                    End If
                    DGVScoreZet.Rows.Add(Nothing, z, Nothing, b, Nothing)
                Loop Until DGVScoreZet.RowCount - 1 >= y
            ElseIf ugerTiZa = 1 Then
                z = z + u
                b = b + u
                DGVScoreZet.Rows.Add(Nothing, z, Nothing, b, Nothing)
                Do Until DGVScoreZet.RowCount - 1 >= y
                    z = z - 1
                    If z < CInt(pruf3(6)) Then
                        z = a
                    End If
                    b = b - 1
                    If b < CInt(pruf3(7)) Then
                        b = c
                    End If
                    b = b - 1
                    If b < CInt(pruf3(7)) Then
                        b = c
                    End If
                    DGVScoreZet.Rows.Add(Nothing, z, Nothing, b, Nothing)
                Loop
            ElseIf ugerTiZa = 0 And CInt(pruf3(1)) > CInt(pruf3(2)) Then
                z = z + u
                b = b + u
                DGVScoreZet.Rows.Add(Nothing, z, Nothing, b, Nothing)
                Do Until DGVScoreZet.RowCount - 1 >= y
                    If DGVScoreZet.RowCount - 1 = CInt(pruf3(8)) Then
                        b = b - 1
                        If b < CInt(pruf3(7)) Then
                            b = c
                        End If
                    End If
                    z = z - 1
                    If z < CInt(pruf3(6)) Then
                        z = a
                    End If
                    b = b - 1
                    If b < CInt(pruf3(7)) Then
                        b = c
                    End If
                    b = b - 1
                    If b < CInt(pruf3(7)) Then
                        b = c
                    End If
                    DGVScoreZet.Rows.Add(Nothing, z, Nothing, b, Nothing)
                Loop
            End If


            ' The grid's last row is shrunk to a height of 1, and the loop below, which starts at
            ' RowCount - 2, also leaves it out.
            DGVScoreZet.Rows(DGVScoreZet.RowCount - 1).Height = 1

            ' When pruf4(0) is set, the first generated pair is dropped from the round.
            If pruf4(0) = True Then
                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(0))
                If IsNumeric(pruf3(8)) Then
                    j = j - 1
                End If
            End If


            ' Rows are walked from the end so that removing one does not shift rows still to be
            ' visited.
            For Abt = DGVScoreZet.RowCount - 2 To 0 Step -1

                ' From row index pruf3(9) onward, the two numbers swap columns. With pruf3(9) = 3,
                ' rows 3 and later are swapped.
                If IsNumeric(pruf3(9)) Then
                    If Abt > pruf3(9) - 1 Then
                        ReDim Temp(1)
                        Temp(0) = DGVScoreZet.Rows(Abt).Cells(1).Value
                        Temp(1) = DGVScoreZet.Rows(Abt).Cells(3).Value
                        DGVScoreZet.Rows(Abt).Cells(1).Value = Temp(1)
                        DGVScoreZet.Rows(Abt).Cells(3).Value = Temp(0)
                    End If
                End If

                ' When pruf3(4) is numeric, pairs containing it are handled here. If pruf3(1)
                ' equals pruf3(2), the row is removed, and only when the partner number is found
                ' in DGVSiegliste; otherwise it stays, marked "Paar fehlt" in column 2. In both
                ' cases the partner's DGVSiegliste row gets 1 in column 10.
                If IsNumeric(pruf3(4)) Then
                    If CInt(pruf3(1)) = CInt(pruf3(2)) Then
                        If DGVScoreZet.Rows(Abt).Cells(1).Value = pruf3(4) Then
                            For a = 0 To DGVSiegliste.RowCount - 1
                                If DGVScoreZet.Rows(Abt).Cells(3).Value = CInt(DGVSiegliste.Rows(a).Cells(1).Value) Then
                                    DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(Abt))
                                    DGVSiegliste.Rows(a).Cells(10).Value = 1
                                    Exit For
                                End If
                            Next
                        ElseIf DGVScoreZet.Rows(Abt).Cells(3).Value = CInt(pruf3(4)) Then
                            For a = 0 To DGVSiegliste.RowCount - 1
                                If DGVScoreZet.Rows(Abt).Cells(1).Value = CInt(DGVSiegliste.Rows(a).Cells(1).Value) Then
                                    DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(Abt))
                                    DGVSiegliste.Rows(a).Cells(10).Value = 1
                                    Exit For
                                End If
                            Next
                        End If
                    ElseIf CInt(pruf3(1)) > CInt(pruf3(2)) Then
                        If DGVScoreZet.Rows(Abt).Cells(1).Value = CInt(pruf3(4)) Or DGVScoreZet.Rows(Abt).Cells(3).Value = CInt(pruf3(4)) Then
                            DGVScoreZet.Rows(Abt).Cells(2).Value = "Paar fehlt"
                            If DGVScoreZet.Rows(Abt).Cells(1).Value = CInt(pruf3(4)) Then
                                For a = 0 To DGVSiegliste.RowCount - 1
                                    If DGVScoreZet.Rows(Abt).Cells(3).Value = CInt(DGVSiegliste.Rows(a).Cells(1).Value) Then
                                        DGVSiegliste.Rows(a).Cells(10).Value = 1
                                        Exit For
                                    End If
                                Next

                            ElseIf DGVScoreZet.Rows(Abt).Cells(3).Value = CInt(pruf3(4)) Then
                                For a = 0 To DGVSiegliste.RowCount - 1
                                    If DGVScoreZet.Rows(Abt).Cells(1).Value = CInt(DGVSiegliste.Rows(a).Cells(1).Value) Then
                                        DGVSiegliste.Rows(a).Cells(10).Value = 1
                                        Exit For
                                    End If
                                Next
                            End If

                        End If
                    End If
                End If

            Next


            ' BoardsaetzeGemaeßAbteilungsichern takes no arguments, so Bod must hold the round
            ' number, counted from 1, before the call.
            Bod = u + 1
            Call BoardsaetzeGemaeßAbteilungsichern()

        Next

    End Sub

End Class
