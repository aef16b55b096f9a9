' Fills the DGVSiegliste grid with a tournament's starting pairs, one row per pair, with the pair
' number in column 1. StartpaareAusDerDatenbankAuslesen builds the rows from the .bws database.
' SiegerlistenErsterstellung takes them from Startpaare.bri if that file exists, and otherwise
' numbers them in sequence. Both walk the sections by setting the shared bf, calling
' NurTurnierdatenAuslesen, and then reading the pruf arrays it leaves behind. Both end with
' FehlendePaareEntfernen, which repeats that per-section loop to drop each section's listed
' missing pair.
Imports System.Data.OleDb

Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    Sub StartpaareAusDerDatenbankAuslesen()
        ' The grid is rebuilt only when it holds at most two rows. With RowCount 2 the test is 1 >
        ' 1, so the grid is cleared and refilled; with RowCount 3 it is 2 > 1, and an existing
        ' list is left untouched.
        If (Me.DGVSiegliste.RowCount - 1 > 1) Then
            Exit Sub
        Else
            DGVSiegliste.Rows.Clear()

            ' The shared conn is opened once on the database named by dfDat under LW. It serves
            ' every query of every section and is closed only after both loops finish.
            conn = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & LW & "Alles Bridge 2.0\Datenbank\" & dfDat & ".bws")
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            For f = 1 To anzAbtges

                ' bf is set before NurTurnierdatenAuslesen runs, and the pruf3(1) read right after
                ' it is the number of tables looped over for section f.
                bf = f


                NurTurnierdatenAuslesen()

                For p As Integer = 1 To pruf3(1)

                    ' For each table, four lookups fetch the N, S, E and W names with Updated =
                    ' True, and two fetch the round-1 pair numbers; every query filters on Section
                    ' = f.
                    Using cmdg As New OleDbCommand("SELECT [Name] FROM [PlayerNumbers] " & "WHERE [Table]= ?  AND [Direction] = ? AND [Updated] = ? AND [Section] = ? ", conn)

                        ' OleDb binds ? placeholders by position, not by name, so these four
                        ' values must stay in the same order as Table, Direction, Updated and
                        ' Section in the SQL.
                        With cmdg.Parameters
                            .AddWithValue("?", p)
                            .AddWithValue("?", "N")
                            .AddWithValue("?", True)
                            .AddWithValue("?", f)
                        End With

                        ' If the query throws, erge1 is left empty. The
                        ' same holds for the other five lookups below.
                        Try
                            ' ExecuteScalar yields Nothing when no row matches, so an empty seat
                            ' and a failed query both leave the variable Nothing.
                            erge1 = cmdg.ExecuteScalar
                            cmdg.Dispose()
                        Catch ex As Exception
                            erge1 = Nothing
                        End Try
                    End Using

                    Using cmdgh As New OleDbCommand("SELECT [Name] FROM [PlayerNumbers] " & "WHERE [Table]= ?  AND [Direction] = ? AND [Updated] = ? AND [Section] = ? ", conn)

                        With cmdgh.Parameters
                            .AddWithValue("?", p)
                            .AddWithValue("?", "S")
                            .AddWithValue("?", True)
                            .AddWithValue("?", f)
                        End With

                        Try
                            erge = cmdgh.ExecuteScalar
                            cmdgh.Dispose()
                        Catch ex As Exception
                            erge = Nothing
                        End Try
                    End Using

                    Using cmdgj As New OleDbCommand("SELECT [Name] FROM [PlayerNumbers] " & "WHERE [Table]= ?  AND [Direction] = ? AND [Updated] = ? AND [Section] = ? ", conn)

                        With cmdgj.Parameters
                            .AddWithValue("?", p)
                            .AddWithValue("?", "E")
                            .AddWithValue("?", True)
                            .AddWithValue("?", f)
                        End With

                        Try
                            erg = cmdgj.ExecuteScalar
                            cmdgj.Dispose()
                        Catch ex As Exception
                            erg = Nothing
                        End Try
                    End Using

                    Using cmdgw As New OleDbCommand("SELECT [Name] FROM [PlayerNumbers] " & "WHERE [Table]= ?  AND [Direction] = ? AND [Updated] = ? AND [Section] = ? ", conn)

                        With cmdgw.Parameters
                            .AddWithValue("?", p)
                            .AddWithValue("?", "W")
                            .AddWithValue("?", True)
                            .AddWithValue("?", f)
                        End With

                        Try
                            erg1 = cmdgw.ExecuteScalar
                            cmdgw.Dispose()
                        Catch ex As Exception
                            erg1 = Nothing
                        End Try
                    End Using

                    ' Only round 1 is read, which gives the pair numbers seated at each table at
                    ' the start.
                    Using cmdg1 As New OleDbCommand("SELECT [NSPair] FROM [RoundData] " & "WHERE [Table]= ?  AND [Round] = ? AND [Section] = ? ", conn)

                        With cmdg1.Parameters
                            .AddWithValue("?", p)
                            .AddWithValue("?", 1)
                            .AddWithValue("?", f)
                        End With

                        Try
                            erg2 = cmdg1.ExecuteScalar
                            cmdg1.Dispose()
                        Catch ex As Exception
                            erg2 = Nothing
                        End Try
                    End Using

                    Using cmdg2 As New OleDbCommand("SELECT [EWPair] FROM [RoundData] " & "WHERE [Table]= ?  AND [Round] = ? AND [Section] = ? ", conn)

                        With cmdg2.Parameters
                            .AddWithValue("?", p)
                            .AddWithValue("?", 1)
                            .AddWithValue("?", f)
                        End With

                        Try
                            erg3 = cmdg2.ExecuteScalar
                            cmdg2.Dispose()
                        Catch ex As Exception
                            erg3 = Nothing
                        End Try
                    End Using

                    ' Each table gives two rows, the NS pair and then the EW pair, with the pair
                    ' number in column 1 and the names joined in column 2. A Nothing name
                    ' concatenates as empty, so North "A" with no South gives "A - ".
                    Me.DGVSiegliste.Rows.Add(New Object() {Nothing, erg2, erge1 & " - " & erge, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
                    Me.DGVSiegliste.Rows.Add(New Object() {Nothing, erg3, erg & " - " & erg1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})

                Next
            Next
            conn.Close()

            ' The final row is shrunk to one pixel high; FehlendePaareEntfernen does not check
            ' that row either.
            Me.DGVSiegliste.Rows(Me.DGVSiegliste.RowCount - 1).Height = 1

            ' anzAbtges is passed so the removal walks the same sections as the loop above.
            FehlendePaareEntfernen(anzAbtges)
        End If
    End Sub

    ''' <summary>
    ''' Rows are appended to whatever the grid already holds; this method never clears it.
    ''' </summary>
    Sub SiegerlistenErsterstellung()
        Dim anzRow As Integer
        Dim pg As Integer
        Dim f As Integer
        Dim pg1 As Integer
        Dim p As Integer
        bf = 1
        NurTurnierdatenAuslesen()

        Dat = New System.IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Startpaare.bri")
        ' Whether Startpaare.bri exists decides the source: read from the file, or numbered in
        ' sequence.
        If Dat.Exists = True Then
            bf = 1

            NurTurnierdatenAuslesen()

            ' This loop adds no rows; its last call leaves the pruf values for section pruf1(1).
            For pg1 = 1 To pruf1(1)
                bf = pg1
                NurTurnierdatenAuslesen()
            Next
        Else
            For pg1 = 1 To pruf1(1)
                bf = pg1
                NurTurnierdatenAuslesen()

                ' When pruf1(0) and pruf1(1) are both 1, numbering is forced to start at 1.
                If pruf1(0) = 1 And pruf1(1) = 1 Then
                    pruf3(5) = 1
                End If
                ' Each table gives two pair numbers. With pruf3(5) = 11 and pruf3(1) = 5, p runs
                ' from 11 to 11 + 10 - 1 = 20, which adds ten rows.
                For p = pruf3(5) To CInt(pruf3(5)) + CInt(pruf3(1)) * 2 - 1
                    Me.DGVSiegliste.Rows.Add(New Object() {Nothing, p, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
                Next
            Next
            ' Jumps past the file reading and the button check straight to Weiter.
            GoTo Weiter
        End If

        ' The file holds an Int32 row count, then four strings per row. The marker "leer" becomes
        ' Nothing, and the four values fill columns 1, 2, 8 and 9.
        st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Startpaare.bri", System.IO.FileMode.Open, System.IO.FileAccess.Read)
        Br = New System.IO.BinaryReader(st)
        Try
            anzRow = Br.ReadInt32
            For f = 0 To anzRow - 1

                pruf = Br.ReadString
                If pruf = "leer" Then
                    pruf = Nothing
                End If
                cel1 = pruf

                pruf = Br.ReadString
                If pruf = "leer" Then
                    pruf = Nothing
                End If
                cel2 = pruf

                pruf = Br.ReadString
                If pruf = "leer" Then
                    pruf = Nothing
                End If
                cel3 = pruf

                pruf = Br.ReadString
                If pruf = "leer" Then
                    pruf = Nothing
                End If
                cel4 = pruf
                Me.DGVSiegliste.Rows.Add(New Object() {Nothing, cel1, cel2, Nothing, Nothing, Nothing, Nothing, Nothing, cel3, cel4, Nothing, Nothing, Nothing, Nothing})

            Next
        Finally
            ' Closing the reader in Finally also closes st, even when a read throws partway
            ' through a row.
            Br.Close()
        End Try
        ' This check is reached only on the file path.
        If pruf2(2) = True Then
            BtmGetrSieglist.Visible = False
        End If

Weiter:

        ' pruf1(1) serves as the section count here, the same bound as the numbering loop.
        FehlendePaareEntfernen(pruf1(1))

        ' Each row is deselected so that no row appears highlighted after the build.
        For pg = 0 To Me.DGVSiegliste.RowCount - 1
            Me.DGVSiegliste.Rows(pg).Selected = False
        Next
    End Sub

    ''' <summary>
    ''' For each of the sections 1 to AnzAbt with a numeric pruf3(4), the first row whose column 1
    ''' equals it is removed. The last grid row is never checked.
    ''' </summary>
    Sub FehlendePaareEntfernen(AnzAbt As Integer)
        Dim FehlPaar As Integer
        For pg1 = 1 To AnzAbt
            bf = pg1

            NurTurnierdatenAuslesen()

            ' Sections whose pruf3(4) is not numeric have no pair removed.
            If IsNumeric(pruf3(4)) = True Then
                FehlPaar = pruf3(4)

                For p1 = 0 To Me.DGVSiegliste.RowCount - 2

                    If Me.DGVSiegliste.Rows(p1).Cells(1).Value = FehlPaar Then
                        ' Leaving the loop right after Remove matters, because later rows shift up
                        ' one index and the bound RowCount - 2 was fixed before the removal.
                        Me.DGVSiegliste.Rows.Remove(Me.DGVSiegliste.Rows(p1))
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

End Class
