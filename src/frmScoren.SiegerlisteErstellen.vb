Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each unmarked result row of DGVScoreZet is compared with every other unmarked row. A higher
    ''' column 2 value earns NS 2 matchpoints, an equal one gives each side 1, and a lower one gives
    ''' EW 2; the NS total goes to column 0 and the EW total to column 4. Example: 420, 420 and -100
    ''' give the first two rows 3/1 and the last 0/4.
    ''' </summary>
    Public Sub MatchPunktScoren()
        MPNS = 0
        MPOW = 0
        Dim i1 As Integer
        Dim i2 As Integer
        For i1 = 0 To DGVScoreZet.RowCount - 2
            ' Rows marked "Paar fehlt", "§", "&" or "%" are neither scored nor written, so their
            ' columns 0 and 4 keep their old values. InStr returns positions, and Or on them is
            ' nonzero when any marker is found.
            If InStr(DGVScoreZet.Rows(i1).Cells(2).Value, "Paar fehlt") Or InStr(DGVScoreZet.Rows(i1).Cells(2).Value, "§") Or InStr(DGVScoreZet.Rows(i1).Cells(2).Value, "&") Or InStr(DGVScoreZet.Rows(i1).Cells(2).Value, "%") Then GoTo IstHier
            i2 = i1 + 1
            ' The two statements after Then run only on wrap-around. When i1 is the last row, i2
            ' restarts at 0, and if that is i1 itself (a single row) the row goes straight to Ende
            ' with 0 and 0.
            If i2 > (DGVScoreZet.RowCount - 2) Then i2 = 0 : If i2 = i1 Then GoTo Ende
' Marked rows are also skipped as opponents, so they add to no other row's matchpoints.
Anfang:     If InStr(DGVScoreZet.Rows(i2).Cells(2).Value, "Paar fehlt") Or InStr(DGVScoreZet.Rows(i2).Cells(2).Value, "§") Or InStr(DGVScoreZet.Rows(i2).Cells(2).Value, "&") Or InStr(DGVScoreZet.Rows(i2).Cells(2).Value, "%") Then GoTo Rundlaeufig
            ' Val reads only the leading number of column 2, ignoring leading blanks.
            If Val(DGVScoreZet.Rows(i1).Cells(2).Value) > Val(DGVScoreZet.Rows(i2).Cells(2).Value) Then MPNS = MPNS + 2 : GoTo Rundlaeufig
            If Val(DGVScoreZet.Rows(i1).Cells(2).Value) = Val(DGVScoreZet.Rows(i2).Cells(2).Value) Then MPNS = MPNS + 1 : MPOW = MPOW + 1 : GoTo Rundlaeufig
            MPOW = MPOW + 2
Rundlaeufig:
            ' i2 walks cyclically from i1 + 1 round to just before i1, so it visits each other row
            ' once.
            i2 = i2 + 1
            If i2 > (DGVScoreZet.RowCount - 2) Then i2 = 0
            If i2 <> i1 Then GoTo Anfang
Ende:
            DGVScoreZet.Rows(i1).Cells(0).Value = Math.Round(MPNS * 1, 1)
            DGVScoreZet.Rows(i1).Cells(4).Value = Math.Round(MPOW * 1, 1)
            ' The counters must be zero before the next row starts adding up.
            MPNS = 0
            MPOW = 0
IstHier:
        Next
    End Sub
    ''' <summary>
    ''' Toggles the "§" exclusion mark on each row of DGVScoErsZet not marked "Paar fehlt", "&amp;"
    ''' or "%", then scores the unmarked rows the same way as MatchPunktScoren. Example: "420"
    ''' becomes "§420" and drops out; "§420" becomes " 420" and is scored again, because Val ignores
    ''' the leading blank.
    ''' </summary>
    Public Sub ErsatzScoreZettelScoren()
        MPNS = 0
        MPOW = 0
        Dim i1 As Integer
        Dim i2 As Integer
        For i1 = 0 To DGVScoErsZet.RowCount - 2
            If InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "§") Then : DGVScoErsZet.Rows(i1).Cells(2).Value = Replace(DGVScoErsZet.Rows(i1).Cells(2).Value, "§", " ") : GoTo IstReingepfuscht : End If
            If InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "Paar fehlt") Or InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "&") Or _
            InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "%") Then GoTo IstReingepfuscht
            ' Trimming first puts the "§" directly before the value.
            DGVScoErsZet.Rows(i1).Cells(2).Value = "§" & Trim(DGVScoErsZet.Rows(i1).Cells(2).Value)
IstReingepfuscht:
        Next
        ' Rows that were just given "§" are skipped here and keep their previous columns 0 and 4.
        For i1 = 0 To DGVScoErsZet.RowCount - 2
            If InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "Paar fehlt") Or InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "§") Or InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "&") Or InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "%") Then GoTo IstHier
            i2 = i1 + 1
            If i2 > (DGVScoErsZet.RowCount - 2) Then i2 = 0 : If i2 = i1 Then GoTo Ende
Anfang:     If InStr(DGVScoErsZet.Rows(i2).Cells(2).Value, "Paar fehlt") Or InStr(DGVScoErsZet.Rows(i2).Cells(2).Value, "&") Or InStr(DGVScoErsZet.Rows(i2).Cells(2).Value, "§") Or InStr(DGVScoErsZet.Rows(i2).Cells(2).Value, "%") Then GoTo Rundlaeufig
            If Val(DGVScoErsZet.Rows(i1).Cells(2).Value) > Val(DGVScoErsZet.Rows(i2).Cells(2).Value) Then MPNS = MPNS + 2 : GoTo Rundlaeufig
            If Val(DGVScoErsZet.Rows(i1).Cells(2).Value) = Val(DGVScoErsZet.Rows(i2).Cells(2).Value) Then MPNS = MPNS + 1 : MPOW = MPOW + 1 : GoTo Rundlaeufig
            MPOW = MPOW + 2
Rundlaeufig:
            i2 = i2 + 1
            If i2 > (DGVScoErsZet.RowCount - 2) Then i2 = 0
            If i2 <> i1 Then GoTo Anfang
Ende:
            DGVScoErsZet.Rows(i1).Cells(0).Value = Math.Round(MPNS * 1, 1)
            DGVScoErsZet.Rows(i1).Cells(4).Value = Math.Round(MPOW * 1, 1)
            MPNS = 0
            MPOW = 0
IstHier:
        Next
    End Sub

    ''' <summary>
    ''' Rewrites the string feld for HTML, turning ö, Ö, ä, Ä, ü, Ü, é and ß into named entities. No
    ''' replacement produces a character that a later line replaces again.
    ''' </summary>
    Sub UmlauteFuerHtmlErsetzen()
        If InStr(feld, "ö") Then feld = feld.Replace("ö", "&ouml;")
        If InStr(feld, "Ö") Then feld = feld.Replace("Ö", "&Ouml;")
        If InStr(feld, "ä") Then feld = feld.Replace("ä", "&auml;")
        If InStr(feld, "Ä") Then feld = feld.Replace("Ä", "&Auml;")
        If InStr(feld, "ü") Then feld = feld.Replace("ü", "&uuml;")
        If InStr(feld, "Ü") Then feld = feld.Replace("Ü", "&Uuml;")
        If InStr(feld, "é") Then feld = feld.Replace("é", "&eacute;")
        If InStr(feld, "ß") Then feld = feld.Replace("ß", "&szlig;")
    End Sub

    ''' <summary>
    ''' Counts the boards whose control in PanBoards is white (finished), shows the count in
    ''' lblSiegStand and stores it in Bozaehl. BtmBoAbLeg turns red once the count reaches GesBoard
    ''' and is dark slate grey before that.
    ''' </summary>
    Sub FertigeBoardsZaehlen()
        Dim gespBo As Integer = 0
        For x As Integer = 0 To PanBoards.Controls.Count - 1
            If PanBoards.Controls.Item(x).BackColor = Color.White Then gespBo += 1
        Next

        If gespBo < GesBoard Then
            lblSiegStand.Text = "Siegerliste nach  " & gespBo & "  Boards"
            BtmBoAbLeg.BackColor = Color.DarkSlateGray : BtmBoAbLeg.ForeColor = Color.White
            Bozaehl = gespBo
        Else
            lblSiegStand.Text = "Siegerliste nach  " & gespBo & "  Boards"
            BtmBoAbLeg.BackColor = Color.Red : BtmBoAbLeg.ForeColor = Color.White
            Bozaehl = gespBo
        End If
    End Sub

    Sub SiegerlisteSortMitRang()

        'Sortiert die Siegerliste "Absteigend" nach Gesamtpunkte (Ges-P)
        DGVSiegliste.Sort(New ZahlenspalteAbsteigend(5))

        'vergibt nach dem Sortieren Rangnummern in die Siegerliste
        For RangNr = 0 To DGVSiegliste.RowCount - 1
            ' The rank is the row position plus one with a dot, so equal totals still get distinct
            ' consecutive ranks such as "1." and "2.".
            DGVSiegliste.Rows(RangNr).Cells(0).Value = RangNr + 1 & "."
            DGVSiegliste.Rows(RangNr).Selected = False
        Next RangNr
    End Sub

    Public Sub SiegerlisteSichern()
        ' Writes Siegerliste.bri in the tournament folder: an Int32 row count that leaves out the
        ' final grid row, then 14 strings per row for columns 0 to 13.
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Siegerliste.bri", IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
        Bw = New IO.BinaryWriter(st)
        Bw.Write(DGVSiegliste.RowCount - 1)
        Dim Zeile, Spalte As Integer
        For Zeile = 0 To DGVSiegliste.RowCount - 2
            For Spalte = 0 To 13
                ' BinaryWriter cannot write a null string, so an empty cell is written as "leer"
                ' and set back to Nothing right after, leaving the grid unchanged.
                If DGVSiegliste.Rows(Zeile).Cells(Spalte).Value = Nothing Then DGVSiegliste.Rows(Zeile).Cells(Spalte).Value = "leer"
                Bw.Write(CStr(DGVSiegliste.Rows(Zeile).Cells(Spalte).Value))
                If CStr(DGVSiegliste.Rows(Zeile).Cells(Spalte).Value) = "leer" Then DGVSiegliste.Rows(Zeile).Cells(Spalte).Value = Nothing
            Next
        Next
        Bw.Close()
    End Sub

    Public Sub BoardGemNrSichern()
        Dim s, z As Integer
        ' Layout: an Int32 count, then per row String, Int32, String, Int32, String for columns 0
        ' to 4. BoardEinlesen and SiegerlisteMitFertigenBoardsErstellen read the file in this same
        ' order.
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Board" & SichBo & ".bri", IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
        Bw = New IO.BinaryWriter(st)
        Bw.Write(DGVScoreZet.RowCount - 1)

        For z = 0 To DGVScoreZet.RowCount - 2
            For s = 0 To 4
                If s = 1 Or s = 3 Then
                    ' The pair numbers go in as Int32, whichever type the cell holds (the
                    ' entry boxes put text there).
                    Bw.Write(CInt(DGVScoreZet.Rows(z).Cells(s).Value))
                Else
                    If DGVScoreZet.Rows(z).Cells(s).Value = Nothing Then
                        DGVScoreZet.Rows(z).Cells(s).Value = "leer"
                    End If
                    Bw.Write(CStr(DGVScoreZet.Rows(z).Cells(s).Value))
                    If CStr(DGVScoreZet.Rows(z).Cells(s).Value) = "leer" Then DGVScoreZet.Rows(z).Cells(s).Value = Nothing
                End If
            Next
        Next
        Bw.Close()
    End Sub

    ''' <summary>
    ''' Reads Board(SichBo).bri of the tournament into DGVScoreZet: Int32 n, then n rows of String,
    ''' Int32, String, Int32, String; "leer" is an empty cell.
    ''' </summary>
    Public Sub BoardEinlesen()
        ' FileMode.Open throws when the board file does not exist.
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Board" & SichBo & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
        Br = New IO.BinaryReader(st)
        Dim zv, ts, za As Integer
        zv = Br.ReadInt32
        For za = 0 To zv - 1
            ' Arguments are evaluated left to right, so the reads follow the written column order.
            ' The rows are addressed by za below, which matches the added rows only if the grid
            ' held no data rows before.
            DGVScoreZet.Rows.Add(Br.ReadString, Br.ReadInt32, Br.ReadString, Br.ReadInt32, Br.ReadString)
            ' Steps 0, 2 and 4 cover the string columns; the Int32 pair columns never hold "leer".
            For ts = 0 To 4 Step 2
                If DGVScoreZet.Rows(za).Cells(ts).Value = "leer" Then DGVScoreZet.Rows(za).Cells(ts).Value = Nothing
            Next
            ' Marked scores and "0" are centred, scores containing "-" are right-aligned, and
            ' other non-empty scores are left-aligned.
            If InStr(DGVScoreZet.Rows(za).Cells(2).Value, "§") Or InStr(DGVScoreZet.Rows(za).Cells(2).Value, "%") Or InStr(DGVScoreZet.Rows(za).Cells(2).Value, "&") Or Trim(DGVScoreZet.Rows(za).Cells(2).Value) = "0" Then
                DGVScoreZet.Rows(za).Cells(2).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            ElseIf InStr(DGVScoreZet.Rows(za).Cells(2).Value, "-") Then
                DGVScoreZet.Rows(za).Cells(2).Style.Alignment = DataGridViewContentAlignment.MiddleRight
            ElseIf DGVScoreZet.Rows(za).Cells(2).Value <> Nothing Then
                DGVScoreZet.Rows(za).Cells(2).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
        Next
        Br.Close()

        For za = 0 To DGVScoreZet.RowCount - 1
            DGVScoreZet.Rows(za).Selected = False
        Next
        NullMPPruefen()
    End Sub

    ''' <summary>
    ''' Builds the ranking from the finished (white) boards: each pair's matchpoints into "Punkte",
    ''' for pairs marked in "Aussetz" the upgrade of the boards they did not play into "Aufw.", then
    ''' "Ges-P" with the special points ("SoPkt") and "%" of the summed tops of the boards the pair played
    ''' (in a Howell: of all finished boards; a raised pair's top is raised with its points).
    ''' </summary>
    Sub SiegerlisteMitFertigenBoardsErstellen()
        Dim Anzbo, Top, x, i, gespBo As Integer
        Dim B() As String
        ' Indexed like the grid rows. AnzGesp counts the boards each pair actually played, and
        ' TopGesp sums the tops of those boards.
        Dim AnzGesp(DGVSiegliste.RowCount - 1) As Integer
        Dim TopGesp(DGVSiegliste.RowCount - 1) As Decimal
        Dim GesP As Decimal

        ' Columns 3 to 6 are cleared so each call rebuilds the totals from scratch.
        For i = 0 To DGVSiegliste.RowCount - 1
            DGVSiegliste.Rows(i).Cells(3).Value = Nothing
            DGVSiegliste.Rows(i).Cells(4).Value = Nothing
            DGVSiegliste.Rows(i).Cells(5).Value = Nothing
            DGVSiegliste.Rows(i).Cells(6).Value = Nothing
        Next

        For BrNr = 1 To GesBoard
            ' Nur die fertigen (weißen) Boards zählen
            If PanBoards.Controls.Item(BrNr - 1).BackColor = Color.White Then
                st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Board" & BrNr & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
                Br = New IO.BinaryReader(st)
                Anzbo = Br.ReadInt32
                ' Top of a board: 2 points for each other result
                Top += (Anzbo - 1) * 2
                For x = 0 To Anzbo - 1
                    ' B is a String array, so the Int32 pair numbers are held as text and turned
                    ' back into numbers by CInt below.
                    B = {Br.ReadString, Br.ReadInt32, Br.ReadString, Br.ReadInt32, Br.ReadString}
                    ' An empty matchpoint cell becomes Nothing, which CDec turns into 0.
                    If B(0) = "leer" Then B(0) = Nothing
                    If B(4) = "leer" Then B(4) = Nothing
                    For i = 0 To DGVSiegliste.RowCount - 2
                        ' The pair number in column 1 of the ranking is matched against the NS
                        ' pair B(1); the next loop matches the EW pair B(3) the same way.
                        If CInt(B(1)) = DGVSiegliste.Rows(i).Cells(1).Value Then
                            DGVSiegliste.Rows(i).Cells(3).Value += CDec(B(0))
                            ' A "Paar fehlt" result still adds its points but counts as no played
                            ' board and adds nothing to the pair's top. Example: a board with 7
                            ' results adds 12 to Top and to TopGesp of each pair that played it.
                            If InStr(B(2), "Paar fehlt") = 0 Then AnzGesp(i) += 1 : TopGesp(i) += (Anzbo - 1) * 2
                            Exit For
                        End If
                    Next i
                    For i = 0 To DGVSiegliste.RowCount - 2
                        If CInt(B(3)) = DGVSiegliste.Rows(i).Cells(1).Value Then
                            DGVSiegliste.Rows(i).Cells(3).Value += CDec(B(4))
                            If InStr(B(2), "Paar fehlt") = 0 Then AnzGesp(i) += 1 : TopGesp(i) += (Anzbo - 1) * 2
                            Exit For
                        End If
                    Next i
                Next x
                Br.Close()
                ' gespBo counts the finished boards and is used as Voll in a Howell.
                gespBo += 1
            End If
        Next BrNr

        ' The boards a pair without a sit-out played: in a Howell all finished boards, in a Mitchell
        ' the most any pair played (fewer than all when it has fewer rounds than tables)
        Dim Voll As Integer = If(RBHo, gespBo, AnzGesp.Max())
        For i = 0 To DGVSiegliste.RowCount - 2
            GesP = CDec(DGVSiegliste.Rows(i).Cells(3).Value)
            ' Aufwertung: a pair that sat out is raised to those boards, and its top with it
            If DGVSiegliste.Rows(i).Cells(10).Value <> Nothing And AnzGesp(i) > 0 And AnzGesp(i) < Voll Then
                DGVSiegliste.Rows(i).Cells(4).Value = Math.Round(GesP * Voll / AnzGesp(i) - GesP, 1)
                ' The rounded upgrade is added, so Ges-P agrees with the "Aufw." value shown.
                GesP += DGVSiegliste.Rows(i).Cells(4).Value
                TopGesp(i) = TopGesp(i) * Voll / AnzGesp(i)
            End If
            If RBHo Then TopGesp(i) = Top
            ' Special points are added after the upgrade, so they are never scaled.
            If DGVSiegliste.Rows(i).Cells(11).Value <> Nothing Then GesP += CDec(DGVSiegliste.Rows(i).Cells(11).Value)
            DGVSiegliste.Rows(i).Cells(5).Value = Math.Round(GesP, 1)
            ' Example: 53.3 * 100 / 96 gives 55.52. A zero top leaves the cleared cell empty.
            If TopGesp(i) > 0 Then DGVSiegliste.Rows(i).Cells(6).Value = Math.Round(GesP * 100 / TopGesp(i), 2)
        Next
    End Sub
End Class
