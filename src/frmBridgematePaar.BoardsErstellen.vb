' Writes board files for every section of a pairs tournament, one file per board number, listing
' which pairs meet on that board. Each field's settings are read by setting bf and calling
' NurTurnierdatenAuslesen, which fills Pruf1, pruf2 and pruf3. The movement for the key BS is
' built into Tisch, copied into DGVTiLaufRunden, and filtered per section into DGVScoreZet. That
' grid is then either written here or handed to BoardsaetzeGemaeßAbteilungsichern with Bod holding
' the section. AnzahlZeilenNormal and AnzAbtPlusFepaSich run first, because they set unbozeil and
' bofepa for the later choices.
Imports System.IO

Partial Public Class frmBridgematePaar
    Inherits System.Windows.Forms.Form

#Region "neu"
    ''' <summary>
    ''' Takes one of three paths. When there are two fields and both have a Fepa (bofepa = 2), the
    ''' fields are merged into one set of files. Otherwise, if pruf2(1) is set, each field is
    ''' handled on its own. If neither holds, each field is handled by its pruf2(2) or pruf2(3)
    ''' mode. Every path ends by pruning and saving the Siegliste.
    ''' </summary>
    Public Sub BoardsFuerAlleAbteilungenErstellen() 'Alles Bridge II
        Dim abtZaEi, row, TiLa, row2, row3, abt, Bozei, abtzaaendEnde, rowc, row4 As Integer
        AnzahlZeilenNormal()
        AnzAbtPlusFepaSich()
        ' bofepa only becomes 2 in AnzAbtPlusFepaSich, when both fields have a nonzero pruf3(4).
        If Pruf1(1) = "2" And bofepa = "2" Then
            bf = 1
            NurTurnierdatenAuslesen()
            ' Keeps field 1's pruf3(4) before bf = 2 overwrites pruf3; the swap step below needs
            ' it.
            abtzaaendEnde = CInt(pruf3(4))
            ' The key joins pruf3(1), pruf3(2) and the field suffix, e.g. 7 and 13 give "BS7131".
            BS = "BS" & pruf3(1) & pruf3(2) & "1"
            TischlaufNachTischenSortiert()
            DGVTiLaufRunden.Rows.Clear()
            ' Tisch has five columns, so Length / 5 is its row count, e.g. 30 elements give rows 0
            ' to 5.
            For TiLa = 0 To (Tisch.Length / 5 - 1)
                ' NS and OW pair numbers are shifted by pruf3(5) - 1, so pruf3(5) = 1 leaves them
                ' unchanged and 11 turns pair 1 into 11.
                DGVTiLaufRunden.Rows.Add(Tisch(TiLa, 0), Tisch(TiLa, 1), Tisch(TiLa, 2) + pruf3(5) - 1, Tisch(TiLa, 3) + pruf3(5) - 1, Tisch(TiLa, 4))
            Next
            DGVTiLaufRunden.Sort(DGVTiLaufRunden.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For abt = 1 To CInt(pruf3(2))
                bf = 1
                ' Re-reading field 1 restores pruf3 after the bf = 2 read in the previous section
                ' pass.
                NurTurnierdatenAuslesen()
                DGVScoreZet.Rows.Clear()
                ' The loop stops one short of RowCount, matching the RowCount - 1 count written to
                ' the file, so the grid's last row is never copied.
                For Bozei = 0 To DGVTiLaufRunden.RowCount - 2
                    If DGVTiLaufRunden.Rows(Bozei).Cells(4).Value = abt Then
                        DGVScoreZet.Rows.Add(Nothing, CInt(DGVTiLaufRunden.Rows(Bozei).Cells(2).Value), Nothing, CInt(DGVTiLaufRunden.Rows(Bozei).Cells(3).Value), Nothing)
                    End If
                Next
                bf = 2
                ' Field 2 reuses field 1's movement in DGVTiLaufRunden, but its pairs are numbered
                ' 100 higher, e.g. pair 3 becomes 103.
                NurTurnierdatenAuslesen()
                For Bozei = 0 To DGVTiLaufRunden.RowCount - 2
                    If DGVTiLaufRunden.Rows(Bozei).Cells(4).Value = abt Then
                        DGVScoreZet.Rows.Add(Nothing, CInt(DGVTiLaufRunden.Rows(Bozei).Cells(2).Value + 100), Nothing, CInt(DGVTiLaufRunden.Rows(Bozei).Cells(3).Value + 100), Nothing)
                    End If
                Next
                ' The field-1 pair numbered abtzaaendEnde gets no NS seat: its opponent moves to
                ' NS and meets the same-numbered pair of field 2. E.g. NS 7, OW 4 with
                ' abtzaaendEnde 7 becomes NS 4, OW 104.
                For row = 0 To DGVScoreZet.RowCount - 2
                    If DGVScoreZet.Rows(row).Cells(1).Value = abtzaaendEnde Then
                        DGVScoreZet.Rows(row).Cells(1).Value = DGVScoreZet.Rows(row).Cells(3).Value
                        DGVScoreZet.Rows(row).Cells(3).Value = DGVScoreZet.Rows(row).Cells(1).Value + 100
                    End If
                Next
                ' Runs backwards so a removal does not shift rows still to be visited; pruf3(4)
                ' here holds field 2's value.
                For row2 = DGVScoreZet.RowCount - 2 To 0 Step -1
                    If DGVScoreZet.Rows(row2).Cells(1).Value = pruf3(4) Then
                        DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(row2))
                    End If
                Next
                Bod = abt
                ' Each section owns pruf3(3) consecutive board numbers, e.g. section 2 with 3
                ' boards writes Board4 to Board6.
                For rowc = (Bod - 1) * CInt(pruf3(3)) + 1 To (Bod - 1) * CInt(pruf3(3)) + 1 + CInt(pruf3(3)) - 1
                    st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Board" & rowc & ".bri", FileMode.OpenOrCreate, FileAccess.Write)
                    Bw = New BinaryWriter(st)
                    ' File layout: an Int32 row count, then five values per row. The two
                    ' pair-number columns are written as Int32 and the other three cells go
                    ' through pruf, with "leer" in place of an empty cell.
                    Bw.Write(DGVScoreZet.RowCount - 1)
                    For row3 = 0 To DGVScoreZet.RowCount - 2
                        For row4 = 0 To 4
                            If row4 = 1 Or row4 = 3 Then
                                Bw.Write(CInt(DGVScoreZet.Rows(row3).Cells(row4).Value))
                            Else
                                pruf = DGVScoreZet.Rows(row3).Cells(row4).Value
                                If pruf = Nothing Then
                                    pruf = "leer"
                                End If
                                Bw.Write(pruf)
                            End If
                        Next
                    Next
                    ' Closing the writer also closes the FileStream opened for this board.
                    Bw.Close()
                Next
            Next
        Else
            ' Field 1 is read first only to test pruf2(1).
            bf = 1
            NurTurnierdatenAuslesen()
            If pruf2(1) Then 'für mehrere eigenverantwortliche Bereiche
                For ti As Integer = 1 To CInt(Pruf1(1))
                    bf = ti
                    NurTurnierdatenAuslesen()
                    ' Field 1 writes every section without removing any rows for pruf3(4).
                    If bf = 1 Then
                        BS = "BS" & pruf3(1) & pruf3(2) & "1"
                        TischlaufNachTischenSortiert()
                        DGVTiLaufRunden.Rows.Clear()
                        DGVTiLaufRunden.Rows.Clear()
                        For TiLa = 0 To (Tisch.Length / 5 - 1)
                            DGVTiLaufRunden.Rows.Add(Tisch(TiLa, 0), Tisch(TiLa, 1), Tisch(TiLa, 2) + CInt(pruf3(5)) - 1, Tisch(TiLa, 3) + CInt(pruf3(5)) - 1, Tisch(TiLa, 4))
                        Next
                        DGVScoreZet.Rows.Clear()
                        For abt = 1 To CInt(pruf3(2))
                            For row = 0 To DGVTiLaufRunden.RowCount - 2
                                If DGVTiLaufRunden.Rows(row).Cells(4).Value = abt Then
                                    DGVScoreZet.Rows.Add(Nothing, CInt(DGVTiLaufRunden.Rows(row).Cells(2).Value), Nothing, CInt(DGVTiLaufRunden.Rows(row).Cells(3).Value), Nothing)
                                End If
                            Next
                            Bod = abt
                            BoardsaetzeGemaeßAbteilungsichern()
                            DGVScoreZet.Rows.Clear()
                        Next
                    ElseIf bf = 2 And Pruf1(1) = 2 And pruf2(1) Then
                        BS = "BS" & pruf3(1) & pruf3(2) & "2"
                        TischlaufNachTischenSortiert()
                        DGVTiLaufRunden.Rows.Clear()
                        DGVTiLaufRunden.Rows.Clear()
                        For TiLa = 0 To (Tisch.Length / 5 - 1)
                            DGVTiLaufRunden.Rows.Add(Tisch(TiLa, 0), Tisch(TiLa, 1), Tisch(TiLa, 2) + CInt(pruf3(5)) - 1, Tisch(TiLa, 3) + CInt(pruf3(5)) - 1, Tisch(TiLa, 4))
                        Next
                        For abt = 1 To CInt(pruf3(2))
                            DGVScoreZet.Rows.Clear()
                            For row = 0 To DGVTiLaufRunden.RowCount - 2
                                If DGVTiLaufRunden.Rows(row).Cells(4).Value = abt Then
                                    DGVScoreZet.Rows.Add(Nothing, CInt(DGVTiLaufRunden.Rows(row).Cells(2).Value), Nothing, CInt(DGVTiLaufRunden.Rows(row).Cells(3).Value), Nothing)
                                End If
                            Next
                            ' Only a positive numeric pruf3(4) triggers removal. Each row that has
                            ' that pair on either side is dropped, and the opponent's Siegliste
                            ' row (found by column 1) gets 1 in column 10.
                            If IsNumeric(pruf3(4)) And pruf3(4) > 0 Then
                                For row = DGVScoreZet.RowCount - 1 To 0 Step -1
                                    If DGVScoreZet.Rows(row).Cells(1).Value = pruf3(4) Then
                                        For row2 = 0 To DGVSiegliste.RowCount - 1
                                            If DGVSiegliste.Rows(row2).Cells(1).Value = DGVScoreZet.Rows(row).Cells(3).Value Then
                                                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(row))
                                                ' The empty Then skips the mark when pruf2(2) holds
                                                ' and pruf3(2) = pruf3(1) * 2 - 1, e.g. 7 and 13.
                                                If pruf2(2) And pruf3(1) * 2 - 1 = pruf3(2) Then
                                                Else
                                                    DGVSiegliste.Rows(row2).Cells(10).Value = 1
                                                End If
                                                ' Only the first Siegliste match is used.
                                                Exit For
                                            End If
                                        Next
                                    ElseIf DGVScoreZet.Rows(row).Cells(3).Value = pruf3(4) Then
                                        For row2 = 0 To DGVSiegliste.RowCount - 1
                                            If DGVSiegliste.Rows(row2).Cells(1).Value = DGVScoreZet.Rows(row).Cells(1).Value Then
                                                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(row))
                                                If pruf2(2) And pruf3(1) * 2 - 1 = pruf3(2) Then
                                                Else
                                                    DGVSiegliste.Rows(row2).Cells(10).Value = 1
                                                End If
                                                Exit For
                                            End If
                                        Next
                                    End If
                                Next
                            End If
                            Bod = abt
                            BoardsaetzeGemaeßAbteilungsichern()
                            DGVScoreZet.Rows.Clear()
                        Next
                    End If
                Next
            Else
                ' Without pruf2(1), each field runs either in pruf2(2) mode here or as a Mitchell
                ' through pruf2(3).
                bf = 1
                NurTurnierdatenAuslesen()
                For abtZaEi = 1 To CInt(Pruf1(1))
                    bf = abtZaEi
                    NurTurnierdatenAuslesen()
                    If pruf2(2) Then
                        BS = "BS" & pruf3(1) & pruf3(2) & "1"
                        TischlaufNachTischenSortiert()
                        DGVTiLaufRunden.Rows.Clear()
                        ' For one field in one setting, an unset or zero pruf3(5) becomes 1,
                        ' making the pair offset zero.
                        If (pruf3(5) = "leer" Or pruf3(5) = Nothing Or pruf3(5) = "0") And Pruf1(0) = 1 And Pruf1(1) = 1 Then pruf3(5) = 1
                        For TiLa = 0 To (Tisch.Length / 5 - 1)
                            DGVTiLaufRunden.Rows.Add(Tisch(TiLa, 0), Tisch(TiLa, 1), Tisch(TiLa, 2) + CInt(pruf3(5)) - 1, Tisch(TiLa, 3) + CInt(pruf3(5)) - 1, Tisch(TiLa, 4))
                        Next
                        DGVTiLaufRunden.Sort(DGVTiLaufRunden.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                        For abt = 1 To CInt(pruf3(2))
                            DGVScoreZet.Rows.Clear()
                            For row = 0 To DGVTiLaufRunden.RowCount - 2
                                If DGVTiLaufRunden.Rows(row).Cells(4).Value = abt Then
                                    DGVScoreZet.Rows.Add(Nothing, CInt(DGVTiLaufRunden.Rows(row).Cells(2).Value), Nothing, CInt(DGVTiLaufRunden.Rows(row).Cells(3).Value), Nothing)
                                End If
                            Next
                            ' This does the same removal as the field-2 path, but scans forward.
                            ' The NS and OW sides are checked by two separate Ifs rather than
                            ' If/ElseIf.
                            If IsNumeric(pruf3(4)) And pruf3(4) > 0 Then
                                For row = 0 To DGVScoreZet.RowCount - 2
                                    If DGVScoreZet.Rows(row).Cells(1).Value = pruf3(4) Then
                                        For row2 = 0 To DGVSiegliste.RowCount - 1
                                            If DGVSiegliste.Rows(row2).Cells(1).Value = DGVScoreZet.Rows(row).Cells(3).Value Then
                                                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(row))
                                                If pruf2(2) And pruf3(1) * 2 - 1 = pruf3(2) Then
                                                Else
                                                    DGVSiegliste.Rows(row2).Cells(10).Value = 1
                                                End If
                                                Exit For
                                            End If
                                        Next
                                    End If
                                    If DGVScoreZet.Rows(row).Cells(3).Value = pruf3(4) Then
                                        For row2 = 0 To DGVSiegliste.RowCount - 1
                                            If DGVSiegliste.Rows(row2).Cells(1).Value = DGVScoreZet.Rows(row).Cells(1).Value Then
                                                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(row))
                                                If pruf2(2) And pruf3(1) * 2 - 1 = pruf3(2) Then
                                                Else
                                                    DGVSiegliste.Rows(row2).Cells(10).Value = 1
                                                End If
                                                Exit For
                                            End If
                                        Next
                                    End If
                                Next
                            End If
                            Bod = abt
                            BoardsaetzeGemaeßAbteilungsichern()
                            DGVScoreZet.Rows.Clear()
                        Next
                    ElseIf pruf2(3) Then 'nur immer eine Abteilung erstellen
                        If pruf2(3) Then 'für die Abteilung
                            Call MitchellBoardsGemaeßAbteilungErstellenAlle() 'Alles Bridge II als Mitchell
                        End If
                    End If
                Next
            End If
            ' pruf3(4) here comes from the last field read. Only its first Siegliste row is
            ' removed, and Exit For stops the loop before the removal can shift later indices.
            For row = 0 To DGVSiegliste.RowCount - 1
                If DGVSiegliste.Rows(row).Cells(1).Value = pruf3(4) Then
                    DGVSiegliste.Rows.Remove(DGVSiegliste.Rows(row))
                    Exit For
                End If
            Next
            Call SiegerlisteSichern()
            ' TurNam is reloaded from the text box between the two saves, so
            ' SiegerlisteSpaltenSichern uses the entered name.
            TurNam = TBTurNam.Text
            Call SiegerlisteSpaltenSichern()
        End If
    End Sub

#End Region

#Region "Anz Zeilen Normal"
    ''' <summary>
    ''' Adds up per field pruf3(1) when pruf2(2) is set, otherwise pruf3(2). It then takes one away
    ''' for a Fepa, using the last field's settings.
    ''' </summary>
    Public Sub AnzahlZeilenNormal()
        Dim abtZaEi As Integer
        unbozeil = 0
        For abtZaEi = 1 To CInt(Pruf1(1))
            bf = abtZaEi
            NurTurnierdatenAuslesen()
            If pruf2(2) Then
                unbozeil = unbozeil + pruf3(1)
            Else
                unbozeil = unbozeil + pruf3(2)
            End If
        Next
        If IsNumeric(pruf3(4)) Then 'für die Fepa
            ' E.g. pruf3(1) = 7 and pruf3(2) = 12 gives 13 > 12, so one row is subtracted. With
            ' pruf3(2) = 13 nothing is subtracted.
            If pruf2(2) And pruf3(1) * 2 - 1 > pruf3(2) Then
                unbozeil = unbozeil - 1
            ElseIf pruf2(3) And ugerTiZa = 0 And pruf3(2) < pruf3(1) - 1 Then
                unbozeil = unbozeil - 1
            ElseIf pruf2(3) And ugerTiZa = -1 And pruf3(2) < pruf3(1) Then
                unbozeil = unbozeil - 1
            Else
            End If
        Else
        End If
    End Sub
#End Region

#Region "Anzahl Abteilungen plus Fepa sichern"

    ''' <summary>
    ''' Sets bofepa1 and bofepa2 when the matching field's pruf3(4) is nonzero, and bofepa to 2 only
    ''' when both are set. None of the three is ever reset here, so earlier values remain.
    ''' </summary>
    Public Sub AnzAbtPlusFepaSich()
        bf = 1
        NurTurnierdatenAuslesen()
        If Pruf1(1) = "2" Then
            If pruf3(4) <> 0 Then bofepa1 = 1
            ' Leaves bf at 2, which is why BoardsFuerAlleAbteilungenErstellen sets bf = 1 before
            ' its next read.
            bf = 2
            NurTurnierdatenAuslesen()
            If pruf3(4) <> 0 Then bofepa2 = 1
            If bofepa1 = 1 And bofepa2 = 1 Then
                bofepa = 2
            Else
            End If
        Else
        End If
    End Sub

#End Region

    'Der Tischlauf zum Schlüssel BS wird in Tisch eingetragen (Runde, Tisch, NS, OW, Boardsatz; nach Tischen sortiert).
    Sub TischlaufNachTischenSortiert()
        ' Callers must set BS first; each call replaces Tisch completely.
        Tisch = PaarTischlauf.TischlaufErstellen(BS)
    End Sub

End Class
