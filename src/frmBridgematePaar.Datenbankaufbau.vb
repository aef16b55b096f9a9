' Builds the starting data for a pairs tournament from per-section settings that
' NurTurnierdatenAuslesen loads into Pruf1, pruf2, pruf3 and pruf4 for the section number held in
' bf. SiegerlistenErsterstellung fills DGVSiegliste with one row per pair and saves it as
' Siegerliste.bri in the tournament folder. DatenInDieDatenbank writes clients, sections, tables
' and the round-by-round pair and board assignments into the tournament's .bws database, then
' starts the scoring program on that file. Both methods loop over sections 1 to Pruf1(1), setting
' bf and re-reading the settings before using any of that section's values, so that order must be
' kept.
Imports System.IO
Imports System.Data.OleDb
Partial Public Class frmBridgematePaar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the winners grid from scratch: one row per pair number in column 1 with the other
    ''' 13 cells empty, then drops each section's pair named in pruf3(4), then saves the grid as a
    ''' binary file.
    ''' </summary>
    Sub SiegerlistenErsterstellung()
        DGVSiegliste.Rows.Clear()
        ' Loads section 1 first so that Pruf1(1), the section count used as the loop bound below,
        ' is filled before the loop starts.
        bf = 1
        NurTurnierdatenAuslesen()
        Dim ab, ei As Integer
        For i = 1 To CInt(Pruf1(1))
            bf = i
            NurTurnierdatenAuslesen()
            If pruf2(2) = True Then
                ' And binds tighter than Or, so numbering starts at 1 either when Pruf1(0) and
                ' Pruf1(1) are both 1 or when no start number is stored.
                If Pruf1(0) = 1 And Pruf1(1) = 1 Or pruf3(5) = "leer" Then
                    pruf3(5) = 1
                End If
                ' Two rows per table in this branch: with start number 5 and 4 tables, pairs 5 to
                ' 12 are added.
                For k As Integer = pruf3(5) To CInt(pruf3(5)) + CInt(pruf3(1)) * 2 - 1
                    DGVSiegliste.Rows.Add(Nothing, k, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                Next
            ElseIf pruf2(3) = True Then
                ' Two number ranges in this branch, each as long as the table count: one from
                ' pruf3(6) and one from pruf3(7). With 7 tables and starts 1 and 8, this gives
                ' pairs 1 to 7 and 8 to 14.
                For k As Integer = pruf3(6) To CInt(pruf3(6) + CInt(pruf3(1))) - 1
                    DGVSiegliste.Rows.Add(Nothing, k, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                Next
                For k As Integer = pruf3(7) To CInt(pruf3(7) + CInt(pruf3(1))) - 1
                    DGVSiegliste.Rows.Add(Nothing, k, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                Next
            End If
        Next i
        ' For each section whose pruf3(4) is a positive number, the first row with that pair
        ' number is removed; DatenInDieDatenbank stores the same value as MissingPair.
        For i = 1 To CInt(Pruf1(1))
            bf = i
            NurTurnierdatenAuslesen()
            If IsNumeric(pruf3(4)) = True AndAlso pruf3(4) > 0 Then
                ab = pruf3(4)
                ' The scan stops at RowCount - 2, leaving out the grid's last row. Exit For stops
                ' after one removal, so indices shifted by Remove are never read.
                For ei = 0 To DGVSiegliste.RowCount - 2
                    If DGVSiegliste.Rows(ei).Cells(1).Value = ab Then
                        DGVSiegliste.Rows.Remove(DGVSiegliste.Rows(ei))
                        Exit For
                    End If
                Next
            End If
        Next i
        For k = 0 To DGVSiegliste.RowCount - 1
            DGVSiegliste.Rows(k).Selected = False
        Next k
        ' OpenOrCreate with write access creates the file if it is absent; otherwise writing
        ' begins at the start of the existing file.
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Siegerliste.bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        ' The header holds RowCount - 1, and the loop below then writes 14 values for each of the
        ' RowCount rows.
        Bw.Write(DGVSiegliste.RowCount - 1)
        For i = 0 To DGVSiegliste.RowCount - 1
            For k = 0 To 13
                pruf = DGVSiegliste.Rows(i).Cells(k).Value
                ' Empty cells are stored as the marker "leer", the same marker this code tests for
                ' in pruf3(5).
                If pruf = Nothing Then
                    pruf = "leer"
                End If
                Bw.Write(pruf)
            Next
        Next
        ' Closing the BinaryWriter also flushes it and closes the FileStream st.
        Bw.Close()
    End Sub

    ''' <summary>
    ''' Writes Clients, Section, Tables and RoundData rows for every section into the tournament's
    ''' .bws database, then closes it and starts the scoring program. If a Mitchell section has
    ''' fewer than 7 tables, it returns early: the connection is closed, the rows already inserted
    ''' remain, and the program is not started.
    ''' </summary>
    Sub DatenInDieDatenbank()
        ' sp first holds the EWMoveBeforePlay flag and n_p the section count, and the Mitchell
        ' branch reuses both. bw_Anf and ak are the first and last EW pair numbers; l and n are
        ' round numbers taken from pruf3(8) and pruf3(9).
        Dim ScHo_Pa, n_p, sp As Integer
        Dim bw_Anf, ak, l, n As Integer
        Dim Buchsta As String = Nothing
        Dim Co_Na = My.Computer.Name
        ' Uses the Jet 4.0 provider on the .bws file named after the tournament; every insert
        ' below goes to this file.
        conn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & LW & "Alles Bridge 2.0\Datenbank\" & TBTurNam.Text & ".bws")
        If conn.State = ConnectionState.Closed Then
            conn.Open()
        End If
        ' OleDb binds parameters by position, not by name, so each Add must follow the order of
        ' the placeholders in the SQL text; this holds for every command in this method.
        Using Clients As New OleDb.OleDbCommand("INSERT INTO Clients (ID, Computer) VALUES (@param1, @param2)", conn)
            With Clients.Parameters
                .Add("@param1", OleDb.OleDbType.Integer).Value = 1
                .Add("@param2", OleDb.OleDbType.VarChar).Value = Co_Na
            End With
            Clients.ExecuteNonQuery()
            Clients.Dispose()
        End Using
        ' One pass per section. bf and NurTurnierdatenAuslesen refresh pruf2, pruf3 and pruf4 for
        ' that section before any of its values are read.
        For ab = 1 To CInt(Pruf1(1))
            bf = ab
            NurTurnierdatenAuslesen()
            If pruf4(0) = True Then
                sp = 1
            Else : sp = 0
            End If
            ' pruf3(4) is the missing pair number; a non-numeric value such as the marker "leer"
            ' becomes 0.
            If IsNumeric(pruf3(4)) = True Then
                ScHo_Pa = pruf3(4)
            Else : ScHo_Pa = 0
            End If
            ' Sections 1 to 6 get the letters A to F; a seventh section would keep the letter set
            ' in the previous pass.
            If ab = 1 Then Buchsta = "A"
            If ab = 2 Then Buchsta = "B"
            If ab = 3 Then Buchsta = "C"
            If ab = 4 Then Buchsta = "D"
            If ab = 5 Then Buchsta = "E"
            If ab = 6 Then Buchsta = "F"
            n_p = CInt(Pruf1(1))
            Using Section As New OleDb.OleDbCommand("INSERT INTO [Section] ([ID],[Letter],[Tables],[MissingPair],[EWMoveBeforePlay]) VALUES (@par1,@par2,@par3,@par4,@par5)", conn)
                With Section.Parameters
                    .Add("@par1", OleDb.OleDbType.Integer).Value = ab
                    .Add("@par2", OleDb.OleDbType.VarChar).Value = Buchsta
                    .Add("@par3", OleDb.OleDbType.Integer).Value = CInt(pruf3(1))
                    .Add("@par4", OleDb.OleDbType.Integer).Value = ScHo_Pa
                    .Add("@par5", OleDb.OleDbType.Integer).Value = sp
                End With
                Section.ExecuteNonQuery()
                Section.Dispose()
            End Using
            ' Adds one Tables row for each table number from 1 to pruf3(1), with LogOnOff 2 and
            ' the status, round, board and group values set to 0.
            For h = 1 To CInt(pruf3(1))
                Using tables As New OleDb.OleDbCommand("INSERT INTO [Tables] ([Section],[Table],[ComputerID],[Status],[LogOnOff],[UpdateFromRound],[CurrentRound],[CurrentBoard],[Group]) VALUES (@par1,@par2,@par3,@par4,@par5,@par6,@par7,@par8,@par9)", conn)
                    With tables.Parameters
                        .Add("@par1", OleDb.OleDbType.Integer).Value = ab
                        .Add("@par2", OleDb.OleDbType.Integer).Value = h
                        ' The one client row, ID 1, is this computer; it serves every section.
                        .Add("@par3", OleDb.OleDbType.Integer).Value = 1
                        .Add("@par4", OleDb.OleDbType.Integer).Value = 0
                        .Add("@par5", OleDb.OleDbType.Integer).Value = 2
                        .Add("@par6", OleDb.OleDbType.Integer).Value = 0
                        .Add("@par7", OleDb.OleDbType.Integer).Value = 0
                        .Add("@par8", OleDb.OleDbType.Integer).Value = 0
                        .Add("@par9", OleDb.OleDbType.Integer).Value = 0
                    End With
                    tables.ExecuteNonQuery()
                    tables.Dispose()
                End Using
            Next h
            ' The pruf2(2) branch reads its assignments from the Tisch array, which
            ' TischlaufNachTischenSortiert builds for the movement key in BS. That key is made
            ' from the table count, the round count and the suffix 1.
            If pruf2(2) = True Then
                If pruf3(5) = "leer" Or pruf3(5) = Nothing Then
                    pruf3(5) = 1
                End If
                BS = "BS" & pruf3(1) & pruf3(2) & "1"
                TischlaufNachTischenSortiert()
                ' Tisch has one row for each table and round, tables × rounds in all. The columns
                ' read here are round (0), table (1), NS pair (2), EW pair (3) and board set (4).
                For k = 1 To CInt(pruf3(1)) * CInt(pruf3(2))
                    Using roundA As New OleDb.OleDbCommand("INSERT INTO [RoundData] ([Section],[Table],[Round],[NSPair],[EWPair],[LowBoard],[HighBoard],[CustomBoards]) VALUES (@par1,@par2,@par3,@par4,@par5,@par6,@par7,@par8)", conn)
                        With roundA.Parameters
                            .Add("@par1", OleDb.OleDbType.Integer).Value = ab
                            .Add("@par2", OleDb.OleDbType.Integer).Value = Tisch(k - 1, 1)
                            .Add("@par3", OleDb.OleDbType.Integer).Value = Tisch(k - 1, 0)

                            ' Pair numbers in Tisch start at 1, so a start number above 1 shifts
                            ' them; for example, start 11 turns pair 3 into 13.
                            If CInt(pruf3(5)) > 1 Then
                                .Add("@par4", OleDb.OleDbType.Integer).Value = Tisch(k - 1, 2) + CInt(pruf3(5)) - 1
                                .Add("@par5", OleDb.OleDbType.Integer).Value = Tisch(k - 1, 3) + CInt(pruf3(5)) - 1
                            Else : .Add("@par4", OleDb.OleDbType.Integer).Value = Tisch(k - 1, 2)
                                .Add("@par5", OleDb.OleDbType.Integer).Value = Tisch(k - 1, 3)
                            End If

                            ' With b = pruf3(3) boards per round, board set s covers boards s·b −
                            ' b + 1 to s·b; for example, set 3 with 2 boards gives boards 5 to 6.
                            .Add("@par6", OleDb.OleDbType.Integer).Value = Tisch(k - 1, 4) * CInt(pruf3(3)) - CInt(pruf3(3)) + 1
                            .Add("@par7", OleDb.OleDbType.Integer).Value = Tisch(k - 1, 4) * CInt(pruf3(3))
                            .Add("@par8", OleDb.OleDbType.VarChar).Value = ""
                        End With
                        roundA.ExecuteNonQuery()
                        roundA.Dispose()
                    End Using
                Next k
            ElseIf pruf2(3) = True Then
                ' In the Mitchell branch, NS pairs run from pruf3(6) and EW pairs from pruf3(7),
                ' each with as many pairs as there are tables. For example, 7 tables with EW start
                ' 8 gives ak 14.
                n_p = pruf3(6)
                sp = CInt(pruf3(6)) + CInt(pruf3(1)) - 1
                bw_Anf = pruf3(7)
                ak = CInt(pruf3(7)) + CInt(pruf3(1)) - 1
                ' pruf3(8) (l) and pruf3(9) (n) are optional round numbers; a value of 0 turns
                ' their effect off.
                If IsNumeric(pruf3(8)) Then
                    l = CInt(pruf3(8))
                Else : l = 0
                End If
                If IsNumeric(pruf3(9)) Then
                    n = CInt(pruf3(9))
                Else : n = 0
                End If
                ' Exits before writing this section's RoundData. Earlier sections' rows, and this
                ' section's Section and Tables rows, stay in the file.
                If CInt(pruf3(1)) < 7 Then
                    MsgBox("Zu wenig Tische für ein Mitchell - Movement", MsgBoxStyle.Critical)
                    conn.Close()
                    Exit Sub
                End If
                ' In this case table k keeps NS pair n_p + k − 1 in every round. Each round the EW
                ' pair drops by one, wrapping from bw_Anf to ak, and the board set moves up one,
                ' wrapping to 1. With 7 tables, EW pairs 8–14 and 3 boards, table 2 plays EW 9, 8,
                ' 14 on boards 4–6, 7–9, 10–12.
                If TiZaUngerade = 1 Then
                    Dim sp_SaBw As Integer
                    Dim sabw As Integer
                    sp_SaBw = n_p
                    sabw = bw_Anf
                    For k = 1 To CInt(pruf3(1))
                        ' Because sabw is reset for each table, the decrement after the round loop
                        ' has no effect on the next table.
                        sabw = bw_Anf + k - 1

                        Dim t As Integer
                        t = k * CInt(pruf3(3)) - CInt(pruf3(3)) + 1
                        For i = 1 To CInt(pruf3(2))
                            If conn.State = ConnectionState.Closed Then
                                conn.Open()
                            End If
                            Using roundA As New OleDb.OleDbCommand("INSERT INTO [RoundData] ([Section],[Table],[Round],[NSPair],[EWPair],[LowBoard],[HighBoard],[CustomBoards]) VALUES (@par1,@par2,@par3,@par4,@par5,@par6,@par7,@par8)", conn)
                                With roundA.Parameters
                                    .Add("@par1", OleDb.OleDbType.Integer).Value = ab
                                    .Add("@par2", OleDb.OleDbType.Integer).Value = k
                                    .Add("@par3", OleDb.OleDbType.Integer).Value = i
                                    ' When n is set, the pairs are written with NS and EW swapped
                                    ' from round n + 1 on.
                                    If n <> 0 And i > n Then
                                        .Add("@par4", OleDb.OleDbType.Integer).Value = sabw
                                        .Add("@par5", OleDb.OleDbType.Integer).Value = sp_SaBw
                                    Else
                                        .Add("@par4", OleDb.OleDbType.Integer).Value = sp_SaBw
                                        .Add("@par5", OleDb.OleDbType.Integer).Value = sabw
                                    End If
                                    .Add("@par6", OleDb.OleDbType.Integer).Value = t
                                    .Add("@par7", OleDb.OleDbType.Integer).Value = t + CInt(pruf3(3)) - 1
                                    .Add("@par8", OleDb.OleDbType.VarChar).Value = ""
                                End With
                                roundA.ExecuteNonQuery()
                                roundA.Dispose()
                            End Using
                            sabw -= 1
                            If sabw < bw_Anf Then
                                sabw = ak
                            End If
                            t += CInt(pruf3(3))
                            ' t wraps to 1 once it passes the last set start: with 7 tables and 3
                            ' boards, 19 + 3 = 22 > 21, so t becomes 1.
                            If t > CInt(pruf3(1)) * CInt(pruf3(3)) Then
                                t = 1
                            End If
                        Next i
                        sp_SaBw += 1
                        sabw -= 1
                        If sabw < bw_Anf Then
                            sabw = ak
                        End If
                    Next k
                ElseIf CDec(CInt(CInt(pruf3(1)) / 2)) = CDec(CInt(pruf3(1)) / 2) And CInt(pruf3(1)) = CInt(pruf3(2)) Then
                    Dim sp_SaBw As Integer
                    Dim r As Integer
                    Dim sabw As Integer
                    sp_SaBw = n_p
                    sabw = bw_Anf
                    MsgBox("Es muss ein Relaistisch zwischen Tisch " & " " & CInt(pruf3(1)) / 2 & " " & "und Tisch " & " " & CInt(pruf3(1)) / 2 + 1 & " " & " eingerichtet werden" & vbNewLine & "Tisch 1 und Tisch " & " " & pruf3(1) & " " & " spielen die Boards im Austausch", MsgBoxStyle.Critical)
                    For k = 1 To CInt(pruf3(1))
                        sabw = bw_Anf + k - 1
                        Dim t As Integer
                        t = k * CInt(pruf3(3)) - CInt(pruf3(3)) + 1
                        ' r starts at table 1's first board, 1, and drives the last table, so the
                        ' last table plays the same boards as table 1 in every round.
                        If k = 1 Then r = t
                        ' Tables in the upper half start one set later: with 8 tables and 2
                        ' boards, table 5 starts at board 11 instead of 9. A start past the last
                        ' set wraps to 1.
                        If k > CInt(pruf3(1)) / 2 Then
                            t += CInt(pruf3(3))
                            If t > CInt(pruf3(1)) * CInt(pruf3(3)) Then
                                t = 1
                            End If
                        End If
                        For i = 1 To CInt(pruf3(2))
                            Using roundA As New OleDb.OleDbCommand("INSERT INTO [RoundData] ([Section],[Table],[Round],[NSPair],[EWPair],[LowBoard],[HighBoard],[CustomBoards]) VALUES (@par1,@par2,@par3,@par4,@par5,@par6,@par7,@par8)", conn)
                                With roundA.Parameters
                                    .Add("@par1", OleDb.OleDbType.Integer).Value = ab
                                    .Add("@par2", OleDb.OleDbType.Integer).Value = k
                                    .Add("@par3", OleDb.OleDbType.Integer).Value = i
                                    If n <> 0 And i > n Then
                                        .Add("@par4", OleDb.OleDbType.Integer).Value = sabw
                                        .Add("@par5", OleDb.OleDbType.Integer).Value = sp_SaBw
                                    Else
                                        .Add("@par4", OleDb.OleDbType.Integer).Value = sp_SaBw
                                        .Add("@par5", OleDb.OleDbType.Integer).Value = sabw
                                    End If
                                    ' The last table is detected by comparing k with
                                    ' TBAnzTisch.Text, and its board range uses TBAnzBoRu.Text as
                                    ' the boards per round.
                                    If k = TBAnzTisch.Text Then
                                        .Add("@par6", OleDb.OleDbType.Integer).Value = r
                                        .Add("@par7", OleDb.OleDbType.Integer).Value = r + TBAnzBoRu.Text - 1
                                    Else
                                        .Add("@par6", OleDb.OleDbType.Integer).Value = t
                                        .Add("@par7", OleDb.OleDbType.Integer).Value = t + TBAnzBoRu.Text - 1
                                    End If
                                    .Add("@par8", OleDb.OleDbType.VarChar).Value = ""
                                End With
                                roundA.ExecuteNonQuery()
                                roundA.Dispose()
                            End Using
                            sabw -= 1
                            If sabw < bw_Anf Then
                                sabw = ak
                            End If
                            ' Only one of r and t advances in each round, depending on whether
                            ' this is the last table.
                            If k = CInt(pruf3(1)) Then
                                r += CInt(pruf3(3))
                            Else
                                t += CInt(pruf3(3))
                                If t > CInt(pruf3(1)) * CInt(pruf3(3)) Then
                                    t = 1
                                End If
                            End If
                        Next i
                        sp_SaBw += 1
                        sabw -= 1
                        If sabw < bw_Anf Then
                            sabw = ak
                        End If
                    Next k
                ElseIf TiZaUngerade = 0 And CInt(pruf3(2)) < CInt(pruf3(1)) Then
                    Dim sp_SaBw As Integer
                    Dim sabw As Integer
                    Dim r2 As Integer
                    sp_SaBw = n_p
                    sabw = bw_Anf
                    Dim r As Integer = 1
                    r2 = r + CInt(pruf3(3)) - 1
                    For k = 1 To CInt(pruf3(1))
                        r = k * CInt(pruf3(3)) - CInt(pruf3(3)) + 1
                        r2 = r + CInt(pruf3(3)) - 1
                        sabw = bw_Anf + k - 1
                        For i = 1 To CInt(pruf3(2))
                            If conn.State = ConnectionState.Closed Then
                                conn.Open()
                            End If
                            Using roundA As New OleDb.OleDbCommand("INSERT INTO [RoundData] ([Section],[Table],[Round],[NSPair],[EWPair],[LowBoard],[HighBoard],[CustomBoards]) VALUES (@par1,@par2,@par3,@par4,@par5,@par6,@par7,@par8)", conn)
                                With roundA.Parameters
                                    .Add("@par1", OleDb.OleDbType.Integer).Value = ab
                                    .Add("@par2", OleDb.OleDbType.Integer).Value = k
                                    .Add("@par3", OleDb.OleDbType.Integer).Value = i
                                    If n <> 0 And i > n Then
                                        .Add("@par4", OleDb.OleDbType.Integer).Value = sabw
                                        .Add("@par5", OleDb.OleDbType.Integer).Value = sp_SaBw
                                    Else
                                        .Add("@par4", OleDb.OleDbType.Integer).Value = sp_SaBw
                                        .Add("@par5", OleDb.OleDbType.Integer).Value = sabw
                                    End If
                                    .Add("@par6", OleDb.OleDbType.Integer).Value = r
                                    .Add("@par7", OleDb.OleDbType.Integer).Value = r2
                                    .Add("@par8", OleDb.OleDbType.VarChar).Value = ""
                                End With
                                roundA.ExecuteNonQuery()
                                roundA.Dispose()
                            End Using
                            sabw -= 1
                            If sabw < bw_Anf Then
                                sabw = ak
                            End If
                            ' After round l the EW pair moves two places instead of one: at table
                            ' 1 with EW pairs 8–14 and l = 2, rounds 1 to 4 get 8, 14, 12, 11.
                            If l <> 0 And i = l Then
                                sabw -= 1
                                If sabw < bw_Anf Then
                                    sabw = ak
                                End If
                            End If
                            r += CInt(pruf3(3))
                            If r > CInt(pruf3(1)) * CInt(pruf3(3)) Then
                                r = 1
                            End If
                            ' r2 is recomputed after the wrap, so the high board always follows
                            ' the current low board.
                            r2 = r + CInt(pruf3(3)) - 1
                        Next i
                        sp_SaBw += 1
                        sabw -= 1
                        If sabw < bw_Anf Then
                            sabw = ak
                        End If
                    Next k
                End If
            End If
        Next ab
        ' The connection is closed before the external program is started on the same file.
        conn.Close()

        pruf = TBTurNam.Text
        ' The database argument is built from LW, so it names the file the rows were written to.
        ' The inner quotes keep the path with spaces as one argument.
        Process.Start("C:\Bridgemate Pro\BMPro.exe", """" & LW & "Alles Bridge 2.0\Datenbank\" & pruf & ".bws""")
        ' These colours are reached only after a full run; the early Mitchell exit leaves both
        ' buttons unchanged.
        BtmBridgemate.BackColor = Color.DarkSlateGray
        BtmScoreErgebnisse.BackColor = Color.Red
    End Sub
End Class
