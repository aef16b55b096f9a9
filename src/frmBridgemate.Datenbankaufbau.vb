' Builds the scoring database for the tournament chosen on frmPaarturnier, then starts the scoring
' program. On load the form reads the binary settings file of each section, Turnierdaten<n>.bri,
' through NurTurnierdatenAuslesen. That method fills the shared arrays Pruf1, pruf2, pruf3 and
' pruf4 and the FileInfo Dat, so every caller checks Dat.Exists before it uses them. Over one
' OleDb connection the load writes a Clients row, then for each section a Section row, one Tables
' row per table and the RoundData rows of the movement. The movement comes either from a prepared
' pair movement (TischlaufNachTischenSortiert) or is computed here as a Mitchell.
' MitgliederInDieDatenbank copies the member grid into PlayerNames of the same database file,
' which dfDat names.
Imports System.IO
Imports System.Data.OleDb

Partial Public Class frmBridgemate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does the whole build in one pass and in this order: client row, then each section's Section,
    ''' Tables and RoundData rows, and finally the start of the scoring program.
    ''' </summary>
    Private Sub frmBridgemate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LW is joined directly to folder names in every path below, so it has to end with a path
        ' separator.
        LW = frmStart.LW                                                        'Arbeitslaufwerk
        Dim Computer As String = My.Computer.Name                               'Computername feststellen
        Dim Zaehler, Zaehler2, Zeile, Sektion As Integer
        ' bf picks the number of the file that NurTurnierdatenAuslesen reads; here
        ' Turnierdaten1.bri, which is read before any connection exists.
        bf = 1                                                                  'zuerst auszulesende Datei festlegen
        NurTurnierdatenAuslesen()
        ' Without tournament data the message has been shown, and nothing is written.
        If Not Dat.Exists Then Exit Sub
        sect = Pruf1(0)                                                         'Anzahl der Sektionen herausfinden
        comp = Pruf1(0)                                                         'Anzahl der Computer gleich Anzahl der Sektionen
        dfDat = frmPaarturnier.TBTurNam.Text
        ' The database file carries the tournament name from TBTurNam and the extension .bws. Only
        ' INSERTs are sent, so the Clients, Section, Tables, RoundData and PlayerNames tables must
        ' already exist in it.
        conn = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & LW & "Alles Bridge 2.0\Datenbank\" & dfDat & ".bws")

        If conn.State = ConnectionState.Closed Then conn.Open()
        ' OleDb binds parameters by position and ignores their names, so in every INSERT in this
        ' file the order of the Add calls has to match the order of the placeholders.
        Using cmd As New OleDbCommand("INSERT INTO [Clients] (ID, Computer) VALUES (@param1, @param2)", conn)
            With cmd.Parameters
                ' Always a single client row with ID 1, whatever the number of sections: this
                ' computer serves the tables of all sections.
                .Add("@param1", OleDbType.Integer).Value = 1        ' ID
                .Add("@param2", OleDbType.VarChar).Value = Computer ' Computername
            End With
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        End Using

        If frmPaarturnier.CheBo1RuAbt.Checked = True Then                       'Movement fürs Turnier festlegen
            MovPa = 1                                                           'welches der beiden Paare steht fest
        ElseIf frmPaarturnier.CheBo1RuAbt.Checked = False Then                  'und wechselt nicht
            MovPa = 0                                                           'beide Paare wechseln
        End If
        ' Comparing a String with Nothing using = treats Nothing as an empty string, so an empty
        ' box gives FePa 0. Any other text must be a whole number, or CInt throws.
        If frmPaarturnier.TBFehlPaar.Text = Nothing Then                        'Fehlpaarnummer festlegen
            FePa = 0                                                            'keine Nummer eingegeben
        Else                                                                    'oder vorhanden
            FePa = CInt(frmPaarturnier.TBFehlPaar.Text)
        End If

        If conn.State = ConnectionState.Closed Then conn.Open()
        ' The bound Pruf1(1) comes from file 1 and is evaluated only once. Reading later section
        ' files inside the loop does not change the number of passes; for example "2" gives
        ' sections 1 and 2.
        For Sektion = 1 To Pruf1(1)                                             'Section kann auslesen
            bf = Sektion                                                        'die entsprechende Turnierdatei auslesen
            NurTurnierdatenAuslesen()
            ' A section without data stops here; the scoring program is not started.
            If Not Dat.Exists Then conn.Close() : Exit Sub
            ' zen and can give the ID and the letter of the Section row; letters are set here only
            ' for sections 1 to 3.
            zen = Sektion
            If Sektion = 1 Then can = "A"
            If Sektion = 2 Then can = "B"
            If Sektion = 3 Then can = "C"
            ' MissingPair is pruf3(4), which NurTurnierdatenAuslesen sets to 0 when the file holds
            ' its empty placeholder.
            Using cmd As New OleDbCommand("INSERT INTO [Section] ([ID],[Letter],[Tables],[MissingPair],[EWMoveBeforePlay]) VALUES (@par1,@par2,@par3,@par4,@par5)", conn)
                With cmd.Parameters
                    .Add("@par1", OleDbType.Integer).Value = zen    'ID
                    .Add("@par2", OleDbType.VarChar).Value = can    'Letter
                    .Add("@par3", OleDbType.Integer).Value = pruf3(1)  'Tables
                    .Add("@par4", OleDbType.Integer).Value = pruf3(4)  'MissingPair
                    .Add("@par5", OleDbType.Boolean).Value = pruf4(0)  'EWMoveBeforePlay, komisch ist´s ein Boolean
                End With
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            End Using
            '--------------------------------------------------------
            For Zaehler = 1 To pruf3(1)                                         'Anzahl der Tische = Anzahl der Tischdatensätze für eine Sektion
                Using cmd As New OleDbCommand("INSERT INTO [Tables] ([Section],[Table],[ComputerID],[Status],[LogOnOff],[UpdateFromRound],[CurrentRound],[CurrentBoard],[Group]) VALUES (@par1,@par2,@par3,@par4,@par5,@par6,@par7,@par8,@par9)", conn)
                    With cmd.Parameters
                        ' Section is taken from Pruf1(0) of the current section file and Status
                        ' from Pruf1(1), not from the loop counter Sektion.
                        .Add("@par1", OleDbType.Integer).Value = Pruf1(0)   '`Section`
                        .Add("@par2", OleDbType.Integer).Value = Zaehler    '`Table`
                        .Add("@par3", OleDbType.Integer).Value = 1          'ComputerID
                        .Add("@par4", OleDbType.Integer).Value = Pruf1(1)   '`Status`
                        .Add("@par5", OleDbType.Integer).Value = 2          'LogOnOff
                        .Add("@par6", OleDbType.Integer).Value = 0          'UpdateFromRound
                        .Add("@par7", OleDbType.Integer).Value = 0          'CurrentRound
                        .Add("@par8", OleDbType.Integer).Value = 0          'CurrentBoard
                        .Add("@par9", OleDbType.Integer).Value = 0          'Group
                    End With
                    cmd.ExecuteNonQuery()
                    cmd.Dispose()
                End Using
            Next

            '*so nach einem Kurs, Boardrotation, es muss ja nur einer am Turnier teilnehmen
            bf = Sektion                                                                    'die Sektionsdatei auslesen
            NurTurnierdatenAuslesen()
            ' anzAbt is the Section value of the prepared movement, anzTi is the table loop bound
            ' of the relay branch, and anzBoRu is the board step used in two of the Mitchell
            ' branches.
            anzAbt = Sektion
            anzTi = pruf3(1)
            anzBoRu = pruf3(3)
            ' Each movement branch ends with Exit For, so at most one movement is written per
            ' section. If neither pruf2(2) nor pruf2(3) is True, the loop runs without writing any
            ' RoundData rows.
            For Zeile = 1 To Pruf1(1)                                                       'zeilenweise

                ' pruf2(2) selects a prepared movement with fixed boards; pruf2(3) selects a
                ' Mitchell movement computed below.
                If pruf2(2) = True Then                                                     'Boards fix, also Lauf für einen Round-Robin
                    ' The key joins table count, round count and "1" as text; for example, 6
                    ' tables and 5 rounds give "BS651".
                    BS = "BS" & pruf3(1) & pruf3(2) & "1"
                    TischlaufNachTischenSortiert()
                    ' One row per table and round, so Tisch must hold at least tables × rounds
                    ' rows; row Zaehler - 1 supplies the round, table, pairs and board set.
                    For Zaehler = 1 To CDbl(pruf3(1)) * CDbl(pruf3(2))
                        Using cmd As New OleDbCommand("INSERT INTO [RoundData] ([Section],[Table],[Round],[NSPair],[EWPair],[LowBoard],[HighBoard],[CustomBoards]) VALUES (@par1,@par2,@par3,@par4,@par5,@par6,@par7,@par8)", conn)
                            With cmd.Parameters
                                .Add("@par1", OleDbType.Integer).Value = anzAbt                  'Section
                                .Add("@par2", OleDbType.Integer).Value = Tisch(Zaehler - 1, 1)   'Table
                                .Add("@par3", OleDbType.Integer).Value = Tisch(Zaehler - 1, 0)   'Round
                                ' Pair numbers start at the section's first pair number, as in
                                ' its board files.
                                .Add("@par4", OleDbType.Integer).Value = Tisch(Zaehler - 1, 2) + Math.Max(CInt(pruf3(5)), 1) - 1   'NSPair
                                ' Example: first pair number 11 and Tisch EW 3 give 11 + 3 - 1 =
                                ' 13. An empty first pair number was stored as 0, and Math.Max
                                ' lifts it to 1, so the offset becomes 0.
                                .Add("@par5", OleDbType.Integer).Value = Tisch(Zaehler - 1, 3) + Math.Max(CInt(pruf3(5)), 1) - 1   'EWPair
                                ' The board set in column 4 is turned into a board range: set 3
                                ' with 4 boards per round gives LowBoard 3·4 - 4 + 1 = 9 and
                                ' HighBoard 12.
                                .Add("@par6", OleDbType.Integer).Value = (Tisch(Zaehler - 1, 4) * CDbl(pruf3(3)) - CDbl(pruf3(3)) + 1)
                                '`LowBoard`
                                .Add("@par7", OleDbType.Integer).Value = (Tisch(Zaehler - 1, 4) * CDbl(pruf3(3)))
                                '`HighBoard`
                                .Add("@par8", OleDbType.VarChar).Value = ""                      'CustomBoards meistens Boards, welche dann in ProRound reinkommen
                            End With
                            cmd.ExecuteNonQuery()
                            cmd.Dispose()
                        End Using
                    Next
                    Exit For
                ElseIf pruf2(3) = True Then                                                         'Movement, total schwierig
                    ' NS pairs count up from NSHo, one per table. EW pairs cycle through EWHo to
                    ' EWTi; for example, EWHo 8 with 7 tables gives EWTi 14.
                    Dim NSHo As Integer = pruf3(6)                                                  'McMahon Hochpaar
                    Dim NSTi As Integer = (CInt(pruf3(6)) + CInt(pruf3(1)) - 1)                     'McMahon Tiefpaar
                    Dim EWHo As Integer = pruf3(7)                                                  'McMahon Hochpaar
                    Dim EWTi As Integer = (CInt(pruf3(7)) + CInt(pruf3(1)) - 1)                     'McMahon Tiefpaar
                    Dim NSBo As Integer
                    If pruf3(8) <> Nothing Then NSBo = pruf3(8)                                     'Boards gehen zu diesem Paar (Hochpaar)
                    Dim EWBo As Integer
                    ' EWBo is the round after which the NS and EW numbers are written swapped. An
                    ' empty value was stored as 0, which turns the swap off.
                    If pruf3(9) <> Nothing Then EWBo = pruf3(9)                                     'Boards gehen zu diesem (Tiefpaar)
                    ' Fewer than seven tables ends the load with a message. The rows already
                    ' written stay in the database, and the scoring program is not started.
                    If pruf3(1) < 7 Then
                        MsgBox("Zu wenig Tische für ein Mitchell - Movement", MsgBoxStyle.Critical)
                        Exit Sub
                    End If
                    ' Odd-table test: 7/2 = 3.5 differs from CInt(3.5) = 4, so 7 is odd; 8/2 = 4
                    ' equals CInt(4), so 8 is even.
                    If CInt(pruf3(1) / 2) <> pruf3(1) / 2 Then                                      'einfache Sache, Mitchell-Movement
                        '-------------------------------------------------------
                        Dim NSPair As Integer = NSHo
                        Dim EWPair As Integer = EWHo
                        ' At table t in round r the EW pair is EWHo + t - r, wrapped into
                        ' EWHo..EWTi, and the boards are set t + r - 1, wrapped to set 1 after the
                        ' last set.
                        For Zaehler = 1 To pruf3(1)
                            EWPair = EWHo + Zaehler - 1
                            ' First board of this table's own set: table 3 with 3 boards per round
                            ' starts at 3·3 - 3 + 1 = 7.
                            Dim Boards As Integer = (Zaehler * CDbl(pruf3(3)) - CDbl(pruf3(3)) + 1)
                            For Zaehler2 = 1 To pruf3(2)
                                Using cmd As New OleDbCommand("INSERT INTO [RoundData] ([Section],[Table],[Round],[NSPair],[EWPair],[LowBoard],[HighBoard],[CustomBoards]) VALUES (@par1,@par2,@par3,@par4,@par5,@par6,@par7,@par8)", conn)
                                    With cmd.Parameters
                                        .Add("@par1", OleDbType.Integer).Value = Pruf1(0)               'Section
                                        .Add("@par2", OleDbType.Integer).Value = Zaehler                'Table
                                        .Add("@par3", OleDbType.Integer).Value = Zaehler2               'Round
                                        ' Example: with EWBo 4, rounds 1 to 4 write the pairs
                                        ' normally and rounds 5 and later write them swapped.
                                        If EWBo <> 0 And Zaehler2 > EWBo Then
                                            .Add("@par4", OleDbType.Integer).Value = EWPair             'NSPair
                                            .Add("@par5", OleDbType.Integer).Value = NSPair             'EWPair
                                        Else
                                            .Add("@par4", OleDbType.Integer).Value = NSPair             'NSPair
                                            .Add("@par5", OleDbType.Integer).Value = EWPair             'EWPair
                                        End If
                                        .Add("@par6", OleDbType.Integer).Value = Boards                 'LowBoard
                                        .Add("@par7", OleDbType.Integer).Value = Boards + anzBoRu - 1   'HighBoard
                                        .Add("@par8", OleDbType.VarChar).Value = ""                     'CustomBoards
                                    End With
                                    cmd.ExecuteNonQuery()
                                    cmd.Dispose()
                                End Using
                                EWPair = EWPair - 1
                                ' Wrap of the EW number: with EWHo 8 and EWTi 14, the pair after 8
                                ' is 14.
                                If EWPair < EWHo Then EWPair = EWTi
                                ' Boards advance one set per round and wrap to 1 after the last
                                ' set, which ends at tables times boards per round.
                                Boards = (Boards + pruf3(3))
                                ' Example: 7 tables × 3 boards = 21; the next board after 19 would
                                ' be 22, so it wraps to 1.
                                If Boards > (pruf3(1) * pruf3(3)) Then Boards = 1
                            Next Zaehler2
                            ' NS pairs stay at their table: table t always holds NSHo + t - 1. The
                            ' EW start is set again at the top of the next table.
                            NSPair = NSPair + 1
                            EWPair = EWPair - 1
                            If EWPair < EWHo Then EWPair = EWTi
                        Next Zaehler
                        Exit For
                        '-------------------------------------------------------
                    ElseIf CInt(pruf3(1) / 2) = pruf3(1) / 2 And pruf3(1) = pruf3(2) Then           'einfache Sache, Mitchell-Movement mit Relaistisch in der Mitte
                        Dim NSPair As Integer = NSHo
                        Dim EWPair As Integer = EWHo
                        ' Tells the director where to put the relay table and that the first and
                        ' last tables share boards; Chr(13) & Chr(10) is the line break.
                        MsgBox("Es muss ein Relaistisch zwischen Tisch  " & (pruf3(1) / 2) & " und Tisch  " & (pruf3(1) / 2 + 1) & "  eingerichtet werden" & Chr(13) & Chr(10) & "Tisch 1 und Tisch  " & pruf3(1) & "  spielen die Boards im Austausch", MsgBoxStyle.Critical)
                        '---------------------------------------------------
                        For Zaehler = 1 To anzTi
                            EWPair = EWHo + Zaehler - 1
                            Dim Boards As Integer = (Zaehler * CDbl(pruf3(3)) - CDbl(pruf3(3)) + 1)
                            ' tiBo1 has no initializer, so VB keeps its value across the table
                            ' iterations. It is set to 1 at table 1 and still holds that value
                            ' when the last table is reached.
                            Dim tiBo1 As Integer
                            If Zaehler = 1 Then tiBo1 = Boards
                            ' Tables in the second half start one set later, which leaves one set
                            ' on the relay. Example: with 8 tables and 3 boards, table 4 starts at
                            ' 10 and table 5 at 16 instead of 13, so boards 13–15 are on the
                            ' relay.
                            If Zaehler > CDbl(pruf3(1)) / 2 Then
                                Boards = (Boards + CDbl(pruf3(3)))                                        'zweite Hälfte
                                If Boards > (pruf3(1) * pruf3(3)) Then Boards = 1
                            End If
                            For Zaehler2 = 1 To pruf3(2)
                                If conn.State = ConnectionState.Closed Then conn.Open()
                                Using cmd2 As New OleDbCommand("INSERT INTO [RoundData] ([Section],[Table],[Round],[NSPair],[EWPair],[LowBoard],[HighBoard],[CustomBoards]) VALUES (@par1,@par2,@par3,@par4,@par5,@par6,@par7,@par8)", conn)
                                    With cmd2.Parameters
                                        .Add("@par1", OleDbType.Integer).Value = Pruf1(0)               'Section
                                        .Add("@par2", OleDbType.Integer).Value = Zaehler                'Table
                                        .Add("@par3", OleDbType.Integer).Value = Zaehler2               'Round
                                        If EWBo <> 0 And Zaehler2 > EWBo Then
                                            .Add("@par4", OleDbType.Integer).Value = EWPair             'NSPair
                                            .Add("@par5", OleDbType.Integer).Value = NSPair             'EWPair
                                        Else
                                            .Add("@par4", OleDbType.Integer).Value = NSPair             'NSPair
                                            .Add("@par5", OleDbType.Integer).Value = EWPair             'EWPair
                                        End If
                                        ' The last table plays from tiBo1, the same run of sets as
                                        ' table 1, so the two share boards each round.
                                        If Zaehler = anzTi Then
                                            .Add("@par6", OleDbType.Integer).Value = tiBo1              'LowBoard
                                            .Add("@par7", OleDbType.Integer).Value = tiBo1 + CDbl(pruf3(3)) - 1
                                            'HighBoard
                                        Else
                                            .Add("@par6", OleDbType.Integer).Value = Boards             'LowBoard
                                            .Add("@par7", OleDbType.Integer).Value = Boards + CDbl(pruf3(3)) - 1
                                            'HighBoard
                                        End If

                                        .Add("@par8", OleDbType.VarChar).Value = ""                     'CustomBoards
                                    End With
                                    cmd2.ExecuteNonQuery()
                                    cmd2.Dispose()
                                End Using
                                EWPair = EWPair - 1
                                If EWPair < EWHo Then EWPair = EWTi
                                ' tiBo1 advances without a wrap. Because rounds equal tables, it
                                ' reaches 1 + (tables - 1)·boards per round at most, the first
                                ' board of the last set.
                                If Zaehler = anzTi Then
                                    tiBo1 = (tiBo1 + CDbl(pruf3(3)))
                                Else
                                    Boards = (Boards + anzBoRu)                                              'erste Hälfte
                                    If Boards > (pruf3(1) * pruf3(3)) Then Boards = 1
                                End If
                            Next Zaehler2
                            NSPair = NSPair + 1
                            EWPair = EWPair - 1
                            If EWPair < EWHo Then EWPair = EWTi
                        Next Zaehler
                        Exit For
                    ElseIf CInt(pruf3(1) / 2) = pruf3(1) / 2 Then
                        Dim NSPair As Integer = NSHo
                        Dim EWPair As Integer = EWHo
                        For Zaehler = 1 To anzTi
                            EWPair = EWHo + Zaehler - 1
                            Dim Boards As Integer = Zaehler * CDbl(pruf3(3)) - CDbl(pruf3(3)) + 1
                            For Zaehler2 = 1 To pruf3(2)
                                Using cmd As New OleDbCommand("INSERT INTO [RoundData] ([Section],[Table],[Round],[NSPair],[EWPair],[LowBoard],[HighBoard],[CustomBoards]) VALUES (@par1,@par2,@par3,@par4,@par5,@par6,@par7,@par8)", conn)
                                    With cmd.Parameters
                                        .Add("@par1", OleDbType.Integer).Value = Pruf1(0)           'Section
                                        .Add("@par2", OleDbType.Integer).Value = Zaehler            'Table
                                        .Add("@par3", OleDbType.Integer).Value = Zaehler2           'Round
                                        If EWBo <> 0 And Zaehler2 > EWBo Then
                                            .Add("@par4", OleDbType.Integer).Value = EWPair         'NSPair
                                            .Add("@par5", OleDbType.Integer).Value = NSPair         'EWPair
                                        Else
                                            .Add("@par4", OleDbType.Integer).Value = NSPair         'NSPair
                                            .Add("@par5", OleDbType.Integer).Value = EWPair         'EWPair
                                        End If
                                        .Add("@par6", OleDbType.Integer).Value = Boards             'LowBoard
                                        .Add("@par7", OleDbType.Integer).Value = Boards + CDbl(pruf3(3)) - 1
                                        'HighBoard
                                        .Add("@par8", OleDbType.VarChar).Value = ""                 'CustomBoards
                                    End With
                                    cmd.ExecuteNonQuery()
                                    cmd.Dispose()
                                End Using
                                EWPair = EWPair - 1
                                If EWPair < EWHo Then EWPair = EWTi
                                ' After the jump round the EW pair moves one table further, once.
                                If pruf3(8) <> 0 And Zaehler2 = pruf3(8) Then
                                    ' Example: with pruf3(8) = 3, an EW pair numbered 11 in round
                                    ' 3 drops to 9 for round 4 instead of 10, with the same wrap
                                    ' to EWTi.
                                    EWPair = EWPair - 1
                                    If EWPair < EWHo Then EWPair = EWTi
                                End If
                                Boards = (Boards + pruf3(3))
                                If Boards > (pruf3(1) * pruf3(3)) Then Boards = 1
                            Next Zaehler2
                            NSPair = NSPair + 1
                            EWPair = EWPair - 1
                            If EWPair < EWHo Then EWPair = EWTi
                        Next Zaehler
                        Exit For
                    End If
                End If
            Next Zeile
        Next Sektion
        ' The scoring program is reached only when every section was written; each early Exit Sub
        ' skips it.
        conn.Close()
        Process.Start(LW & "Bridgemate Pro\BMPro.exe")
    End Sub

    ''' <summary>
    ''' Reads Turnierdaten&lt;bf&gt;.bri from the folder of the tournament named in TBTurNam into
    ''' the shared arrays and sets Dat. bf must be set before the call.
    ''' </summary>
    Sub NurTurnierdatenAuslesen()
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Turnier\" & frmPaarturnier.TBTurNam.Text & "\Turnierdaten" & bf & ".bri") 'Datei festellen
        If Dat.Exists Then                                                                      'Wenn die Datei vorhanden ist
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmPaarturnier.TBTurNam.Text & "\Turnierdaten" & bf & ".bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            ' BinaryReader reads without markers, so the order must match how the file was
            ' written: 2 strings into Pruf1, 4 Booleans into pruf2, 10 strings into pruf3 and 2
            ' Booleans into pruf4.
            Pruf1 = {Br.ReadString, Br.ReadString}                                              'Überprüfungsdaten einlesen
            pruf2 = {Br.ReadBoolean, Br.ReadBoolean, Br.ReadBoolean, Br.ReadBoolean}            'Überprüfungsdaten einlesen
            pruf3 = {Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString}            'Überprüfungsdaten einlesen
            pruf4 = {Br.ReadBoolean, Br.ReadBoolean}
            ' Closing the BinaryReader also closes the FileStream st underneath it.
            Br.Close()
            ' The file uses "leer" for empty fields. Fields 4, 5, 8 and 9 become "0", so numeric
            ' comparisons and Math.Max above work, and fields 6 and 7 (the high pairs) become
            ' Nothing.
            If pruf3(4) = "leer" Then pruf3(4) = 0
            If pruf3(5) = "leer" Then pruf3(5) = 0
            If pruf3(6) = "leer" Then pruf3(6) = Nothing
            If pruf3(7) = "leer" Then pruf3(7) = Nothing
            If pruf3(8) = "leer" Then pruf3(8) = 0
            If pruf3(9) = "leer" Then pruf3(9) = 0
        Else 'Datei nicht vorhanden
            ' If the file is missing, only this message is shown. The arrays keep the contents of
            ' the last file read, or stay Nothing on the first call, so a caller that goes on
            ' checks Dat.Exists first.
            MsgBox("Für das ausgewählte Turnier sind keine Daten vorhanden!", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Writes one PlayerNames row per member grid row. dfDat names the database file, and
    ''' frmBridgemate_Load sets it from the tournament name.
    ''' </summary>
    Sub MitgliederInDieDatenbank()
        Dim Zaehler As Integer
        conn = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & LW & "Alles Bridge 2.0\Datenbank\" & dfDat & ".bws")
        ' State 0 is ConnectionState.Closed.
        If conn.State = 0 Then conn.Open()
        ' RowCount - 2 stops before the last grid row, the new-row entry of an editable grid; a
        ' grid with only that row writes nothing.
        For Zaehler = 0 To DGVMitglieder.RowCount - 2
            Using cmd As New OleDbCommand("INSERT INTO [PlayerNames] (ID, Name, StrID) VALUES (@par1,@par2,@par3)", conn)
                With cmd.Parameters
                    ' Cell values go in unchanged: column 0 as the integer ID, column 1 as Name,
                    ' column 2 as StrID.
                    .Add("@par1", OleDbType.Integer).Value = DGVMitglieder.Rows(Zaehler).Cells(0).Value     'Mitgliedsnummer
                    .Add("@par2", OleDbType.VarChar).Value = DGVMitglieder.Rows(Zaehler).Cells(1).Value     'Name
                    .Add("@par3", OleDbType.VarChar).Value = DGVMitglieder.Rows(Zaehler).Cells(2).Value     'StrID=Mitlesdsnummer
                End With
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            End Using
        Next
        conn.Close()
    End Sub

    'Der Tischlauf zum Schlüssel BS wird in Tisch eingetragen (Runde, Tisch, NS, OW, Boardsatz; nach Tischen sortiert).
    Sub TischlaufNachTischenSortiert()
        Dim Lauf(,) As Integer = PaarTischlauf.TischlaufErstellen(BS)
        ' Tisch gets as many rows as Lauf and five columns (0–4), and only those five columns are
        ' copied from Lauf.
        ReDim Tisch(Lauf.GetUpperBound(0), 4)
        For i = 0 To Lauf.GetUpperBound(0)
            For j = 0 To 4
                Tisch(i, j) = Lauf(i, j)
            Next
        Next
    End Sub

End Class
