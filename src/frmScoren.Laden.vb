' Opens the scoring window of a pair tournament, taking its settings from whichever setup form is
' active and then checking the tournament folder. If Board1.bri already exists, the results list
' is loaded, each stored board file is read into the score grid, scored again when complete and
' written back, and the results list is then rebuilt and sorted by rank. Otherwise the results
' list and board files are created for the first time, and the boards kept in the Abt folders are
' merged or copied into the tournament folder. All board files share one binary layout: a row
' count, then per row string, integer, string, integer, string, with "leer" standing for an empty
' text cell.
Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form


#Region "Menü"
    ''' <summary>
    ''' Ends the whole application at once, while the Close item below only closes this window.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub
#End Region

    Private Sub frmScoren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim anzTo, a, zz, pro, boAnz, bb As Integer

        ' StaPa is taken from the Bridgemate form first, and a zero there falls back to the value
        ' of the pair tournament form.
        StaPa = frmBridgematePaar.StaPa

        If StaPa = 0 Then StaPa = frmPaarturnier.StaPa

        ' Only StaPa 1 reads the settings from the Bridgemate form; any other value, including the
        ' 3 tested below, reads them from the pair tournament form.
        If StaPa <> 1 Then

            'Daten holen aus dem Paarturnierfenster
            anzTi = CInt(frmPaarturnier.TBAnzTisch.Text)
            anzRu = CInt(frmPaarturnier.TBAnzRu.Text)
            anzBoRu = CInt(frmPaarturnier.TBAnzBoRu.Text)
            anzAbt = CInt(frmPaarturnier.TBAnzAbt.Text)
            anzAbtges = CInt(frmPaarturnier.TBAnzAbtGes.Text)
            ' dfDat and Turnam hold the same tournament name; the rescoring loop builds its paths
            ' from dfDat, the other paths use Turnam.
            dfDat = frmPaarturnier.TBTurNam.Text
            Turnam = dfDat
            RBHo = frmPaarturnier.RBAbtHowell.Checked
            RBMi = frmPaarturnier.RBAbtMitchell.Checked
            RBDoHo = frmPaarturnier.RBDoHowell.Checked
            RBDupl = frmPaarturnier.RBdupliz.Checked
        Else

            'Daten holen aus dem Bridgematefenster
            anzTi = CInt(frmBridgematePaar.TBAnzTisch.Text)
            anzRu = CInt(frmBridgematePaar.TBAnzRu.Text)
            anzBoRu = CInt(frmBridgematePaar.TBAnzBoRu.Text)
            anzAbt = CInt(frmBridgematePaar.TBAnzAbt.Text)
            anzTi = CInt(frmBridgematePaar.TBAnzTisch.Text)
            anzAbtges = CInt(frmBridgematePaar.TBAnzAbtGes.Text)
            dfDat = frmBridgematePaar.TBTurNam.Text
            Turnam = dfDat
            RBHo = frmBridgematePaar.RBAbtHowell.Checked
            RBMi = frmBridgematePaar.RBAbtMitchell.Checked
            RBDoHo = frmBridgematePaar.RBDoHowell.Checked
            RBDupl = frmBridgematePaar.RBdupliz.Checked

        End If

        Me.Text = "Alles Bridge 2.0 - Scores eintragen und auswerten - " & Turnam & " - " & anzTi & " Tische - " & anzRu & " Runden - " & anzBoRu & " Boards pro Runde"


        ' Every path is built by plain concatenation onto LW, so LW must end with a path
        ' separator.
        LW = frmStart.LW
        ' Pfad für lokal PC
        Dat = New System.IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Board1.bri")

        ' Whether Board1.bri exists decides between reloading an existing tournament and creating
        ' a new one.
        If Dat.Exists Then
            If RBHo = True Then
                BtmGetrSieglist.Visible = False
            End If
            ' StaPa 3 reads the results list through SiegerlisteAusDateiEinlesen, any other value
            ' through SiegerlisteAusDerDateiAuslesen.
            If StaPa = 3 Then
                SiegerlisteAusDateiEinlesen()
            Else
                SiegerlisteAusDerDateiAuslesen()
            End If
            ' The sit-out, special-point and 60/40 columns are needed before the boards below are
            ' scored again, since scoring saves those columns.
            SiegerlisteSpaltenAuslesen()
            HowellMitchellBoardButtonsAuflisten()
            ' The grid's last row is shrunk to one pixel height so it is practically hidden.
            DGVSiegliste.Rows(DGVSiegliste.RowCount - 1).Height = 1
            AlleBoardsGemVollzaehligkeitEinfaerben()
            ' Howell gives boards per round times rounds, e.g. 3 × 9 = 27; Mitchell gives tables
            ' times boards per round, e.g. 8 × 3 = 24. With neither option set the total stays 0
            ' and the loop below runs no times.
            Dim GesAnzBo As Integer
            If RBHo = True Then
                GesAnzBo = anzBoRu * anzRu
            ElseIf RBMi = True Then
                GesAnzBo = anzTi * anzBoRu
            End If
            ' The boards are read in and scored with cell editing off (with it on, Mono fails to
            ' clear the rows of the shown grid); the grid is editable again afterwards.
            DGVScoreZet.EditMode = DataGridViewEditMode.EditProgrammatically
            For bx = 1 To GesAnzBo
                DGVScoreZet.Rows.Clear()
                bbx = bx
                Dat = New System.IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Board" & bx & ".bri")
                If Dat.Exists Then
                    st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Board" & bx & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
                    Br = New IO.BinaryReader(st)
                    ' The leading Int32 is the number of stored rows.
                    anzTo = Br.ReadInt32

                    For ar = 0 To anzTo - 1
                        DGVScoreZet.Rows.Add()
                        ' Columns 1 and 3 are integers, columns 0, 2 and 4 strings; the "leer"
                        ' marker is turned back into Nothing so empty cells stay empty in the
                        ' grid.
                        For t = 0 To 4
                            If t = 1 Or t = 3 Then
                                DGVScoreZet.Rows(ar).Cells(t).Value = Br.ReadInt32
                            Else
                                pruf = Br.ReadString
                                If pruf = "leer" Then pruf = Nothing
                                DGVScoreZet.Rows(ar).Cells(t).Value = pruf
                            End If
                        Next
                    Next
                    Br.Close()
                    ' The bound RowCount - 2 skips the grid's trailing new row, e.g. 4 stored rows
                    ' give RowCount 5 and rows 0 to 3 are checked. One empty column 2 skips the
                    ' scoring, but the file is still written back at label 2.
                    For zz = 0 To DGVScoreZet.RowCount - 2
                        If DGVScoreZet.Rows(zz).Cells(2).Value = Nothing Then
                            GoTo 2
                        End If
                    Next
                    Boardscoren()
2:
                    st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Board" & bx & ".bri", IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
                    Bw = New IO.BinaryWriter(st)
                    ' The count excludes the trailing new row, matching the count read in.
                    Bw.Write(DGVScoreZet.RowCount - 1)
                    For ar = 0 To DGVScoreZet.RowCount - 2
                        For t = 0 To 4
                            If t = 1 Or t = 3 Then
                                Bw.Write(CInt(DGVScoreZet.Rows(ar).Cells(t).Value))
                            Else
                                ' Empty text cells become "leer" in the grid itself before being
                                ' written; the grid is cleared afterwards.
                                If DGVScoreZet.Rows(ar).Cells(t).Value = Nothing Then
                                    DGVScoreZet.Rows(ar).Cells(t).Value = "leer"
                                End If
                                Bw.Write(CStr(DGVScoreZet.Rows(ar).Cells(t).Value))
                            End If
                        Next
                    Next
                    Bw.Close()
                End If
            Next
            DGVScoreZet.Rows.Clear()
            DGVScoreZet.EditMode = DataGridViewEditMode.EditOnEnter
            '
            SiegerlisteMitFertigenBoardsErstellen()
            ' The columns are read again because the results list was just rebuilt from the
            ' finished boards.
            SiegerlisteSpaltenAuslesen()


            ' Sortiere die Spalten nach Rang

            SiegerlisteSortMitRang()
            FertigeBoardsZaehlen()


            'Falls es bereits existiert

        Else
            ' First creation builds and saves the results list, lists the board buttons, creates
            ' the boards for all sections and saves the columns, in that order.
            SiegerlistenErsterstellung()
            DGVSiegliste.Rows(DGVSiegliste.RowCount - 1).Height = 1
            SiegerlisteSichern()
            HowellMitchellBoardButtonsAuflisten()
            BoardsFuerAlleAbteilungenErstellen()
            DGVScoreZet.Rows(DGVScoreZet.RowCount - 1).Height = 1
            SiegerlisteSpaltenSichern()


            'Boards für mehr als eine Abteilung erzeugen


            If pruf1(1) > 1 Then
                ' With pruf1(1) and bofepa both "2", the merge below is skipped by jumping to
                ' label 1.
                If pruf1(1) = "2" And bofepa = "2" Then
                    GoTo 1
                End If

                ' Wieviel Boards in einer Abteilung

                DGVScoreZet.Rows.Clear()
                ' bf selects the entry that NurTurnierdatenAuslesen reads; the first pass sets pro
                ' from pruf3(2) × pruf3(3) when pruf2(2) is set, or pruf3(1) × pruf3(3) when
                ' pruf2(3) is set.
                bf = 1
                NurTurnierdatenAuslesen()
                If pruf2(2) = True Then
                    pro = pruf3(2) * pruf3(3)
                ElseIf pruf2(3) = True Then
                    pro = pruf3(1) * pruf3(3)
                End If
                '
                bf = bf + 1
                ' bb ends as the largest count over bf = 2 to pruf1(1) compared with the first;
                ' e.g. counts 24, 27, 24 give bb = 27 after the second pass and keep it after the
                ' third.
                Do
                    NurTurnierdatenAuslesen()
                    If pruf2(2) = True Then
                        boAnz = pruf3(2) * pruf3(3)
                    ElseIf pruf2(3) = True Then
                        boAnz = pruf3(1) * pruf3(3)
                    End If
                    If pro = boAnz Then
                        bb = pro
                    End If
                    If pro > boAnz Then
                        bb = pro
                    Else
                        bb = boAnz
                    End If
                    pro = bb
                    bf = bf + 1
                Loop Until bf > pruf1(1)
                ' The merge runs only when the Abt1 folder exists.
                Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Abt1")
                If Diro.Exists Then
                    bf = 1
                    NurTurnierdatenAuslesen()
                    Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Abt" & bf)
                    If Diro.Exists Then
                        DGVScoreZet.Rows.Clear()
                        ' For each board number up to bb, the rows from Abt1 and then from every
                        ' further Abt folder up to pruf1(1) are appended to the grid, so the
                        ' merged file holds all rows in folder order; missing folders or files are
                        ' skipped.
                        For bx = 1 To bb
                            a = 1
                            Dat = New System.IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Abt" & a & "\Board" & bx & ".bri")
                            If Dat.Exists Then
                                st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Abt" & a & "\Board" & bx & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
                                Br = New IO.BinaryReader(st)
                                ' The For bound reads the row count once, before the row reads
                                ' start.
                                For ar = 0 To Br.ReadInt32 - 1
                                    ' The arguments are evaluated left to right, so the reads
                                    ' follow the file's column order.
                                    DGVScoreZet.Rows.Add(Br.ReadString, Br.ReadInt32, Br.ReadString, Br.ReadInt32, Br.ReadString)
                                Next
                                Br.Close()
                            End If
                            Do
                                a = a + 1
                                If a > pruf1(1) Then
                                    Exit Do
                                End If
                                Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Abt" & a)

                                If Diro.Exists Then
                                    Dat = New System.IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Abt" & a & "\Board" & bx & ".bri")
                                    If Dat.Exists Then
                                        st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Abt" & a & "\Board" & bx & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
                                        Br = New IO.BinaryReader(st)
                                        For ar = 0 To Br.ReadInt32 - 1
                                            DGVScoreZet.Rows.Add(Br.ReadString, Br.ReadInt32, Br.ReadString, Br.ReadInt32, Br.ReadString)
                                        Next
                                        Br.Close()
                                    End If
                                End If
                            Loop
                            ' The merged rows are written into the tournament folder itself, one
                            ' file per board number.
                            st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Board" & bx & ".bri", IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
                            Bw = New IO.BinaryWriter(st)
                            Bw.Write(DGVScoreZet.RowCount - 1)
                            For ar = 0 To DGVScoreZet.RowCount - 2
                                For t = 0 To 4
                                    ' With late binding the Write overload follows each cell's
                                    ' runtime type, so strings and integers keep the file layout.
                                    Bw.Write(DGVScoreZet.Rows(ar).Cells(t).Value)
                                Next
                            Next
                            Bw.Close()
                            DGVScoreZet.Rows.Clear()
                        Next
                        ' Leaving here keeps the single-section copy below from running after a
                        ' merge.
                        Exit Sub
                    End If
                End If
1:
            End If


            'Falls nur Boards für einen Scoreblock erzeugt werden

            If pruf1(1) = 1 Then
                ' With a single section, every file in Abt1 is copied into the tournament folder,
                ' overwriting files of the same name.
                Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Abt1")
                Dim files() As System.IO.FileInfo = Diro.GetFiles()
                For Each file As System.IO.FileInfo In files
                    IO.File.Copy(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Abt1\" & file.Name,
                              LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\" & file.Name, True)
                Next

            End If
        End If

    End Sub


End Class
