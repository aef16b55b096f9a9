' Builds board-set files and score-grid rows for every section of a tournament day, working
' entirely through the form's shared fields. Each step sets bf to a section number and calls
' NurTurnierdatenAuslesen, which refills pruf1, pruf2 and pruf3, so each read of pruf3 refers to
' whichever section was loaded last. A movement chosen by the key BS becomes the Tisch array, is
' copied into DGVTiLauf, and is split per board set into DGVTiLaufRunden and DGVScoreZet pair
' rows. Those rows are written to Board files directly or passed to
' BoardsaetzeGemaeßAbteilungsichern. AnzahlZeilenNormal and AnzAbtPlusFepaSich run first, and the
' bofepa they set picks the branch.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    ' 1 Typ,Spiel,Tische,Echt
    ' 2 Kellnerwechsel

    '''Alle Boardsätze für alle Gruppen erstellen
    Sub BoardsFuerAlleAbteilungenErstellen()
        ''Prüfung, ob schottische Abteilungen
        AnzahlZeilenNormal()
        ' Sets bofepa to "2" only when exactly two sections both have a pruf3(4) other than
        ' "leer", which is the case the first branch handles.
        AnzAbtPlusFepaSich()
        ' Two-section case: board sets are built from section 1's movement and duplicated for
        ' section 2 with pair numbers raised by 100.
        If pruf1(1) = "2" And bofepa = "2" Then
            ''Wandern von A auf B
            bf = 1
            NurTurnierdatenAuslesen()
            ' Section 1's pruf3(4) is kept here because pruf3 is overwritten once section 2 is
            ' loaded inside the loop below.
            Dim Abt As Integer = pruf3(4)
            ' Movement key from the pair and board-set counts plus a section suffix, e.g. pruf3(1)
            ' "7" and pruf3(2) "13" give "BS7131".
            BS = "BS" + pruf3(1) + pruf3(2) + "1"
            TischlaufNachTischenSortiert()
            ' Cleared first so rows from an earlier run are not mixed into the new movement.
            DGVTiLauf.Rows.Clear()
            If pruf3(5) = "leer" Then pruf3(5) = 1

            ' Tisch has five columns, so Length / 5 is its row count. Columns 2 and 3 are shifted
            ' by pruf3(5) - 1, so with pruf3(5) = 11 a value of 1 becomes 11. "leer" counts as 1.
            For i As Integer = 0 To Tisch.Length / 5 - 1
                DGVTiLauf.Rows.Add(Tisch(i, 0), Tisch(i, 1), Tisch(i, 2) + pruf3(5) - 1, Tisch(i, 3) + pruf3(5) - 1, Tisch(i, 4))
            Next

            DGVTiLaufRunden.Rows.Clear()
            DGVScoreZet.Rows.Clear()
            bf = 1
            ' Reloads section 1 so the loop bound pruf3(2) below is section 1's board-set count.
            NurTurnierdatenAuslesen()

            ' The For bound is evaluated once. From the first bf = 2 onward, pruf3 holds section
            ' 2's values, so pruf3(1) and pruf3(3) further down are section 2's in every pass.
            For Bod = 1 To pruf3(2)
                ' Loops stop at RowCount - 2 and the count written below is RowCount - 1, so the
                ' grid's last row is treated as the empty new-row entry and never read.
                For i = 0 To DGVTiLauf.RowCount - 2

                    ' Column 4 holds the board set, so only the table entries that play board set
                    ' Bod are taken.
                    If DGVTiLauf.Rows(i).Cells(4).Value = Bod Then
                        DGVTiLaufRunden.Rows.Add(DGVTiLauf.Rows(i).Cells(0).Value, DGVTiLauf.Rows(i).Cells(1).Value, DGVTiLauf.Rows(i).Cells(2).Value, DGVTiLauf.Rows(i).Cells(3).Value, DGVTiLauf.Rows(i).Cells(4).Value)

                    End If
                Next

                ' Sorting by column 0, the round, puts the score rows in round order.
                DGVTiLaufRunden.Sort(DGVTiLaufRunden.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

                For i = 0 To DGVTiLaufRunden.RowCount - 2
                    ' NS pair goes to column 1 and OW pair to column 3. Columns 0, 2 and 4 stay
                    ' empty and are later written as "leer".
                    DGVScoreZet.Rows.Add(Nothing, DGVTiLaufRunden.Rows(i).Cells(2).Value, Nothing, DGVTiLaufRunden.Rows(i).Cells(3).Value)
                Next

                bf = 2
                NurTurnierdatenAuslesen()



                For i = 0 To DGVTiLaufRunden.RowCount - 2
                    ' Section 2 gets the same pairings with both pair numbers raised by 100, e.g.
                    ' NS 3 against OW 4 becomes 103 against 104.
                    DGVScoreZet.Rows.Add(Nothing, DGVTiLaufRunden.Rows(i).Cells(2).Value + 100, Nothing, DGVTiLaufRunden.Rows(i).Cells(3).Value + 100)
                Next

                For i = 0 To DGVScoreZet.RowCount - 2

                    ' A row whose NS pair is section 1's Abt is rewritten. With NS 5 = Abt and OW
                    ' 3 the row becomes 3 against 103. The assignment order matters because column
                    ' 3 is computed from the already replaced column 1.
                    If DGVScoreZet.Rows(i).Cells(1).Value = Abt Then
                        DGVScoreZet.Rows(i).Cells(1).Value = DGVScoreZet.Rows(i).Cells(3).Value
                        DGVScoreZet.Rows(i).Cells(3).Value = DGVScoreZet.Rows(i).Cells(1).Value + 100
                    End If

                Next

                ' Starting at row index pruf3(1), removes only the first row whose NS pair equals
                ' section 2's pruf3(4). Exit For stops the search after one removal.
                For i = CInt(pruf3(1)) To DGVScoreZet.RowCount - 2

                    If DGVScoreZet.Rows(i).Cells(1).Value = pruf3(4) Then
                        DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(i))
                        Exit For
                    End If
                Next

                ' The board-number range for this set, e.g. pruf3(3) = 3 and Bod = 2 give boards 4
                ' to 6. Each of these boards gets identical file content.
                Dim znr1 As Integer = (Bod - 1) * CInt(pruf3(3)) + 1
                Dim znr2 As Integer = znr1 + CInt(pruf3(3) - 1)
                For znr = znr1 To znr2
                    st = New FileStream(LW + "Alles Bridge 2.0\Turnier\" + Turnam + "\" + "Board" + CStr(znr) + ".bri", System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.Write)

                    Bw = New BinaryWriter(st)
                    ' File layout: an Int32 row count, then five values per row. Columns 1 and 3
                    ' are written as Int32 and columns 0, 2 and 4 as strings.
                    Bw.Write(CInt(DGVScoreZet.RowCount - 1))

                    For i = 0 To DGVScoreZet.RowCount - 2

                        For k = 0 To 4

                            If k = 1 Or k = 3 Then
                                Bw.Write(CInt(DGVScoreZet.Rows(i).Cells(k).Value))
                            Else
                                pruf = CType(DGVScoreZet.Rows(i).Cells(k).Value, String)
                                ' Empty cells are stored as "leer" so every record keeps five
                                ' fields for the reader.
                                If pruf = Nothing Then pruf = "leer"
                                Bw.Write(pruf)
                            End If

                        Next
                    Next

                    ' Closing the BinaryWriter also closes the underlying FileStream before the
                    ' next board file is opened.
                    Bw.Close()
                Next

                ' Both grids are emptied so the next board set starts without leftover rows.
                DGVScoreZet.Rows.Clear()
                DGVTiLaufRunden.Rows.Clear()
            Next


        Else ''Schottisch oder Händigsystem
            bf = 1
            NurTurnierdatenAuslesen()
            ' pruf2(1) set: each section's board sets are built from its own movement, one section
            ' per pass of bf.
            If pruf2(1) = True Then
                For RW = 1 To CInt(pruf1(1))
                    bf = RW
                    NurTurnierdatenAuslesen()
                    If pruf3(5) = "leer" Then pruf3(5) = 1

                    ' First section: movement key with suffix "1".
                    If bf = 1 Then
                        BS = "BS" + pruf3(1) + pruf3(2) + "1"
                        TischlaufNachTischenSortiert()
                        DGVTiLauf.Rows.Clear()
                        DGVTiLaufRunden.Rows.Clear()

                        For i As Integer = 0 To Tisch.Length / 5 - 1
                            DGVTiLauf.Rows.Add(Tisch(i, 0), Tisch(i, 1), Tisch(i, 2) + pruf3(5) - 1, Tisch(i, 3) + pruf3(5) - 1, Tisch(i, 4))
                            DGVTiLaufRunden.Rows.Add(Tisch(i, 0), Tisch(i, 1), Tisch(i, 2) + pruf3(5) - 1, Tisch(i, 3) + pruf3(5) - 1, Tisch(i, 4))
                        Next
                        ''''BS1 ----> Score1

                        DGVScoreZet.Rows.Clear()


                        ' Rows stay in movement-table order here. No round sort is done before
                        ' saving.
                        For Bod = 1 To pruf3(2)
                            For i = 0 To DGVTiLauf.RowCount - 2

                                If DGVTiLauf.Rows(i).Cells(4).Value = Bod Then
                                    DGVScoreZet.Rows.Add(Nothing, DGVTiLauf.Rows(i).Cells(2).Value, Nothing, DGVTiLauf.Rows(i).Cells(3).Value)
                                End If

                            Next
                            ' Bod still holds the current board set when the save routine is
                            ' called.
                            BoardsaetzeGemaeßAbteilungsichern()


                            DGVScoreZet.Rows.Clear()
                        Next


                    ElseIf bf = 2 And pruf1(1) = 2 And pruf2(1) = True Then
                        BS = "BS" + pruf3(1) + pruf3(2) + "2"
                        TischlaufNachTischenSortiert()
                        DGVTiLauf.Rows.Clear()
                        DGVTiLaufRunden.Rows.Clear()

                        For i As Integer = 0 To Tisch.Length / 5 - 1
                            DGVTiLauf.Rows.Add(Tisch(i, 0), Tisch(i, 1), Tisch(i, 2) + pruf3(5) - 1, Tisch(i, 3) + pruf3(5) - 1, Tisch(i, 4))
                            DGVTiLaufRunden.Rows.Add(Tisch(i, 0), Tisch(i, 1), Tisch(i, 2) + pruf3(5) - 1, Tisch(i, 3) + pruf3(5) - 1, Tisch(i, 4))
                        Next


                        For Bod = 1 To pruf3(2)
                            ' Cleared at the start of each set so every save sees only that set's
                            ' pairings.
                            DGVScoreZet.Rows.Clear()
                            For i = 0 To DGVTiLauf.RowCount - 2

                                If DGVTiLauf.Rows(i).Cells(4).Value = Bod Then
                                    DGVScoreZet.Rows.Add(Nothing, DGVTiLauf.Rows(i).Cells(2).Value, Nothing, DGVTiLauf.Rows(i).Cells(3).Value)
                                End If

                            Next
                            ' Pair removal happens only when pruf3(4) is numeric. A "leer" value
                            ' skips it.
                            If IsNumeric(pruf3(4)) = True Then
                                ' Runs backwards so that removing a row does not shift rows that
                                ' have not been visited yet.
                                For i = DGVScoreZet.RowCount - 1 To 0 Step -1

                                    ' When the NS pair equals pruf3(4), its OW opponent is looked
                                    ' up in column 1 of DGVSiegliste, and the row is dropped once
                                    ' the opponent is found.
                                    If DGVScoreZet.Rows(i).Cells(1).Value = pruf3(4) Then

                                        For k = 0 To DGVSiegliste.RowCount - 1

                                            If DGVSiegliste.Rows(k).Cells(1).Value = DGVScoreZet.Rows(i).Cells(3).Value Then
                                                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(i))
                                                ' The opponent is left unmarked only if pruf2(2)
                                                ' holds and 2 × pruf3(1) − 1 equals pruf3(2), e.g. 7
                                                ' pairs and 13 boards. Otherwise column 10 of its
                                                ' DGVSiegliste row is set to 1.
                                                If pruf2(2) = True And CDbl(pruf3(1)) * 2 - 1 = CDbl(pruf3(2)) Then

                                                    Exit For
                                                Else
                                                    DGVSiegliste.Rows(k).Cells(10).Value = 1

                                                    Exit For
                                                End If
                                            End If

                                        Next
                                    End If

                                    ' Mirror of the check above for the case where pruf3(4) sits
                                    ' in the OW column.
                                    If DGVScoreZet.Rows(i).Cells(3).Value = pruf3(4) Then

                                        For k = 0 To DGVSiegliste.RowCount - 1

                                            If DGVSiegliste.Rows(k).Cells(1).Value = DGVScoreZet.Rows(i).Cells(1).Value Then
                                                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(i))
                                                If pruf2(2) = True And CDbl(pruf3(1)) * 2 - 1 = CDbl(pruf3(2)) Then

                                                    Exit For
                                                Else
                                                    DGVSiegliste.Rows(k).Cells(10).Value = 1

                                                    Exit For
                                                End If
                                            End If
                                        Next
                                    End If

                                Next
                            End If

                            BoardsaetzeGemaeßAbteilungsichern()

                            DGVScoreZet.Rows.Clear()
                        Next
                    End If
                Next
            Else
                ''Dann Runde nach Runde
                bf = 1
                NurTurnierdatenAuslesen()

                ' pruf2(1) not set: the sections are processed one after another, each loaded
                ' through bf = p.
                For p = 1 To CInt(pruf1(1))
                    ''bf = 1,2
                    bf = p
                    NurTurnierdatenAuslesen()

                    If pruf2(2) = True Then

                        ' The key suffix is "1" for every section in this path.
                        BS = "BS" + pruf3(1) + pruf3(2) + "1"
                        TischlaufNachTischenSortiert()
                        DGVTiLauf.Rows.Clear()
                        If pruf3(5) = "leer" Then pruf3(5) = 1

                        For i As Integer = 0 To Tisch.Length / 5 - 1
                            DGVTiLauf.Rows.Add(Tisch(i, 0), Tisch(i, 1), Tisch(i, 2) + pruf3(5) - 1, Tisch(i, 3) + pruf3(5) - 1, Tisch(i, 4))
                        Next

                        DGVTiLaufRunden.Rows.Clear()
                        DGVScoreZet.Rows.Clear()

                        ' f walks the board sets. The movement rows for each set are gathered and
                        ' sorted by round before scoring.
                        For f = 1 To CInt(pruf3(2))

                            For i = 0 To DGVTiLauf.RowCount - 2

                                If DGVTiLauf.Rows(i).Cells(4).Value = f Then
                                    DGVTiLaufRunden.Rows.Add(DGVTiLauf.Rows(i).Cells(0).Value, DGVTiLauf.Rows(i).Cells(1).Value, DGVTiLauf.Rows(i).Cells(2).Value, DGVTiLauf.Rows(i).Cells(3).Value, DGVTiLauf.Rows(i).Cells(4).Value)
                                End If

                            Next
                            DGVTiLaufRunden.Sort(DGVTiLaufRunden.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

                            For i = 0 To DGVTiLaufRunden.RowCount - 2
                                DGVScoreZet.Rows.Add(Nothing, DGVTiLaufRunden.Rows(i).Cells(2).Value, Nothing, DGVTiLaufRunden.Rows(i).Cells(3).Value)
                            Next


                            If IsNumeric(pruf3(4)) = True Then

                                ' The same removal and marking as the second-section branch, but
                                ' iterating forwards.
                                For i = 0 To DGVScoreZet.RowCount - 2

                                    If DGVScoreZet.Rows(i).Cells(1).Value = pruf3(4) Then

                                        For k = 0 To DGVSiegliste.RowCount - 1

                                            If DGVSiegliste.Rows(k).Cells(1).Value = DGVScoreZet.Rows(i).Cells(3).Value Then
                                                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(i))
                                                If pruf2(2) = True And CDbl(pruf3(1)) * 2 - 1 = CDbl(pruf3(2)) Then

                                                    Exit For
                                                Else
                                                    DGVSiegliste.Rows(k).Cells(10).Value = 1

                                                    Exit For
                                                End If
                                            End If

                                        Next
                                    End If

                                    If DGVScoreZet.Rows(i).Cells(3).Value = pruf3(4) Then

                                        For k = 0 To DGVSiegliste.RowCount - 1

                                            If DGVSiegliste.Rows(k).Cells(1).Value = DGVScoreZet.Rows(i).Cells(1).Value Then
                                                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(i))
                                                If pruf2(2) = True And CDbl(pruf3(1)) * 2 - 1 = CDbl(pruf3(2)) Then

                                                    Exit For
                                                Else
                                                    DGVSiegliste.Rows(k).Cells(10).Value = 1

                                                    Exit For
                                                End If
                                            End If
                                        Next
                                    End If

                                Next
                            End If

                            ' Bod is set to the current board set, the value it holds during the
                            ' save call in the other branches.
                            Bod = f
                            BoardsaetzeGemaeßAbteilungsichern()


                            DGVScoreZet.Rows.Clear()
                            DGVTiLaufRunden.Rows.Clear()
                        Next

                    ElseIf pruf2(3) = True Then
                        ' Sections flagged with pruf2(3) are handed to the Mitchell routine
                        ' instead.
                        If pruf2(3) = True Then MitchellBoardsGemaeßAbteilungErstellenAlle()


                    End If
                Next
            End If

        End If



    End Sub


    ''' <summary>
    ''' Herausfinden, wieviele Zeilen die ScoreDGV haben muss
    ''' </summary>
    Sub AnzahlZeilenNormal()
        ''In der Variable unbozeil erfolgt die Anzahl 
        ''der Zeilen der ScoreDGV
        unbozeil = 0

        'Turnierdaten aus Turniertag(xxx.txt) auslesen und in pruf3() spreichern

        For RW = 1 To CInt(pruf1(1))
            ' Each section is loaded in turn, so pruf2 and pruf3 refer to section RW inside the
            ' loop.
            bf = RW

            NurTurnierdatenAuslesen()

            ' Adds pruf3(1) when pruf2(2) is set and pruf3(2) otherwise, e.g. two such sections
            ' with 7 and 6 give 13.
            If pruf2(2) = True Then
                unbozeil += pruf3(1)
            Else
                unbozeil += pruf3(2)
            End If
        Next

        ' After the loop pruf3 and pruf2 hold the last section's data, so only its pruf3(4)
        ' decides whether one row is subtracted.
        If IsNumeric(pruf3(4)) = True Then
            If pruf2(2) = True Then
                unbozeil -= 1
            ElseIf pruf2(3) = True And ugerTiZa = False And CDbl(pruf3(2)) < CDbl(pruf3(1)) - 1 Then
                unbozeil -= 1
            ElseIf pruf2(3) = True And ugerTiZa = True And CDbl(pruf3(2)) < CDbl(pruf3(1)) Then
                unbozeil -= 1
            Else

            End If

        Else

        End If

    End Sub


    ''' <summary>
    ''' aus den Turniertagesdateien werden die Infos ausgelesen, ob FepaSicher
    ''' Wenn keine FepaSicher vorhanden ist, dann werden auch die Anzahl der 
    ''' abteilungen reduziert
    ''' </summary>
    ''' <remarks></remarks>
    Sub AnzAbtPlusFepaSich()
        bf = 1
        NurTurnierdatenAuslesen()
        ' bofepa1 is set only when pruf1(0) is "1". Otherwise it keeps whatever value it had
        ' before this call.
        If pruf1(0) = "1" Then
            bofepa1 = pruf3(4)

            If bofepa1 = "leer" Then bofepa1 = Nothing
        End If

        ' With more than two sections, section 2's value is cleared.
        If pruf1(1) > "2" Then
            bofepa2 = Nothing

            If bofepa2 = "leer" Then bofepa2 = Nothing
        ElseIf pruf1(1) = "2" Then
            ' With exactly two sections, section 2 is loaded to read its pruf3(4).
            bf = 2
            NurTurnierdatenAuslesen()
            bofepa2 = pruf3(4)

            If bofepa2 = "leer" Then bofepa2 = Nothing

            ' bofepa is assigned only in this two-section path. It becomes "2" only when both
            ' values remain after the "leer" check.
            If Not bofepa1 = Nothing And Not bofepa2 = Nothing Then
                bofepa = "2"
            Else
                bofepa = Nothing
            End If
        End If

    End Sub

    'Der Tischlauf zum Schlüssel BS wird in Tisch eingetragen (Runde, Tisch, NS, OW, Boardsatz; nach Tischen sortiert).
    Sub TischlaufNachTischenSortiert()
        ' BS must be set before the call. Tisch is replaced by the returned array, which callers
        ' read as five columns per row.
        Tisch = PaarTischlauf.TischlaufErstellen(BS)
    End Sub

End Class
