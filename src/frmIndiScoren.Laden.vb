' Loads the scoring form for an individual tournament: it creates one button per board, fills the
' ranking grid from Startliste.bri or with plain numbers, and then either runs the evaluation
' routines when Board1.bri exists or writes every board file from the seating table. Each board
' lives in a binary file Board<n>.bri in the tournament folder; BoardSichern writes the record
' layout that BoardEinlesen reads back. Form-level fields (LW, te, BNr, SichBo, BoFarb, st, Br,
' Bw) carry state between the methods, so te must be filled by BoardButtonsAuflisten before it is
' used, and BNr or SichBo must be set before a board is saved or read. Clicking a board button
' saves the open board, loads the clicked one, recolours its button by how complete it is, and
' moves input to the first row that has no NS score.
Imports System.IO
Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    Private Sub frmIndiScoren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LW is the base folder that every tournament file path below is built from, so it must be
        ' set before any file access.
        LW = frmStart.LW
        Me.Text = "Alles Bridge 2.0 - Scores eintragen und auswerten - " & frmIndividual.TBIndiTurNam.Text & " - " & frmIndividual.TBAnzSpi.Text & " Spieler/innen - " & frmIndividual.TBAnzRu.Text & " Runden - " & frmIndividual.TBAnzBoRu.Text & " Boards pro Runde"
        ' Runs first because it reads Turnierdaten.bri into te, which the board generation further
        ' down depends on.
        Call BoardButtonsAuflisten()
        Dim Sc As Integer
        Dim Aus As Integer
        Dim i As Integer
        ' Only the remainder Sc is used: a player count not divisible by 4 (e.g. 18 gives Sc = 2)
        ' triggers AussetzspielerEintragen in each branch below.
        Aus = Math.DivRem(CType(frmIndividual.TBAnzSpi.Text, Integer), 4, Sc)
        '/////////////Auflisten der Siegliste in Form der Startliste///////////////
        DGVSiegliste.Rows.Clear()
        ' Without a start list the ranking rows carry only the numbers 1..N in column 1; the other
        ' 12 columns stay empty.
        If frmIndividual.RBNurTurdat.Checked = True Then
            For i = 0 To CDbl(frmIndividual.TBAnzSpi.Text) - 1
                DGVSiegliste.Rows.Add({Nothing, i + 1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
                DGVSiegliste.Rows(i).Selected = False
            Next
            If Sc <> 0 Then
                Call AussetzspielerEintragen()
            End If
            DGVSiegliste.Rows(DGVSiegliste.RowCount - 1).Height = 1
        Else
            ' Without this file the Else branch falls back to numbered rows, as in the first
            ' branch.
            Dat = New FileInfo(LW + "Alles Bridge 2.0\Turnier\" + frmIndividual.TBIndiTurNam.Text + "\Startliste.bri")
            If Dat.Exists = True Then
                st = New FileStream(LW + "Alles Bridge 2.0\Turnier\" + frmIndividual.TBIndiTurNam.Text + "\Startliste.bri", FileMode.Open, FileAccess.Read)
                Br = New BinaryReader(st)
                Dim AnzPar As Integer
                ' Startliste.bri starts with an Int32 entry count, followed by three strings per
                ' entry, where "leer" marks an empty value.
                AnzPar = Br.ReadInt32
                For i = 0 To AnzPar - 1
                    pruf = Br.ReadString
                    If pruf = "leer" Then
                        pruf = Nothing
                    Else
                    End If
                    pruf1 = Br.ReadString
                    If pruf1 = "leer" Then
                        pruf1 = Nothing
                    Else
                    End If
                    pruf2 = Br.ReadString
                    If pruf2 = "leer" Then
                        pruf2 = Nothing
                    Else
                    End If
                    ' Keeps the first and third space-separated word of the second string, e.g. "A
                    ' B C" becomes "A C", so that string needs at least three words.
                    Pru1 = Split(pruf1, " ")
                    pruf1 = Pru1(0) & " " & Pru1(2)
                    ' The first string goes to column 1 as an integer number and the third string
                    ' to column 8.
                    DGVSiegliste.Rows.Add({Nothing, CType(pruf, Integer), pruf1, Nothing, Nothing, Nothing, Nothing, Nothing, pruf2, Nothing, Nothing, Nothing, Nothing})
                    DGVSiegliste.Rows(i).Selected = False
                Next
                Br.Close()
                If Sc <> 0 Then
                    Call AussetzspielerEintragen()
                End If
            Else
                For i = 0 To CType(frmIndividual.TBAnzSpi.Text, Integer) - 1
                    DGVSiegliste.Rows.Add({Nothing, i + 1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
                Next
                If Sc <> 0 Then
                    Call AussetzspielerEintragen()
                End If
            End If
        End If
        DGVSiegliste.Rows(DGVSiegliste.RowCount - 1).Height = 1
        Call SiegerlisteSpaltenSichern()
        '/////////////Auflisten der Siegliste in Form der Startliste///////////////
        'Auflisten von Siegliste und ScoreZettel anhand der eingestellten bereits ausgewerteten Scores
        Dat = New FileInfo(LW + "Alles Bridge 2.0\Turnier\" + frmIndividual.TBIndiTurNam.Text + "\Board1.bri")
        'Einlesen Board und Siegliste falls vorhanden
        If Dat.Exists = True Then
            Call AlleBoardsGemVollzaehligkeitEinfaerben()
            Call SiegerlisteMitFertigenBoardsErstellen()
            Call SiegerlisteSpaltenAuslesen()
            Call SiegerlisteSortMitRang()
            Call FertigeBoardsZaehlen()
            'Falls keine Board und keine Siegliste vorhanden, dann werden die berechneten Scoreblätter aufgelistet, Auslesen der letzten Runde,
            'Verteilen der Boardnummern  und erstellen der Boards als Scoreblätter
        Else
            'Wieviele Runden und welcher Tisch zuletzt gewertet: letzte Runde, letzter Tisch
            Call TischLaufNachRundenSortiertIndi()
            Dim r, k, zv, zb, m As Integer
            ' te(2) is the number of rounds; for each round the score sheet is rebuilt from the
            ' SpiNum rows whose column 6 holds that round.
            For r = 1 To te(2)
                DGVScoreZet.Rows.Clear()
                ' SpiNum is a two-dimensional array with 7 columns per row, so Length / 7 is its
                ' row count.
                For k = 0 To ((SpiNum.Length / 7) - 1)
                    If SpiNum(k, 6) = r Then
                        DGVScoreZet.Rows.Add({SpiNum(k, 0), SpiNum(k, 2), SpiNum(k, 3), Nothing, SpiNum(k, 4), SpiNum(k, 5), Nothing})
                    Else
                    End If
                Next
                ' Rows are ordered by the value in column 0, which is then cleared because that
                ' column later holds a score.
                DGVScoreZet.Sort(DGVScoreZet.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                For m = 0 To DGVScoreZet.RowCount - 1
                    DGVScoreZet.Rows(m).Cells(0).Value = Nothing
                Next

                'Verteilen der Boardnummern 
                zv = (r * te(3)) - te(3) + 1
                ' Round r gets boards (r-1)*te(3)+1 through r*te(3); with 3 boards per round,
                ' round 2 gets boards 4, 5 and 6, and each of them is saved with the same sheet.
                zb = r * te(3)
                Do
                    BNr = zv
                    Call BoardSichern()
                    zv = zv + 1
                Loop Until zv > zb
            Next
            DGVScoreZet.Rows.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Writes the open score sheet to Board&lt;BNr&gt;.bri; OpenOrCreate writes from the start
    ''' without truncating, so readers depend on the leading count, not the file length.
    ''' </summary>
    Public Sub BoardSichern()
        st = New FileStream(LW + "Alles Bridge 2.0\Turnier\" + frmIndividual.TBIndiTurNam.Text + "\Board" + BNr + ".bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        ' The header count leaves out the grid's final row, and BoardEinlesen reads exactly that
        ' many records.
        Bw.Write(DGVScoreZet.RowCount - 1)
        For j = 0 To DGVScoreZet.RowCount - 1
            For g = 0 To 6
                ' Each record is string, Int32, Int32, string, Int32, Int32, string; columns 1, 2,
                ' 4 and 5 hold whole numbers, and an empty cell is written as 0.
                If g = 1 Or g = 2 Or g = 4 Or g = 5 Then
                    Bw.Write(CType(DGVScoreZet.Rows(j).Cells(g).Value, Integer))
                Else
                    If g = 3 Then
                        pruf = DGVScoreZet.Rows(j).Cells(g).Value
                        ' Comparing a string with Nothing is also true for an empty string, so
                        ' both are stored as the marker "leer".
                        If pruf = Nothing Then
                            pruf = "leer"
                        Else
                        End If
                    ElseIf g = 0 Or g = 6 Then
                        pruf = DGVScoreZet.Rows(j).Cells(g).Value
                        If pruf = Nothing Then
                            pruf = "leer"
                        Else
                            ' Columns 0 and 6 are stored rounded to one decimal place, e.g. 7.46
                            ' becomes 7.5, and written as text.
                            pruf = Math.Round(DGVScoreZet.Rows(j).Cells(g).Value * 1, 1)
                        End If
                    Else
                    End If
                    Bw.Write(pruf)
                End If
            Next
        Next
        Bw.Close()
    End Sub
    ''' <summary>
    ''' Buttons are added to PanBoards in board order, so later code finds board n at
    ''' PanBoards.Controls(n - 1).
    ''' </summary>
    Public Sub BoardButtonsAuflisten()
        Dim Ab As Integer
        Dim L, B As Single
        Call NurTurnierdatenAuslesen()
        L = 20
        B = 5
        ' All buttons sit in one row, 40 pixels wide, starting at x = 20; the button text is the
        ' board number that Button_click reads back.
        For Ab = 1 To GesBoard
            BoNr = New Button
            With BoNr
                .BackColor = Color.DarkOrange
                .Text = Ab
                .Width = 40
                .Height = 40
                .Top = B
                .Left = L
                L = L + 40
            End With
            PanBoards.Controls.Add(BoNr)
            AddHandler BoNr.Click, AddressOf Button_click
        Next
        ' Leaves BoNr pointing at a new button that is not added to the panel.
        BoNr = New Button
    End Sub
    ''' <summary>
    ''' Turnierdaten.bri holds four numbers stored as strings; te(2) and te(3) are used as the round
    ''' count and the boards per round.
    ''' </summary>
    Public Sub NurTurnierdatenAuslesen()
        st = New FileStream(LW + "Alles Bridge 2.0\Turnier\" + frmIndividual.TBIndiTurNam.Text + "\Turnierdaten.bri", FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        te = { _
         CType(Br.ReadString, Integer), _
         CType(Br.ReadString, Integer), _
         CType(Br.ReadString, Integer), _
         CType(Br.ReadString, Integer)}
        Br.Close()
        ' E.g. 7 rounds with 3 boards each gives 21 board buttons.
        GesBoard = te(2) * te(3) 'insgesamt Boards
    End Sub
    ''' <summary>
    ''' Shared click handler for every board button.
    ''' </summary>
    Public Sub Button_click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A sheet with more than its final row means a board is open; it is saved under its own
        ' number before BNr and the grid are replaced, otherwise its entries would be lost.
        If DGVScoreZet.RowCount > 1 Then
            BNr = lblBoardNr.Text
            Call BoardSichern()
        Else
        End If
        ' The button text is the board number, which becomes the file suffix and the label text.
        BNr = sender.Text
        DGVScoreZet.Rows.Clear()
        lblBoardNr.Text = BNr
        lblBoNrEing.Text = lblBoardNr.Text
        SichBo = lblBoardNr.Text
        Call BoardEinlesen()
        ' Shrinks the final row to 1 pixel, as is done for the ranking grid.
        DGVScoreZet.Rows(DGVScoreZet.RowCount - 1).Height = 1
        BoFarb = lblBoardNr.Text
        If lblBoardNr.Text = Nothing Then
            MsgBox("Es ist kein Board offen", MsgBoxStyle.Critical)
        Else
            ' The board's button colour reflects how many rows already hold an NS score, and the
            ' button is found through BoFarb.
            Call DasBoardJeNachVollzEinfaerben()
            Nrx = BoFarb
            Call Gefahrenlagen()
            ''Cursor vor Eingabe positionieren
            Call EingabeZeileÜberprüfen()
            BtmBoAbLeg.BackColor = Color.LightSkyBlue
            BtmBoAbLeg.ForeColor = Color.Black
            TBScoNS.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Column 3 counts as scored unless it is empty or "leer"; no scores gives orange, some give
    ''' light blue, and all give white.
    ''' </summary>
    Public Sub DasBoardJeNachVollzEinfaerben()
        Dim LVB, ZB, VB As Integer
        LVB = 0
        VB = 0
        For ZB = 0 To DGVScoreZet.RowCount - 1
            If CStr(DGVScoreZet.Rows(ZB).Cells(3).Value) = Nothing Or CStr(DGVScoreZet.Rows(ZB).Cells(3).Value) = "leer" Then
            Else
                VB = VB + 1
            End If
        Next
        ' The total to compare against is RowCount - 1, because the final row holds no record;
        ' with 3 records, 3 scores give white and 2 give light blue.
        If VB = 0 Then
            PanBoards.Controls(CInt(BoFarb) - 1).BackColor = Color.DarkOrange
        ElseIf VB > 0 And VB < DGVScoreZet.RowCount - 1 Then
            PanBoards.Controls(CInt(BoFarb) - 1).BackColor = Color.LightSkyBlue
        Else
            PanBoards.Controls(CInt(BoFarb) - 1).BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Reads Board&lt;SichBo&gt;.bri; the file must exist, or opening it fails.
    ''' </summary>
    Public Sub BoardEinlesen()
        st = New FileStream(LW + "Alles Bridge 2.0\Turnier\" + frmIndividual.TBIndiTurNam.Text + "\Board" + SichBo + ".bri", FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        Dim zv, ts, za, ls As Integer
        ' The leading count tells how many seven-field records follow.
        zv = Br.ReadInt32

        For za = 0 To zv - 1
            DGVScoreZet.Rows.Add({ _
                                 Br.ReadString, _
                                 Br.ReadInt32, _
                                 Br.ReadInt32, _
                                 Br.ReadString, _
                                 Br.ReadInt32, _
                                 Br.ReadInt32, _
                                 Br.ReadString})
            For ts = 0 To 6
                If ts = 1 Or ts = 2 Or ts = 4 Or ts = 5 Then
                ElseIf ts = 3 Then
                    ' Scores containing §, % or &, or equal to "0", are centred.
                    If InStr(DGVScoreZet.Rows(za).Cells(ts).Value, "§") Or InStr(DGVScoreZet.Rows(za).Cells(ts).Value, "%") Or InStr(DGVScoreZet.Rows(za).Cells(ts).Value, "&") Or DGVScoreZet.Rows(za).Cells(ts).Value = "0" Then
                        DGVScoreZet.Rows(za).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Else
                        ' Scores containing a minus sign are right-aligned with four trailing
                        ' spaces; other scores are left-aligned with four leading spaces after
                        ' trimming.
                        If InStr(DGVScoreZet.Rows(za).Cells(ts).Value, "-") Then
                            DGVScoreZet.Rows(za).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                            DGVScoreZet.Rows(za).Cells(ts).Value = Trim(DGVScoreZet.Rows(za).Cells(ts).Value)
                            DGVScoreZet.Rows(za).Cells(ts).Value = DGVScoreZet.Rows(za).Cells(ts).Value + Space(4)
                        Else
                            If DGVScoreZet.Rows(za).Cells(ts).Value = "leer" Then
                                DGVScoreZet.Rows(za).Cells(ts).Value = Nothing
                            Else
                                DGVScoreZet.Rows(za).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                                DGVScoreZet.Rows(za).Cells(ts).Value = Trim(DGVScoreZet.Rows(za).Cells(ts).Value)
                                DGVScoreZet.Rows(za).Cells(ts).Value = Space(4) + DGVScoreZet.Rows(za).Cells(ts).Value
                            End If
                        End If
                    End If
                Else
                    ' For columns 0 and 6, "leer" becomes empty and anything else is rounded to
                    ' one decimal place.
                    If DGVScoreZet.Rows(za).Cells(ts).Value = "leer" Then
                        DGVScoreZet.Rows(za).Cells(ts).Value = Nothing
                    Else
                    End If
                    If DGVScoreZet.Rows(za).Cells(ts).Value = Nothing Then
                    Else
                        DGVScoreZet.Rows(za).Cells(ts).Value = Math.Round(DGVScoreZet.Rows(za).Cells(ts).Value * 1, 1)
                    End If
                End If
            Next
        Next
        Br.Close()

        For ls = 0 To DGVScoreZet.RowCount - 1
            DGVScoreZet.Rows(ls).Selected = False
        Next
        Call NullMPPruefen()
    End Sub
    ''' <summary>
    ''' Fills in the other side of columns 0 and 6: when exactly one side holds a value, the empty
    ''' side gets "0,0" and the row's rounding is skipped.
    ''' </summary>
    Public Sub NullMPPruefen()
        Dim NuMp As Integer
        For NuMp = 0 To DGVScoreZet.RowCount - 1
            If CStr(DGVScoreZet.Rows(NuMp).Cells(0).Value) = "leer" Then
                DGVScoreZet.Rows(NuMp).Cells(0).Value = Nothing
            Else
            End If
            If CStr(DGVScoreZet.Rows(NuMp).Cells(6).Value) = "leer" Then
                DGVScoreZet.Rows(NuMp).Cells(6).Value = Nothing
            Else
            End If
            If DGVScoreZet.Rows(NuMp).Cells(0).Value = Nothing And DGVScoreZet.Rows(NuMp).Cells(6).Value = Nothing Then
            ElseIf DGVScoreZet.Rows(NuMp).Cells(0).Value = Nothing And DGVScoreZet.Rows(NuMp).Cells(6).Value <> Nothing Then
                DGVScoreZet.Rows(NuMp).Cells(0).Value = "0,0"
                Continue For
            ElseIf DGVScoreZet.Rows(NuMp).Cells(6).Value = Nothing And DGVScoreZet.Rows(NuMp).Cells(0).Value <> Nothing Then
                DGVScoreZet.Rows(NuMp).Cells(6).Value = "0,0"
                Continue For
            Else
            End If
            ' Only rows where both sides were already present are rounded again here.
            If DGVScoreZet.Rows(NuMp).Cells(0).Value <> Nothing Then
                DGVScoreZet.Rows(NuMp).Cells(0).Value = Math.Round(DGVScoreZet.Rows(NuMp).Cells(0).Value * 1, 1)
            Else
            End If
            If DGVScoreZet.Rows(NuMp).Cells(6).Value <> Nothing Then
                DGVScoreZet.Rows(NuMp).Cells(6).Value = Math.Round(DGVScoreZet.Rows(NuMp).Cells(6).Value * 1, 1)
            Else
            End If
        Next
    End Sub
    ''' <summary>
    ''' Finds the first record row, searching from the top and ignoring the final row, whose column
    ''' 3 (NS score) is empty; it copies that row's columns 1, 2, 4 and 5 and its score into the
    ''' input boxes, selects the row and stores its 0-based index in ZN.
    ''' </summary>
    Public Sub EingabeZeileÜberprüfen()
        Dim fol, ze As Integer
        ''Cursor vor Eingabe positionieren
        For fol = 0 To DGVScoreZet.RowCount - 2
            If DGVScoreZet.Rows(fol).Cells(3).Value <> Nothing Then
            ElseIf DGVScoreZet.Rows(fol).Cells(3).Value = Nothing Then

                ' Deselects the rows above the target, then fills the input boxes for the target
                ' row and leaves; lblZeilNr shows the 1-based row number.
                For ze = 0 To DGVScoreZet.RowCount - 2
                    If fol = ze Then
                        lblZeilNr.Text = ze + 1
                        TBSpN.Text = DGVScoreZet.Rows(ze).Cells(1).Value
                        TBSpS.Text = DGVScoreZet.Rows(ze).Cells(2).Value
                        TBSpO.Text = DGVScoreZet.Rows(ze).Cells(4).Value
                        TBSpW.Text = DGVScoreZet.Rows(ze).Cells(5).Value
                        TBScoNS.Text = DGVScoreZet.Rows(ze).Cells(3).Value
                        DGVScoreZet.Rows(ze).Selected = True
                        TBScoNS.Focus()
                        ZN = ze
                        Exit Sub
                    Else
                        DGVScoreZet.Rows(ze).Selected = False
                    End If
                Next
            End If
        Next
        ' Reached only when every record has a score: it beeps and selects the last record row
        ' instead.
        fol = DGVScoreZet.RowCount - 2
        Beep()
        DGVScoreZet.Rows(fol).Selected = True
        TBSpN.Text = DGVScoreZet.Rows(fol).Cells(1).Value
        TBSpS.Text = DGVScoreZet.Rows(fol).Cells(2).Value
        TBSpO.Text = DGVScoreZet.Rows(fol).Cells(4).Value
        TBSpW.Text = DGVScoreZet.Rows(fol).Cells(5).Value
        TBScoNS.Text = DGVScoreZet.Rows(fol).Cells(3).Value
        lblZeilNr.Text = fol + 1
        ZN = fol
        TBScoNS.Focus()
    End Sub
End Class
