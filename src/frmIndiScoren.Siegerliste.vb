Imports System.Drawing.Color
Imports System.ComponentModel
Imports System.IO

Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    Sub MatchPunktScoren()
        Dim r As Integer
        Dim ra As Integer
        MPNS = 0 : MPOW = 0 ' Addition der im Board erreichten NS- und OW-Punkte über alle Board-Paare.

        ' RowCount - 2 skips the grid's trailing new row; an empty grid scores nothing.
        For r = 0 To DGVScoreZet.RowCount - 2       ' durchläuft alle zeilen OHNE die letzte leere Zeile

            ' Marked rows are skipped both here and as opponents, and keep whatever points columns
            ' 0 and 6 held before.
            If InStr(DGVScoreZet.Rows(r).Cells(3).Value, "§") Or InStr(DGVScoreZet.Rows(r).Cells(3).Value, "&") Or InStr(DGVScoreZet.Rows(r).Cells(3).Value, "%") Then
                ' tue nichts, wenn von einem ScoreZettel ein als "§" markierter Wert eingetragen wurde.
            Else
                ' Row r is compared with every other row, starting one below it and wrapping round
                ' to row 0 until it is back at r. Each win gives NS 2, each tie gives 1 to both
                ' sides, each loss gives OW 2. Example: valid NS scores 100, 50, 50 give the first
                ' row 4/0 and each 50 row 1/3.
                ra = r + 1 'ra läuft r immer um einen Schritt im Kreis hinterher 
                If ra > DGVScoreZet.RowCount - 2 Then ' wenn ra größer als die Zeilenanzahl ist dann, ra = 0 setzen 
                    ' With a single data row there is nothing to compare, so it gets 0/0.
                    ra = 0 : If ra = r Then GoTo Weiter ' setze den NS-Paar-Wert für das aktuelle r auf 0, dh tue nichts
                End If
Weiter1:
                If InStr(DGVScoreZet.Rows(ra).Cells(3).Value, "§") Or InStr(DGVScoreZet.Rows(ra).Cells(3).Value, "&") Or InStr(DGVScoreZet.Rows(ra).Cells(3).Value, "%") Then
                    ' tue nichts, wenn von einem ScoreZettel ein als "§" markierter Wert eingetragen wurde.

                Else ' Jetzt vergleiche Nord mit West usw. und vergib die entsprechende Anzahl der Matchpunkte.
                    If Val(DGVScoreZet.Rows(r).Cells(3).Value) > Val(DGVScoreZet.Rows(ra).Cells(3).Value) Then
                        MPNS = MPNS + 2
                    Else
                        If Val(DGVScoreZet.Rows(r).Cells(3).Value) = Val(DGVScoreZet.Rows(ra).Cells(3).Value) Then
                            MPNS = MPNS + 1 : MPOW = MPOW + 1
                        Else
                            MPOW = MPOW + 2
                        End If
                    End If
                End If
                ra = ra + 1
                If ra > DGVScoreZet.RowCount - 2 Then ra = 0

                If ra <> r Then GoTo Weiter1
Weiter:
                DGVScoreZet.Rows(r).Cells(0).Value = Math.Round(MPNS * 1, 1) ' gilt für Gesamtleistung der Paare bei der RundenZahl = 1 
                DGVScoreZet.Rows(r).Cells(6).Value = Math.Round(MPOW * 1, 1)
                ' Setze Werte auf 0
                MPNS = 0 : MPOW = 0

            End If
        Next r

    End Sub
    Sub ErsatzScoreZettelScoren()

        Dim Ze As Integer
        Dim Zei As Integer
        MPNS = 0 : MPOW = 0 ' Addition der im Board erreichten NS- und OW-Punkte über alle Board-Paare.

        ' #####################################################################################################################################################################
        ' jetzt in Schleife alle Zeilen durchlaufen, die "Paar fehlt" oder das Son.Zeichen "§" enthalten

        For Zei = 0 To DGVErsScoIndi.RowCount - 2
            If InStr(DGVErsScoIndi.Rows(Zei).Cells(3).Value, "§") <> 0 Then
                ' The "§" becomes a space rather than being removed; Val ignores spaces, so the
                ' score still reads as a number.
                DGVErsScoIndi.Rows(Zei).Cells(3).Value = Replace(DGVErsScoIndi.Rows(Zei).Cells(3).Value, "§", " ")
            Else
                ' After this loop the marks are inverted. Rows that carried "§" are now unmarked,
                ' and every other ordinary row gets "§". So the loop below scores only the rows
                ' that were marked before, against each other, and running the method twice flips
                ' the marks back.
                If InStr(DGVErsScoIndi.Rows(Zei).Cells(3).Value, "Paar fehlt") Or InStr(DGVErsScoIndi.Rows(Zei).Cells(3).Value, "&") Or InStr(DGVErsScoIndi.Rows(Zei).Cells(3).Value, "%") Then
                Else
                    DGVErsScoIndi.Rows(Zei).Cells(3).Value = "§" & Trim(DGVErsScoIndi.Rows(Zei).Cells(3).Value)
                End If
            End If
        Next Zei
        ' #####################################################################################################################################################################

        For Ze = 0 To DGVErsScoIndi.RowCount - 2 'durchlaufe alle Zeilen OHNE die letzte leere Zeile , r für Zeilen

            If InStr(DGVErsScoIndi.Rows(Ze).Cells(3).Value, "§") Or InStr(DGVErsScoIndi.Rows(Ze).Cells(3).Value, "&") Or InStr(DGVErsScoIndi.Rows(Ze).Cells(3).Value, "%") Then
            Else
                Zei = Ze + 1 'Zei läuft Ze immer um einen Schritt im Kreis hinterher 
                If Zei > DGVErsScoIndi.RowCount - 2 Then ' wenn Zei größer als die Zeilenanzahl ist dann, Zei = 0 setzen 
                    Zei = 0 : If Zei = Ze Then GoTo Weiter2 ' setze den NS-Paar-Wert für das aktuelle Ze auf 0, dh tue nichts
                End If

Weiter3:        ' jetzt vergleiche NS mit WE usw. und vergib die entsprechende Anzahl der Matchpunkte.
                If InStr(DGVErsScoIndi.Rows(Zei).Cells(3).Value, "&") Or InStr(DGVErsScoIndi.Rows(Zei).Cells(3).Value, "§") Or InStr(DGVErsScoIndi.Rows(Zei).Cells(3).Value, "%") Then
                Else
                    If Val(DGVErsScoIndi.Rows(Ze).Cells(3).Value) > Val(DGVErsScoIndi.Rows(Zei).Cells(3).Value) Then
                        MPNS = MPNS + 2
                    Else
                        If Val(DGVErsScoIndi.Rows(Ze).Cells(3).Value) = Val(DGVErsScoIndi.Rows(Zei).Cells(3).Value) Then
                            MPNS = MPNS + 1 : MPOW = MPOW + 1
                        Else
                            MPOW = MPOW + 2
                        End If
                    End If
                End If

                Zei = Zei + 1
                If Zei > DGVErsScoIndi.RowCount - 2 Then Zei = 0
                If Zei <> Ze Then GoTo Weiter3
Weiter2:
                ' jetzt addiere die MatchPunkte auf
                DGVErsScoIndi.Rows(Ze).Cells(0).Value = Math.Round(MPNS * 1, 1)
                DGVErsScoIndi.Rows(Ze).Cells(6).Value = Math.Round(MPOW * 1, 1)
                ' Setze Werte auf 0
                MPNS = 0 : MPOW = 0

            End If
        Next Ze

    End Sub
    Sub SiegerlisteMitFertigenBoardsErstellen()
        ' alle noch vorhandenen Werte und Punkte in der Sieger-Liste löschen, da sie neu erstellt wird.
        SpalteDerScorepunkteLoeschen()

        Dim Anzbo As Integer
        Dim B() As String
        Dim x As Integer
        '\\\\\\\\\ nur ausgefüllte Boards einlesen \\\\\\\\\
        For BrNr = 1 To GesBoard
            ' Only boards coloured white (every row scored) are totalled, so the colouring must
            ' have run before this. Control BrNr - 1 is taken to be board BrNr.
            If PanBoards.Controls.Item(BrNr - 1).BackColor = White Then

                st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & My.Forms.frmIndividual.TBIndiTurNam.Text & "\Board" & BrNr & ".bri", FileMode.Open, FileAccess.Read)
                Br = New BinaryReader(st)


                ' Board file layout: an Int32 row count, then per row String, Int32, Int32,
                ' String, Int32, Int32, String, in score grid column order and as
                ' AlleBoardsGemVollzaehligkeitEinfaerben reads it. Changing one side breaks the
                ' other.
                Anzbo = Br.ReadInt32

                For x = 0 To Anzbo - 1

                    ReDim B(0 To 6) ' Datentree leeren.

                    B(0) = Br.ReadString
                    B(1) = Br.ReadInt32
                    B(2) = Br.ReadInt32
                    B(3) = Br.ReadString
                    B(4) = Br.ReadInt32
                    B(5) = Br.ReadInt32
                    B(6) = Br.ReadString

                    ' "leer" is the file's marker for an empty cell.
                    If B(0) = "leer" Then B(0) = Nothing
                    If B(6) = "leer" Then B(6) = Nothing

                    ' NS matchpoints (B(0)) go to both the North and South player, OW matchpoints
                    ' (B(6)) to East and West. Each player number is credited to its first
                    ' matching row only.
                    For i = 0 To DGVSiegliste.RowCount - 2
                        If CInt(B(1)) = DGVSiegliste.Rows(i).Cells(1).Value Then DGVSiegliste.Rows(i).Cells(3).Value += CDec(B(0)) : Exit For
                    Next i
                    For i = 0 To DGVSiegliste.RowCount - 2
                        If CInt(B(2)) = DGVSiegliste.Rows(i).Cells(1).Value Then DGVSiegliste.Rows(i).Cells(3).Value += CDec(B(0)) : Exit For
                    Next i
                    For i = 0 To DGVSiegliste.RowCount - 2
                        If CInt(B(4)) = DGVSiegliste.Rows(i).Cells(1).Value Then DGVSiegliste.Rows(i).Cells(3).Value += CDec(B(6)) : Exit For
                    Next i
                    For i = 0 To DGVSiegliste.RowCount - 2
                        If CInt(B(5)) = DGVSiegliste.Rows(i).Cells(1).Value Then DGVSiegliste.Rows(i).Cells(3).Value += CDec(B(6)) : Exit For
                    Next i

                Next x
                Br.Close()
            End If
        Next BrNr
    End Sub
    Sub SpalteDerScorepunkteLoeschen()

        For Zaehl As Integer = 0 To DGVSiegliste.RowCount - 1
            DGVSiegliste.Rows(Zaehl).Cells(3).Value = Nothing
            DGVSiegliste.Rows(Zaehl).Cells(4).Value = Nothing
            DGVSiegliste.Rows(Zaehl).Cells(5).Value = Nothing
        Next Zaehl

    End Sub
    Sub SiegerlisteSortMitRang()

        'Sortiert die Siegerliste "Absteigend" nach Gesamtpunkte NAch dem Einlesen immer sortieren, da eingelesene Datei nicht sortiert ist.
        DGVSiegliste.Sort(New ZahlenspalteAbsteigend(3))

        'vergibt nach dem Sortieren Rangnummern in die Siegerliste
        For RangNr = 0 To DGVSiegliste.RowCount - 1
            ' Ranks follow grid position after the sort, so equal totals still get different
            ' consecutive ranks.
            DGVSiegliste.Rows(RangNr).Cells(0).Value = RangNr + 1 & "."
            DGVSiegliste.Rows(RangNr).Selected = False
        Next RangNr
    End Sub
    Sub FertigeBoardsZaehlen()
        Dim gespBo As Integer = 0
        For x As Integer = 0 To PanBoards.Controls.Count - 1
            If PanBoards.Controls.Item(x).BackColor = White Then gespBo += 1
        Next

        ' Both branches set the same text and count; only the button colour differs, turning red
        ' once every board is white.
        If gespBo < GesBoard Then
            lblSiegStand.Text = "Siegerliste nach  " & gespBo & "  Boards"
            BtmBoAbLeg.BackColor = Color.DarkSlateGray : BtmBoAbLeg.ForeColor = White
            Bozaehl = gespBo
        Else
            lblSiegStand.Text = "Siegerliste nach  " & gespBo & "  Boards"
            BtmBoAbLeg.BackColor = Color.Red : BtmBoAbLeg.ForeColor = White
            Bozaehl = gespBo
        End If
    End Sub
    Sub SiegerlisteSpaltenSichern()

        ' Die Spalten die scannen/ Online gewonnen wurden in einer Datei sichern.
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & My.Forms.frmIndividual.TBIndiTurNam.Text & "\SpaltSiegerlist.bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        ' The count leaves out the trailing new row, but the loop below writes that row too. The
        ' reader stops after the count, so the last record is never read. OpenOrCreate does not
        ' shorten an existing file, so older leftover bytes past the end are likewise ignored.
        Bw.Write(DGVSiegliste.RowCount - 1)
        For SZ = 0 To DGVSiegliste.RowCount - 1
            ' In VB a string compared with Nothing is also equal when it is "", so empty cells are
            ' saved as "leer" too; a real value "leer" would come back empty.
            pruf = DGVSiegliste.Rows(SZ).Cells(1).Value : If pruf = Nothing Then pruf = "leer"
            Bw.Write(pruf)
            pruf = DGVSiegliste.Rows(SZ).Cells(9).Value : If pruf = Nothing Then pruf = "leer"
            Bw.Write(pruf)
            pruf = DGVSiegliste.Rows(SZ).Cells(10).Value : If pruf = Nothing Then pruf = "leer"
            Bw.Write(pruf)
            pruf = DGVSiegliste.Rows(SZ).Cells(11).Value : If pruf = Nothing Then pruf = "leer"
            Bw.Write(pruf)
            pruf = DGVSiegliste.Rows(SZ).Cells(12).Value : If pruf = Nothing Then pruf = "leer"
            Bw.Write(pruf)
        Next
        Bw.Close()

    End Sub
    Sub SiegerlisteSpaltenAuslesen()
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & My.Forms.frmIndividual.TBIndiTurNam.Text & "\SpaltSiegerlist.bri", FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        Dim m As Integer
        Dim Anzbo As Integer
        Anzbo = Br.ReadInt32
        For x = 0 To Anzbo - 1
            Dim B() As String
            ReDim B(0 To 4)
            B(0) = Br.ReadString : If B(0) = "leer" Then B(0) = Nothing
            B(1) = Br.ReadString : If B(1) = "leer" Then B(1) = Nothing
            B(2) = Br.ReadString : If B(2) = "leer" Then B(2) = Nothing
            B(3) = Br.ReadString : If B(3) = "leer" Then B(3) = Nothing
            B(4) = Br.ReadString : If B(4) = "leer" Then B(4) = Nothing

            For m = 0 To DGVSiegliste.RowCount - 1
                ' Rows are matched by player number in column 1, not by position, so the grid may
                ' be sorted differently from when it was saved. Records with no matching player
                ' are dropped.
                If DGVSiegliste.Rows(m).Cells(1).Value = B(0) Then
                    DGVSiegliste.Rows(m).Cells(9).Value = B(1)
                    DGVSiegliste.Rows(m).Cells(10).Value = B(2)
                    DGVSiegliste.Rows(m).Cells(11).Value = B(3)
                    DGVSiegliste.Rows(m).Cells(12).Value = B(4)
                End If


            Next m


        Next x
        Br.Close()
    End Sub
    Sub AlleBoardsGemVollzaehligkeitEinfaerben()

        Dim Anzbo As Integer

        '\\\\\\\\\ nur ausgefüllte Boards einlesen \\\\\\\\\
        For BrNr As Integer = 1 To GesBoard

            ' The score grid is used as scratch space here and is left empty afterwards, whatever
            ' board was shown before. Every board file from 1 to GesBoard must exist, since
            ' FileMode.Open throws otherwise.
            DGVScoreZet.Rows.Clear()
            ' Allgemeines Einlesen der ScoreZettel 
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & My.Forms.frmIndividual.TBIndiTurNam.Text & "\Board" & BrNr & ".bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            Anzbo = Br.ReadInt32
            For ZeiAnz = 0 To Anzbo - 1
                DGVScoreZet.Rows.Add(Br.ReadString, Br.ReadInt32, Br.ReadInt32, Br.ReadString, Br.ReadInt32, Br.ReadInt32, Br.ReadString)
            Next ZeiAnz
            Br.Close()

            Dim SpaVol As Integer = 0 'Spalte Volltändig
            Dim SpaLeer As Integer = 0 'Spalte Fehlende Paare

            For x = 0 To DGVScoreZet.RowCount - 2
                If DGVScoreZet.Rows(x).Cells(3).Value = Nothing Or DGVScoreZet.Rows(x).Cells(3).Value = "leer" Then
                Else
                    SpaVol = SpaVol + 1 ' Spalte zählt die vollständigen Paare.
                End If
            Next

            ' And binds tighter than Or, so this is "nothing filled" or "exactly one filled while
            ' the missing-player box on frmIndividual is not empty". SpaLeer stays 0 throughout, so
            ' only SpaVol decides.
            If SpaVol + SpaLeer = 0 Or SpaVol + SpaLeer = 1 And My.Forms.frmIndividual.TBFehlPaar.Text <> Nothing Then ' => Alles leer
                PanBoards.Controls.Item(BrNr - 1).BackColor = DarkOrange 'orange
            ElseIf SpaVol > 0 And SpaVol + SpaLeer < DGVScoreZet.RowCount - 1 Then
                PanBoards.Controls.Item(BrNr - 1).BackColor = LightSkyBlue 'Hellblau' nur teilweise EingeTeilnehmer sind vorhanden.
            Else
                PanBoards.Controls.Item(BrNr - 1).BackColor = White    'alle Zeile sind einzeln bearbeitet
            End If
            DGVScoreZet.Rows.Clear()
        Next BrNr
    End Sub

    Private Sub DGVScoreZet_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVScoreZet.CellMouseClick
        ZN = e.RowIndex

        ' markierte Zeilen nicht einfärben
        For markZ As Integer = 0 To DGVScoreZet.RowCount - 1 : DGVScoreZet.Rows(markZ).Selected = False : Next markZ
        ' angeklickte Zeile markieren
        DGVScoreZet.Rows(ZN).Selected = True

        TBSpN.Text = DGVScoreZet.Rows(ZN).Cells(1).Value
        TBSpS.Text = DGVScoreZet.Rows(ZN).Cells(2).Value
        TBSpO.Text = DGVScoreZet.Rows(ZN).Cells(4).Value
        TBSpW.Text = DGVScoreZet.Rows(ZN).Cells(5).Value
        TBScoNS.Text = DGVScoreZet.Rows(ZN).Cells(3).Value

        ' ZN is 0-based; the label shows the 1-based row number.
        lblZeilNr.Text = ZN + 1

        TBScoNS.Focus() ' Cursor auf die zu bearbeitende Spalte ScoNS setzen.

    End Sub


End Class
