' Builds the .bri board files of a tournament from a table-and-round layout. Files go either into
' one combined set for two linked sections, or into one set per section folder.
' NurTurnierdatenAuslesen, driven by the shared section index bf, loads that section's settings
' into pruf2 and pruf3. TischlaufNachTischenSortiert then fills the five-column Tisch array for
' the layout named in BS. Each round's rows are copied into DGVScoreZet, and the writers turn Bod
' and pruf3(3) into a board-number range and serialise the grid once per board. bf, BS, Bod and
' DGVScoreZet are form-wide fields rather than parameters, so each must be set before the next
' call reads it.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports Microsoft.VisualBasic.PowerPacks
Imports System.IO
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class frmBridgemate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks one of three paths. When Pruf1(1) and bofepa are both "2", both sections go into one
    ''' board set in the tournament folder, with section 2 pair numbers raised by 100. Otherwise, if
    ''' pruf2(1) is set, each section is written to its own Abt folder. Otherwise each section is
    ''' handled under pruf2(2) or handed to the Mitchell routine under pruf2(3).
    ''' </summary>
    Public Sub BoardsFuerAlleAbteilungenErstellen()
        Dim ii As Integer
        Dim j As Integer
        Dim i As Integer
        Dim Folge As Integer
        Dim jj As Integer
        Dim iii As Integer
        Dim k As Integer
        Dim IZeile As Integer


        ' AnzahlZeilenNormal fills unbozeil and leaves bf and pruf3 at the last section, which is
        ' why every branch below re-reads the settings before use.
        AnzahlZeilenNormal()
        AnzAbtPlusFepaSich()


        If Pruf1(1) = "2" And bofepa = "2" Then
            bf = 1
            NurTurnierdatenAuslesen()
            ' Folge comes from section 1's pruf3(4) and is used further down to swap the pair
            ' columns of matching rows.
            Folge = CInt(pruf3(4))
            ' BS joins pruf3(1), pruf3(2) and a trailing "1" as text, so values 4 and 7 give
            ' "BS471".
            BS = "BS" & pruf3(1) & pruf3(2) & "1"
            TischlaufNachTischenSortiert()
            DGVTiLaufRunden.Rows.Clear()


            ' Tisch holds five values per row, so Length / 5 is the row count. Columns 2 and 3 are
            ' first joined as text with pruf3(5) and then reduced by 1: "3" & "1" gives "31", so
            ' the cell holds 30.
            For iii = 0 To Tisch.Length / 5 - 1
                DGVTiLaufRunden.Rows.Add(Tisch(iii, 0), Tisch(iii, 1), ((Tisch(iii, 2) & pruf3(5)) - 1), ((Tisch(iii, 3) & pruf3(5)) - 1), Tisch(iii, 4))
            Next
            ' Sorting by column 0 puts the rows in order before the per-round scans pick them out.
            DGVTiLaufRunden.Sort(DGVTiLaufRunden.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

            ' One pass per value from 1 to pruf3(2); each pass gathers the rows whose column 4
            ' equals IZeile and writes them to that round's boards.
            For IZeile = 1 To CInt(pruf3(2))
                bf = 1
                NurTurnierdatenAuslesen()
                DGVScoreZet.Rows.Clear()

                ' Scans stop one row short of RowCount, leaving out the grid's last row; the count
                ' written into each file uses the same RowCount - 1.
                For k = 0 To DGVTiLaufRunden.RowCount - 2
                    If DGVTiLaufRunden.Rows(k).Cells(4).Value = IZeile Then
                        DGVScoreZet.Rows.Add(Nothing, CInt(DGVTiLaufRunden.Rows(k).Cells(2).Value), Nothing, CInt(DGVTiLaufRunden.Rows(k).Cells(3).Value), Nothing)
                    End If
                Next


                ' Section 2 settings are loaded, but the same DGVTiLaufRunden rows are reused,
                ' with only the pair numbers raised by 100, so pair 5 of section 2 is stored as
                ' 105.
                bf = 2
                NurTurnierdatenAuslesen()

                For k = 0 To DGVTiLaufRunden.RowCount - 2
                    If DGVTiLaufRunden.Rows(k).Cells(4).Value = IZeile Then
                        DGVScoreZet.Rows.Add(Nothing, CInt((DGVTiLaufRunden.Rows(k).Cells(2).Value + 100)), Nothing, CInt((DGVTiLaufRunden.Rows(k).Cells(3).Value + 100)), Nothing)

                    End If
                Next


                ' Rows whose first pair equals Folge are rewritten: cell 3 moves into cell 1, and
                ' cell 3 becomes that new value plus 100. With Folge 7, a row (7, 12) becomes (12,
                ' 112).
                For j = 0 To DGVScoreZet.RowCount - 2
                    If DGVScoreZet.Rows(j).Cells(1).Value = Folge Then
                        DGVScoreZet.Rows(j).Cells(1).Value = DGVScoreZet.Rows(j).Cells(3).Value
                        DGVScoreZet.Rows(j).Cells(3).Value = DGVScoreZet.Rows(j).Cells(1).Value + 100
                    End If


                Next


                ' Row indexes pruf3(1) to pruf3(2) - 1 are checked, and rows whose cell 1 equals
                ' pruf3(4) are removed; each removal moves the later rows up by one.
                For j = CInt(pruf3(1)) To pruf3(2) - 1
                    If DGVScoreZet.Rows(j).Cells(1).Value = pruf3(4) Then
                        DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(j))
                    End If

                Next


                Bod = IZeile

                ' Each round covers pruf3(3) consecutive boards: with pruf3(3) = 3 and Bod = 2 the
                ' loop writes Board4 to Board6, all with identical content.
                For jj = (Bod - 1) * CInt(pruf3(3)) + 1 To (Bod - 1) * CInt(pruf3(3)) + 1 + CInt(pruf3(3) - 1)

                    ' These files go straight into the tournament folder named by TurNam, not into
                    ' an Abt subfolder as with BoardsaetzeGemaeßAbteilungsichern.
                    st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Board" & jj & ".bri", FileMode.OpenOrCreate, FileAccess.Write)
                    Bw = New BinaryWriter(st)
                    ' Record layout: an Int32 row count, then per row a string, an Int32, a
                    ' string, an Int32 and a string, matching grid columns 0 to 4.
                    Bw.Write(DGVScoreZet.RowCount - 1)

                    For ii = 0 To DGVScoreZet.RowCount - 2
                        For i = 0 To 4
                            If i = 1 Or i = 3 Then
                                Bw.Write(CInt(DGVScoreZet.Rows(ii).Cells(i).Value))
                            Else
                                pruf = CStr(DGVScoreZet.Rows(ii).Cells(i).Value)
                                ' In VB an empty string also equals Nothing, so both empty and
                                ' missing cells are stored as "leer", and every string field is
                                ' always present in the file.
                                If pruf = Nothing Then
                                    pruf = "leer"
                                    Bw.Write(pruf)
                                Else
                                    Bw.Write(CStr(DGVScoreZet.Rows(ii).Cells(i).Value)) 'Holt Daten aus dem Datagridview (z.B. STI) und schreibt die in eine .bri-Datei
                                End If
                            End If
                        Next
                    Next
                    ' Closing the writer also closes st, so each board file is released before the
                    ' next one is opened.
                    Bw.Close()
                Next


            Next


        Else

            bf = 1
            NurTurnierdatenAuslesen()

            ' pruf2(1) is taken from section 1's settings and decides the path for every section
            ' in the loop.
            If pruf2(1) Then
                For A = 1 To CInt(Pruf1(1))
                    ' bf selects which section's settings are read and which Abt folder receives
                    ' the files.
                    bf = A
                    NurTurnierdatenAuslesen()

                    If bf = 1 Then

                        BS = "BS" & pruf3(1) & pruf3(2) & "1"
                        TischlaufNachTischenSortiert()
                        DGVTiLaufRunden.Rows.Clear()

                        DGVTiLaufRunden.Rows.Clear()


                        For iii = 0 To Tisch.Length / 5 - 1

                            DGVTiLaufRunden.Rows.Add(Tisch(iii, 0), Tisch(iii, 1), ((Tisch(iii, 2) & pruf3(5)) - 1), ((Tisch(iii, 3) & pruf3(5)) - 1), Tisch(iii, 4)) ' Übertrag der Werte des Feldwertes an die DataGridViewKästchen
                        Next

                        DGVScoreZet.Rows.Clear()

                        For IZeile = 1 To CInt(pruf3(2))

                            For k = 0 To DGVTiLaufRunden.RowCount - 2

                                If DGVTiLaufRunden.Rows(k).Cells(4).Value = IZeile Then
                                    DGVScoreZet.Rows.Add(Nothing, CInt(DGVTiLaufRunden.Rows(k).Cells(2).Value), Nothing, CInt(DGVTiLaufRunden.Rows(k).Cells(3).Value), Nothing)
                                End If

                            Next
                            ' The writer reads Bod and the filled DGVScoreZet; clearing the grid
                            ' afterwards keeps each round's rows separate.
                            Bod = IZeile
                            BoardsaetzeGemaeßAbteilungsichern()
                            DGVScoreZet.Rows.Clear()

                        Next

                    Else

                        ' Only the second of exactly two sections switches to suffix "2"; any
                        ' other section keeps whatever BS was set last.
                        If bf = 2 And CDbl(Pruf1(1)) = 2 And pruf2(1) Then
                            BS = "BS" & pruf3(1) & pruf3(2) & "2"
                        End If

                        TischlaufNachTischenSortiert()
                        DGVTiLaufRunden.Rows.Clear()

                        DGVTiLaufRunden.Rows.Clear()


                        For iii = 0 To Tisch.Length / 5 - 1

                            DGVTiLaufRunden.Rows.Add(Tisch(iii, 0), Tisch(iii, 1), ((Tisch(iii, 2) & pruf3(5)) - 1), ((Tisch(iii, 3) & pruf3(5)) - 1), Tisch(iii, 4)) ' Übertrag der Werte des Feldwertes an die DataGridViewKästchen
                        Next

                        For IZeile = 1 To CInt(pruf3(2))
                            DGVScoreZet.Rows.Clear()

                            For k = 0 To DGVTiLaufRunden.RowCount - 2

                                If DGVTiLaufRunden.Rows(k).Cells(4).Value = IZeile Then
                                    DGVScoreZet.Rows.Add(Nothing, CInt(DGVTiLaufRunden.Rows(k).Cells(2).Value), Nothing, CInt(DGVTiLaufRunden.Rows(k).Cells(3).Value), Nothing)
                                End If

                            Next

                            ' With a numeric pruf3(4), a row holding that pair number in either
                            ' pair column is removed, and the opponent's DGVSiegliste row may be
                            ' flagged in column 10.
                            If IsNumeric(pruf3(4)) Then

                                ' Walking backwards means a removal does not move rows that are
                                ' still to be visited.
                                For jj = DGVScoreZet.RowCount - 1 To 0 Step -1
                                    If DGVScoreZet.Rows(jj).Cells(1).Value = pruf3(4) Then

                                        For iii = 0 To DGVSiegliste.RowCount - 1

                                            ' The opponent in cell 3 is looked up by DGVSiegliste
                                            ' column 1. The row is removed first, and the flag is
                                            ' skipped when pruf2(2) holds and pruf3(1) * 2 - 1
                                            ' equals pruf3(2), for example 4 and 7.
                                            If DGVSiegliste.Rows(iii).Cells(1).Value = DGVScoreZet.Rows(jj).Cells(3).Value Then

                                                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(jj))
                                                If pruf2(2) And CDbl(pruf3(1)) * 2 - 1 = CDbl(pruf3(2)) Then
                                                    ' eA sits on the loop's Next, so the scan continues
                                                    ' with the next lower row.
                                                    GoTo eA
                                                End If

                                                DGVSiegliste.Rows(iii).Cells(10).Value = 1
                                                GoTo eA



                                            End If
                                        Next

                                    End If

                                    ' Reached only when the check above removed nothing, because
                                    ' every removal jumps away.
                                    If DGVScoreZet.Rows(jj).Cells(3).Value = pruf3(4) Then
                                        For iii = 0 To DGVSiegliste.RowCount - 1
                                            If DGVSiegliste.Rows(iii).Cells(1).Value = DGVScoreZet.Rows(jj).Cells(1).Value Then
                                                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(jj))
                                                If pruf2(2) And CDbl(pruf3(1)) * 2 - 1 = CDbl(pruf3(2)) Then
                                                    ' eB lies after the loop, so a match in cell 3 ends
                                                    ' the scan for this round.
                                                    GoTo eB
                                                End If


                                                DGVSiegliste.Rows(iii).Cells(10).Value = 1
                                                GoTo eB

                                            End If
                                        Next
                                    End If
eA:                                 Next
                            End If
eB:
                            Bod = IZeile

                            BoardsaetzeGemaeßAbteilungsichern()
                            DGVScoreZet.Rows.Clear()
                        Next
                    End If

                Next

            Else

                bf = 1
                NurTurnierdatenAuslesen()

                For A = 1 To CInt(Pruf1(1))
                    bf = A
                    NurTurnierdatenAuslesen()

                    If pruf2(2) Then
                        BS = "BS" & pruf3(1) & pruf3(2) & "1"

                        TischlaufNachTischenSortiert()
                        DGVTiLaufRunden.Rows.Clear()

                        ' A "leer" offset is replaced by 1 so that the text concatenation below
                        ' still yields a number.
                        If pruf3(5) = "leer" Then
                            pruf3(5) = 1
                        End If

                        For iii = 0 To Tisch.Length / 5 - 1

                            DGVTiLaufRunden.Rows.Add(Tisch(iii, 0), Tisch(iii, 1), ((Tisch(iii, 2) & pruf3(5)) - 1), ((Tisch(iii, 3) & pruf3(5)) - 1), Tisch(iii, 4)) ' Übertrag der Werte des Feldwertes an die DataGridViewKästchen
                        Next

                        For IZeile = 1 To CInt(pruf3(2))

                            DGVScoreZet.Rows.Clear()

                            For k = 0 To DGVTiLaufRunden.RowCount - 2

                                If DGVTiLaufRunden.Rows(k).Cells(4).Value = IZeile Then
                                    DGVScoreZet.Rows.Add(Nothing, CInt(DGVTiLaufRunden.Rows(k).Cells(2).Value), Nothing, CInt(DGVTiLaufRunden.Rows(k).Cells(3).Value), Nothing)
                                End If

                            Next

                            If IsNumeric(pruf3(4)) Then

                                ' This scan runs forward and leaves out the last row. eC continues
                                ' with the next index, while eD ends the scan for the round.
                                For jj = 0 To DGVScoreZet.RowCount - 2
                                    If DGVScoreZet.Rows(jj).Cells(1).Value = pruf3(4) Then

                                        For iii = 0 To DGVSiegliste.RowCount - 1

                                            If DGVSiegliste.Rows(iii).Cells(1).Value = DGVScoreZet.Rows(jj).Cells(3).Value Then

                                                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(jj))
                                                If pruf2(2) And CDbl(pruf3(1)) * 2 - 1 = CDbl(pruf3(2)) Then
                                                    GoTo eC
                                                End If

                                                DGVSiegliste.Rows(iii).Cells(10).Value = 1
                                                GoTo eC

                                            End If
                                        Next

                                    End If

                                    If DGVScoreZet.Rows(jj).Cells(3).Value = pruf3(4) Then
                                        For iii = 0 To DGVSiegliste.RowCount - 1
                                            If DGVSiegliste.Rows(iii).Cells(1).Value = DGVScoreZet.Rows(jj).Cells(1).Value Then

                                                DGVScoreZet.Rows.Remove(DGVScoreZet.Rows(jj))

                                                If pruf2(2) And CDbl(pruf3(1)) * 2 - 1 = CDbl(pruf3(2)) Then
                                                    GoTo eD
                                                End If

                                                DGVSiegliste.Rows(iii).Cells(10).Value = 1

                                                GoTo eD


                                            End If
                                        Next
                                    End If

eC:                                 Next
                            End If
eD:
                            Bod = IZeile
                            BoardsaetzeGemaeßAbteilungsichern()
                            DGVScoreZet.Rows.Clear()

                        Next


                    ElseIf pruf2(3) Then


                        ' Runs once per section with bf already set; this inner check repeats the
                        ' ElseIf condition.
                        If pruf2(3) Then
                            MitchellBoardsGemaeßAbteilungErstellenAlle()
                        End If


                    End If

                Next

            End If
        End If
    End Sub


    ''' <summary>
    ''' Writes the current DGVScoreZet grid to each board of round Bod inside folder Abt&lt;bf&gt;,
    ''' using the same record layout as the combined path. bf, Bod, pruf3 and the grid must be
    ''' prepared by the caller.
    ''' </summary>
    Public Sub BoardsaetzeGemaeßAbteilungsichern()
        Dim ii As Integer
        Dim i As Integer

        Dim jj As Integer


        ' The tournament folder name comes from frmPaarturnier.TBTurNam.Text here, while the
        ' combined path uses TurNam.
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & frmPaarturnier.TBTurNam.Text & "\Abt" & bf)

        ' Directory.CreateDirectory also creates any missing parent folders of the Abt path.
        If Diro.Exists = True Then
        Else : System.IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Turnier\" & frmPaarturnier.TBTurNam.Text & "\Abt" & bf)
        End If

        ' Same board range as the combined path: Bod 1 with pruf3(3) = 2 writes Board1 and Board2.
        For jj = (Bod - 1) * CInt(pruf3(3)) + 1 To (Bod - 1) * CInt(pruf3(3)) + 1 + CInt(pruf3(3) - 1)

            ' OpenOrCreate keeps an existing file and starts writing at its beginning.
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmPaarturnier.TBTurNam.Text & "\Abt" & bf & "\Board" & jj & ".bri", FileMode.OpenOrCreate, FileAccess.Write)

            Bw = New BinaryWriter(st)
            Bw.Write(DGVScoreZet.RowCount - 1)


            For ii = 0 To DGVScoreZet.RowCount - 2

                For i = 0 To 4
                    If i = 1 Or i = 3 Then
                        Bw.Write(CInt(DGVScoreZet.Rows(ii).Cells(i).Value))

                    Else

                        pruf = CStr(DGVScoreZet.Rows(ii).Cells(i).Value)

                        If pruf = Nothing Then
                            pruf = "leer"
                            Bw.Write(pruf)
                        Else
                            Bw.Write(CStr(DGVScoreZet.Rows(ii).Cells(i).Value))

                        End If
                    End If

                Next
            Next

            Bw.Close()

        Next
    End Sub

    ''' <summary>
    ''' Sums a row count into unbozeil over all sections: pruf3(1) when pruf2(2) is set, otherwise
    ''' pruf3(2). Two sections with pruf3(2) of 7 and 5 give 12.
    ''' </summary>
    Public Sub AnzahlZeilenNormal()

        unbozeil = 0

        For i = 1 To CInt(Pruf1(1))
            ' Setting bf before each read selects the section; after the loop, bf and pruf3 stay
            ' at the last section.
            bf = i
            NurTurnierdatenAuslesen()
            If pruf2(2) Then
                unbozeil = unbozeil + CDbl(pruf3(1))

            Else
                unbozeil = unbozeil + CDbl(pruf3(2))
            End If
        Next

        ' The corrections below use only the last section's pruf3, and at most one of them
        ' subtracts 1, because each exits the method.
        If IsNumeric(pruf3(4)) Then
            ' With pruf3(1) = 5 and pruf3(2) = 7, 5 * 2 - 1 = 9 exceeds 7, so unbozeil drops by 1.
            If pruf2(2) And CDbl(pruf3(1)) * 2 - 1 > CDbl(pruf3(2)) Then
                unbozeil = unbozeil - 1
                Exit Sub

            End If

            If pruf2(3) And ugerTiZa = 0 And CDbl(pruf3(2)) < CDbl(pruf3(1)) - 1 Then
                unbozeil = unbozeil - 1
                Exit Sub

            End If

            ' Unlike the check above, this compares as text, so "10" < "9" is true.
            If pruf2(3) And ugerTiZa = -1 And CStr(pruf3(2)) < CStr(pruf3(1)) Then
                unbozeil = unbozeil - 1
                Exit Sub
            End If

            ' Both outcomes simply end the method, leaving unbozeil as computed.
            Exit Sub
        Else
            Exit Sub

        End If
    End Sub

End Class
