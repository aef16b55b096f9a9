' Loads a finished pair tournament's results into the program. It first reads the first-round
' seating from the tournament database to put player names and member IDs into the winners' list
' grid, saving that grid to Siegerliste.bri and Startpaare.bri. Then, for each board file, it
' loads the stored score rows, looks up each table's direction, contract and result in the
' database, and writes the evaluated score back into the grid. The helpers pass data through
' shared form fields such as conn, st, Br, Bw, erg, erge, erge1 and the ergeb fields instead of
' parameters, so the order in which they run matters.
Imports System.IO

Partial Public Class frmBridgematePaar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing but warn and refocus while TBTurNam is empty, because every file and database
    ''' path below is built from that name.
    ''' </summary>
    Private Sub BtmScoreErgebnisse_Click(sender As Object, e As EventArgs) Handles BtmScoreErgebnisse.Click
        Dim BoardNr As Integer
        If TBTurNam.Text = Nothing Then
            MsgBox("Es ist kein Turniername vorhanden!", MsgBoxStyle.Critical)
            TBTurNam.Focus()
        Else
            SiegerlistenErsterstellung()
            StartpaareAusDerDatenbankAuslesen()
            cbx = 0
            Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
            ' Counts board files by name: anything containing "htm" and a bare "Board" are
            ' skipped, and every other name starting with "Board" counts. A folder with
            ' Board1.bri, Board2.bri, Board and Liste.html gives cbx = 2.
            For Each Datei As FileInfo In Diro.GetFiles()
                If Datei.Name.EndsWith(".html") Then
                ElseIf InStr(Datei.Name, "htm") <> 0 Then
                ElseIf Datei.Name.StartsWith("Board") And Datei.Name.Length = 5 Then
                ElseIf Datei.Name.StartsWith("Board") Then
                    cbx += 1
                End If
            Next
            ' Board numbers run 1 to cbx. Each pass puts the number in bbx, which
            ' ScoresInDieBoardsUebertragen reads, and in SichBo as text before BoardGemNrSichern
            ' runs.
            For BoardNr = 1 To cbx
                bbx = BoardNr
                ScoresInDieBoardsUebertragen()
                SichBo = CStr(BoardNr)
                BoardGemNrSichern()
            Next
            ' Hands the table count and the TBxFach value to frmPaarturnier, then opens the
            ' scoring form and closes this one.
            My.Forms.frmPaarturnier.StaPa = 0
            StaPa = 1
            My.Forms.frmPaarturnier.TBAnzTisch.Text = TBAnzTisch.Text
            My.Forms.frmPaarturnier.TBxFach.Text = TBxFach.Text
            My.Forms.frmScoren.Show()
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Siegerliste.bri holds an Int32 row count, then 14 strings per row for columns 0 to 13. The
    ''' last grid row is left out of both the count and the data.
    ''' </summary>
    Public Sub SiegerlisteSichern()
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Siegerliste.bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        Bw.Write(DGVSiegliste.RowCount - 1)
        Dim Zeile, Spalte As Integer
        For Zeile = 0 To DGVSiegliste.RowCount - 2
            For Spalte = 0 To 13
                ' An empty cell is written as "leer" because BinaryWriter cannot write a null
                ' string. The cell is reset to Nothing right after writing, so the grid is left as
                ' it was.
                If DGVSiegliste.Rows(Zeile).Cells(Spalte).Value = Nothing Then DGVSiegliste.Rows(Zeile).Cells(Spalte).Value = "leer"
                Bw.Write(CStr(DGVSiegliste.Rows(Zeile).Cells(Spalte).Value))
                If CStr(DGVSiegliste.Rows(Zeile).Cells(Spalte).Value) = "leer" Then DGVSiegliste.Rows(Zeile).Cells(Spalte).Value = Nothing
            Next
        Next
        Bw.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds DGVScoreZet from Board&lt;bbx&gt;.bri, then fills column 2 of every row with the
    ''' score worked out from that row's database entry.
    ''' </summary>
    Public Sub ScoresInDieBoardsUebertragen()
        abx = bbx
        DGVScoreZet.Rows.Clear()
        Dim Anzahl, Zeile, Spalte, PaarNS, PaarOW As Integer
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Board" & abx & ".bri", FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        ' The row layout must match the writer exactly: string, Int32, string, Int32, string for
        ' columns 0 to 4. Column 1 is the NS pair and column 3 the EW pair, and "leer" is read
        ' back as Nothing.
        Anzahl = Br.ReadInt32()
        For Zeile = 0 To Anzahl - 1
            DGVScoreZet.Rows.Add()
            For Spalte = 0 To 4
                If Spalte = 1 Or Spalte = 3 Then
                    DGVScoreZet.Rows(Zeile).Cells(Spalte).Value = Br.ReadInt32()
                Else
                    pruf = Br.ReadString()
                    If pruf = "leer" Then pruf = Nothing
                    DGVScoreZet.Rows(Zeile).Cells(Spalte).Value = pruf
                End If
            Next
        Next
        Br.Close()
        ' One connection to the tournament's .bws database is opened lazily on the first row and
        ' closed after the last.
        conn = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & LW & "Alles Bridge 2.0\Datenbank\" & TBTurNam.Text & ".bws")
        For Zeile = 0 To Anzahl - 1
            ' abx is set to bbx again on every row, so the board parameter is always the current
            ' board whatever abx held before.
            abx = bbx
            PaarNS = CInt(DGVScoreZet.Rows(Zeile).Cells(1).Value)
            PaarOW = CInt(DGVScoreZet.Rows(Zeile).Cells(3).Value)
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' OleDb parameters are positional, so the three AddWithValue calls must follow the
            ' order board, NS pair, EW pair of the placeholders. The same holds for the two
            ' queries below.
            Using cmdRichtung As New OleDb.OleDbCommand("SELECT [NS/EW]  FROM [ReceivedData] WHERE [Board]= ? AND [PairNS] = ? AND [PairEW] = ? ", conn)
                With cmdRichtung.Parameters
                    .AddWithValue("?", abx)
                    .AddWithValue("?", PaarNS)
                    .AddWithValue("?", PaarOW)
                End With
                erg = CStr(cmdRichtung.ExecuteScalar())
                cmdRichtung.Dispose()
            End Using
            Using cmdKontrakt As New OleDb.OleDbCommand("SELECT [Contract]  FROM [ReceivedData] WHERE [Board]= ? AND [PairNS] = ? AND [PairEW] = ? ", conn)
                With cmdKontrakt.Parameters
                    .AddWithValue("?", abx)
                    .AddWithValue("?", PaarNS)
                    .AddWithValue("?", PaarOW)
                End With
                erge = CStr(cmdKontrakt.ExecuteScalar())
                cmdKontrakt.Dispose()
            End Using
            Using cmdErgebnis As New OleDb.OleDbCommand("SELECT [Result]  FROM [ReceivedData] WHERE [Board]= ? AND [PairNS] = ? AND [PairEW] = ? ", conn)
                With cmdErgebnis.Parameters
                    .AddWithValue("?", abx)
                    .AddWithValue("?", PaarNS)
                    .AddWithValue("?", PaarOW)
                End With
                erge1 = CStr(cmdErgebnis.ExecuteScalar())
                cmdErgebnis.Dispose()
            End Using
            ' DasErgebnisAuswerten is called only after erg, erge and erge1 hold this row's
            ' direction, contract and result, and its ScNS becomes the row's score.
            DasErgebnisAuswerten()
            DGVScoreZet.Rows(Zeile).Cells(2).Value = ScNS
        Next
        conn.Close()
    End Sub

    ''' <summary>
    ''' For every section and table, reads the four player names and the round-1 pair numbers, then
    ''' writes the names and member IDs into the matching winners' list rows. Finally it saves the
    ''' list and the start list.
    ''' </summary>
    Public Sub StartpaareAusDerDatenbankAuslesen()
        Dim Tisch, Zeile, SektionNr, Sektion As Integer
        conn = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & LW & "Alles Bridge 2.0\Datenbank\" & TBTurNam.Text & ".bws")
        If conn.State = ConnectionState.Closed Then conn.Open()
        ' The call with bf = 1 supplies the section count in Pruf1(1). Each per-section call then
        ' supplies that section's table count in pruf3(1).
        bf = 1
        NurTurnierdatenAuslesen()
        For Sektion = 1 To CInt(Pruf1(1))
            SektionNr = Sektion
            bf = Sektion
            NurTurnierdatenAuslesen()
            For Tisch = 1 To CInt(pruf3(1))
                ' Only rows with Updated = "0" are read. The four lookups leave North in erge1,
                ' South in erge, East in erg and West in erg1.
                Using cmdNord As New OleDb.OleDbCommand("SELECT [Name] FROM [PlayerNumbers] WHERE [Section]= ? AND [Table]= ?  AND [Direction] = ? AND [Updated] = ?", conn)
                    With cmdNord.Parameters
                        .AddWithValue("?", SektionNr)
                        .AddWithValue("?", Tisch)
                        .AddWithValue("?", "N")
                        .AddWithValue("?", "0")
                    End With
                    erge1 = CStr(cmdNord.ExecuteScalar())
                    cmdNord.Dispose()
                End Using
                Using cmdSued As New OleDb.OleDbCommand("SELECT [Name] FROM [PlayerNumbers] WHERE [Section] = ? AND [Table]= ?  AND [Direction] = ? AND [Updated] = ?", conn)
                    With cmdSued.Parameters
                        .AddWithValue("?", SektionNr)
                        .AddWithValue("?", Tisch)
                        .AddWithValue("?", "S")
                        .AddWithValue("?", "0")
                    End With
                    erge = CStr(cmdSued.ExecuteScalar())
                    cmdSued.Dispose()
                End Using
                Using cmdOst As New OleDb.OleDbCommand("SELECT [Name] FROM [PlayerNumbers] WHERE [Section] = ? AND [Table]= ?  AND [Direction] = ? AND [Updated] = ?", conn)
                    With cmdOst.Parameters
                        .AddWithValue("?", SektionNr)
                        .AddWithValue("?", Tisch)
                        .AddWithValue("?", "E")
                        .AddWithValue("?", "0")
                    End With
                    erg = CStr(cmdOst.ExecuteScalar())
                    cmdOst.Dispose()
                End Using
                Using cmdWest As New OleDb.OleDbCommand("SELECT [Name] FROM [PlayerNumbers] WHERE [Section] = ? AND [Table]= ?  AND [Direction] = ? AND [Updated] = ? ", conn)
                    With cmdWest.Parameters
                        .AddWithValue("?", SektionNr)
                        .AddWithValue("?", Tisch)
                        .AddWithValue("?", "W")
                        .AddWithValue("?", "0")
                    End With
                    erg1 = CStr(cmdWest.ExecuteScalar())
                    cmdWest.Dispose()
                End Using
                ' Pair numbers come from round 1 only, which is the seating used for the names
                ' above.
                Using cmdPaarNS As New OleDb.OleDbCommand("SELECT [NSPair] FROM [RoundData] WHERE [Table]= ?  AND [Round] = ? AND [Section] = ? ", conn)
                    With cmdPaarNS.Parameters
                        .AddWithValue("?", Tisch)
                        .AddWithValue("?", 1)
                        .AddWithValue("?", SektionNr)
                    End With
                    erg2 = CStr(cmdPaarNS.ExecuteScalar())
                    cmdPaarNS.Dispose()
                End Using
                Using cmdPaarOW As New OleDb.OleDbCommand("SELECT [EWPair] FROM [RoundData] WHERE [Table]= ?  AND [Round] = ? AND [Section] = ? ", conn)
                    With cmdPaarOW.Parameters
                        .AddWithValue("?", Tisch)
                        .AddWithValue("?", 1)
                        .AddWithValue("?", SektionNr)
                    End With
                    erg3 = CStr(cmdPaarOW.ExecuteScalar())
                    cmdPaarOW.Dispose()
                End Using
                ' Matches on pair number alone and stops at the first row found, so with equal
                ' numbers only the upper row is filled. Column 2 gets the South name first, e.g.
                ' "A - B" for South A and North B.
                For Zeile = 0 To DGVSiegliste.RowCount - 1
                    If erg2 = DGVSiegliste.Rows(Zeile).Cells(1).Value Then
                        DGVSiegliste.Rows(Zeile).Cells(2).Value = erge & " - " & erge1
                        ' Must run while erge and erge1 still hold this table's NS names, since
                        ' the next table overwrites them.
                        NamenInDBVIDWandelnNS()
                        DGVSiegliste.Rows(Zeile).Cells(8).Value = ergeb2
                        DGVSiegliste.Rows(Zeile).Cells(9).Value = ergeb3
                        Exit For
                    End If
                Next
                For Zeile = 0 To DGVSiegliste.RowCount - 1
                    If erg3 = DGVSiegliste.Rows(Zeile).Cells(1).Value Then
                        DGVSiegliste.Rows(Zeile).Cells(2).Value = erg & " - " & erg1
                        NamenInDBVIDWandelnOW()
                        DGVSiegliste.Rows(Zeile).Cells(8).Value = ergeb4
                        DGVSiegliste.Rows(Zeile).Cells(9).Value = ergeb5
                        Exit For
                    End If
                Next
            Next
        Next
        ' Both files are written only once every section has been filled in.
        conn.Close()
        SiegerlisteSichern()
        StartlisteErstellen()
    End Sub

    ''' <summary>
    ''' Finds the member IDs for the NS pair: ergeb2 for the South name in erge and ergeb3 for the
    ''' North name in erge1. Each is taken from column 4 of the first DGVTurMGlied row whose column
    ''' 2 matches.
    ''' </summary>
    Public Sub NamenInDBVIDWandelnNS()
        Dim Zeile As Integer
        ergeb2 = Nothing
        ergeb3 = Nothing
        For Zeile = 0 To DGVTurMGlied.RowCount - 1
            ' Mid(erge, 6) drops the first five characters of the name before comparing, so a
            ' ten-character entry is matched on its last five. If no member row matches, ergeb2
            ' stays empty.
            If DGVTurMGlied.Rows(Zeile).Cells(2).Value = Mid(erge, 6) Then
                ergeb2 = CStr(DGVTurMGlied.Rows(Zeile).Cells(4).Value)
                Exit For
            End If
        Next
        For Zeile = 0 To DGVTurMGlied.RowCount - 1
            If DGVTurMGlied.Rows(Zeile).Cells(2).Value = Mid(erge1, 6) Then
                ergeb3 = CStr(DGVTurMGlied.Rows(Zeile).Cells(4).Value)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same lookup for the EW pair, with the same trimming of the name: ergeb4 comes from the East
    ''' name in erg and ergeb5 from the West name in erg1, and each stays Nothing when no member
    ''' matches.
    ''' </summary>
    Public Sub NamenInDBVIDWandelnOW()
        Dim Zeile As Integer
        ergeb4 = Nothing
        ergeb5 = Nothing
        For Zeile = 0 To DGVTurMGlied.RowCount - 1
            If DGVTurMGlied.Rows(Zeile).Cells(2).Value = Mid(erg, 6) Then
                ergeb4 = CStr(DGVTurMGlied.Rows(Zeile).Cells(4).Value)
                Exit For
            End If
        Next
        For Zeile = 0 To DGVTurMGlied.RowCount - 1
            If DGVTurMGlied.Rows(Zeile).Cells(2).Value = Mid(erg1, 6) Then
                ergeb5 = CStr(DGVTurMGlied.Rows(Zeile).Cells(4).Value)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Startpaare.bri holds an Int32 row count, then four strings per row from columns 1, 2, 8 and
    ''' 9: the pair number, the names and the two member IDs.
    ''' </summary>
    Public Sub StartlisteErstellen()
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Startpaare.bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        Bw.Write(DGVSiegliste.RowCount - 1)
        Dim Zeile As Integer
        For Zeile = 0 To DGVSiegliste.RowCount - 2
            ' Unlike SiegerlisteSichern, a cell filled with "leer" here keeps that text in the
            ' grid after writing.
            If DGVSiegliste.Rows(Zeile).Cells(1).Value = Nothing Then DGVSiegliste.Rows(Zeile).Cells(1).Value = "leer"
            Bw.Write(CStr(DGVSiegliste.Rows(Zeile).Cells(1).Value))
            If DGVSiegliste.Rows(Zeile).Cells(2).Value = Nothing Then DGVSiegliste.Rows(Zeile).Cells(2).Value = "leer"
            Bw.Write(CStr(DGVSiegliste.Rows(Zeile).Cells(2).Value))
            If DGVSiegliste.Rows(Zeile).Cells(8).Value = Nothing Then DGVSiegliste.Rows(Zeile).Cells(8).Value = "leer"
            Bw.Write(CStr(DGVSiegliste.Rows(Zeile).Cells(8).Value))
            If DGVSiegliste.Rows(Zeile).Cells(9).Value = Nothing Then DGVSiegliste.Rows(Zeile).Cells(9).Value = "leer"
            Bw.Write(CStr(DGVSiegliste.Rows(Zeile).Cells(9).Value))
        Next
        Bw.Close()
    End Sub
End Class
