Partial Public Class frmBridgemate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads Board(bbx).bri of the tournament and puts the NS score of each row's result from the
    ''' devices (ReceivedData: declarer, contract, result) into column 2.
    ''' </summary>
    Public Sub ScoresInDieBoardsUebertragen()
        ' abx is the board number used for both the file name and the query parameter, so it must
        ' equal bbx before either is used.
        abx = bbx
        DGVScoreZet.Rows.Clear()
        Dim Anzahl, Zeile, Spalte, PaarNS, PaarOW As Integer
        ' FileMode.Open throws if Board<abx>.bri does not exist for this tournament.
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmPaarturnier.TBTurNam.Text & "\Board" & abx & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
        Br = New IO.BinaryReader(st)
        Anzahl = Br.ReadInt32()
        For Zeile = 0 To Anzahl - 1
            DGVScoreZet.Rows.Add()
            For Spalte = 0 To 4
                ' Columns 1 and 3 (NS and EW pair) are Int32 and the rest are strings, so this
                ' read order must match the order the board file was written in.
                If Spalte = 1 Or Spalte = 3 Then
                    DGVScoreZet.Rows(Zeile).Cells(Spalte).Value = Br.ReadInt32()
                Else
                    pruf = Br.ReadString()
                    ' "leer" is turned back into Nothing, the reverse of how empty cells are
                    ' written.
                    If pruf = "leer" Then pruf = Nothing
                    DGVScoreZet.Rows(Zeile).Cells(Spalte).Value = pruf
                End If
            Next
        Next
        Br.Close()
        ' The results database sits in the Datenbank folder, named after the tournament with
        ' extension .bws.
        conn = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & LW & "Alles Bridge 2.0\Datenbank\" & frmPaarturnier.TBTurNam.Text & ".bws")
        For Zeile = 0 To Anzahl - 1
            PaarNS = CInt(DGVScoreZet.Rows(Zeile).Cells(1).Value)
            PaarOW = CInt(DGVScoreZet.Rows(Zeile).Cells(3).Value)
            ' The connection is opened on the first row only and then reused for every query until
            ' it is closed after the loop.
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' OleDb binds ? placeholders by position, so the three values must be added in board,
            ' NS, EW order.
            Using cmdRichtung As New OleDb.OleDbCommand("SELECT [NS/EW]  FROM [ReceivedData] WHERE [Board]= ? AND [PairNS] = ? AND [PairEW] = ? ", conn)
                With cmdRichtung.Parameters
                    .AddWithValue("?", abx)
                    .AddWithValue("?", PaarNS)
                    .AddWithValue("?", PaarOW)
                End With
                ' When no row matches, ExecuteScalar returns Nothing, which CStr keeps as Nothing.
                erg = CStr(cmdRichtung.ExecuteScalar())
            End Using
            Using cmdKontrakt As New OleDb.OleDbCommand("SELECT [Contract]  FROM [ReceivedData] WHERE [Board]= ? AND [PairNS] = ? AND [PairEW] = ? ", conn)
                With cmdKontrakt.Parameters
                    .AddWithValue("?", abx)
                    .AddWithValue("?", PaarNS)
                    .AddWithValue("?", PaarOW)
                End With
                erge = CStr(cmdKontrakt.ExecuteScalar())
            End Using
            Using cmdErgebnis As New OleDb.OleDbCommand("SELECT [Result]  FROM [ReceivedData] WHERE [Board]= ? AND [PairNS] = ? AND [PairEW] = ? ", conn)
                With cmdErgebnis.Parameters
                    .AddWithValue("?", abx)
                    .AddWithValue("?", PaarNS)
                    .AddWithValue("?", PaarOW)
                End With
                erge1 = CStr(cmdErgebnis.ExecuteScalar())
            End Using
            ' A board not yet played at this table has no result and keeps its empty score.
            If erge <> Nothing Then
                ' Scored by frmBridgematePaar's routine, which reads the same devices' results.
                With frmBridgematePaar
                    ' These fields must be set before DasErgebnisAuswerten runs, because it takes
                    ' its input from them.
                    .bbx = bbx
                    .erg = erg
                    .erge = erge
                    .erge1 = erge1
                    .DasErgebnisAuswerten()
                    ' ScNS is read only after the evaluation call, so it holds this row's score.
                    DGVScoreZet.Rows(Zeile).Cells(2).Value = .ScNS
                End With
            End If
        Next
        conn.Close()
    End Sub


End Class
