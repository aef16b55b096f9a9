' Scores one bridge board result held in text fields as a North/South score, writes a board's
' score grid to a binary file and reads a tournament's fixed-layout settings file back into
' arrays. DasErgebnisAuswerten reads shared fields: the contract in erge, the result in erge1, the
' declarer letter in erg and a number in bbx that is folded onto board 1 to 16. It leaves its
' output in ScNS. BoardGemNrSichern and NurTurnierdatenAuslesen build their paths from LW, the
' tournament name in TBTurNam and a number field, and share the stream fields st, Bw and Br.
Partial Public Class frmBridgematePaar
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Expects erge as level, space, strain letter, space and an optional x or xx (for example "4 S
    ''' x"), or "PASS"; erge1 as "=", "+n" or "-n"; erg as N, S, E or W. Vulnerability comes from
    ''' the board number bc and follows the usual duplicate rotation: North/South are vulnerable on
    ''' boards 2, 4, 5, 7, 10, 12, 13 and 15, East/West on boards 3, 4, 6, 7, 9, 10, 13 and 16.
    ''' </summary>
    Sub DasErgebnisAuswerten()

        ' bc holds the board number 1 to 16, bb the running score and ba the value of one
        ' overtrick; bd is added in the game branch while still at its initial 0.
        Dim bb, bd, bc, ba As Integer

        ' The double marks are read at position 5, as in "4 S x"; "3 NT x" becomes "3 N x" so that
        ' a doubled notrump contract is read the same way.
        erge = Replace(erge, "NT", "N")
        ' Each block of 16 numbers maps onto boards 1 to 16, e.g. Nrx 37 gives bc 5; outside 1 to
        ' 80 bc stays 0, which matches no vulnerability set.
        Nrx = bbx
        'Eintragung der Kontrakte von 16 Spielen, enthaltend die günstigen bzw. ungünstigen, eine mehrfache oder einfache Verfehlung und die Durchschnitte
        If Nrx >= 1 And Nrx <= 16 Then
            bc = Nrx                                                                    'Ost
        ElseIf Nrx >= 17 And Nrx <= 32 Then
            bc = Nrx - 16                                                              'Süd
        ElseIf Nrx >= 33 And Nrx <= 48 Then
            bc = Nrx - 32                                                              'West
        ElseIf Nrx >= 49 And Nrx <= 64 Then
            bc = Nrx - 48                                                              'Nord
        ElseIf Nrx >= 65 And Nrx <= 80 Then
            bc = Nrx - 64                                                              'Nord-Süd
        End If

        'eingestellte Doubletten des Spieles auswerten 
        If erge = "PASS" Then
            ' A passed-out board scores zero for both sides.
            ScNS = "0"
        Else
            ' InStr returns a position, so any result containing a minus sign counts as a failed
            ' contract; the undertrick count is read from erge1 after its first character, e.g.
            ' "-2" gives 2.
            If InStr(erge1, "-") Then
                'Doubletten zum Minuskontrakt
                If (erg = "N" Or erg = "S") And (bc = 1 Or bc = 3 Or bc = 6 Or bc = 8 Or bc = 9 Or bc = 11 Or bc = 14 Or bc = 16) Then
                    ' Non-vulnerable North/South declarer. "xx" is tested before "x" because a
                    ' redoubled string also has x at position 5. Redoubled scores 200, 600 and
                    ' 1000, then 600 more per undertrick, e.g. -5 gives 1000 + 2*600 = 2200.
                    If Mid(erge, 5, 2) = "xx" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            bb = 200
                            GoTo MinusAusgabe
                        ElseIf CInt(Mid(erge1, 2)) = 2 Then
                            bb = 600
                            GoTo MinusAusgabe
                        ElseIf CInt(Mid(erge1, 2)) = 3 Then
                            bb = 1000
                            GoTo MinusAusgabe
                        ElseIf CInt(Mid(erge1, 2)) > 3 Then
                            bb = 1000 + ((CDbl(Mid(erge1, 2)) - 3) * 600)
                            GoTo MinusAusgabe
                        End If
                    ElseIf Mid(erge, 5, 1) = "x" Then
                        ' Doubled non-vulnerable scores 100, 300 and 500, then 300 more per
                        ' undertrick, e.g. -4 gives 800.
                        If CInt(Mid(erge1, 2)) = 1 Then
                            bb = 100
                            GoTo MinusAusgabe
                        ElseIf CInt(Mid(erge1, 2)) = 2 Then
                            bb = 300
                            GoTo MinusAusgabe
                        ElseIf CInt(Mid(erge1, 2)) = 3 Then
                            bb = 500
                            GoTo MinusAusgabe
                        ElseIf CInt(Mid(erge1, 2)) > 3 Then
                            bb = 500 + ((CDbl(Mid(erge1, 2)) - 3) * 300)
                            GoTo MinusAusgabe
                        End If
                    End If
                    ' Undoubled non-vulnerable undertricks cost 50 each; every path jumps to
                    ' MinusAusgabe, so the block for a made contract is skipped.
                    bb = CInt(Mid(erge1, 2)) * 50
                    GoTo MinusAusgabe
                    'Doubletten zum Plus kontrakt
                ElseIf (erg = "N" Or erg = "S") And (bc = 2 Or bc = 4 Or bc = 5 Or bc = 7 Or bc = 10 Or bc = 12 Or bc = 13 Or bc = 15) Then
                    ' Vulnerable North/South declarer: redoubled costs 600 per undertrick less 200
                    ' (-1 gives 400, -2 gives 1000), doubled 300 less 100 (-3 gives 800),
                    ' undoubled 100 each.
                    If Mid(erge, 5, 2) = "xx" Then
                        bb = CInt(Mid(erge1, 2)) * 600 - 200
                        GoTo MinusAusgabe
                    ElseIf Mid(erge, 5, 1) = "x" Then
                        bb = CInt(Mid(erge1, 2)) * 300 - 100
                        GoTo MinusAusgabe
                    End If
                    bb = CDbl(Mid(erge1, 2)) * 100
                    GoTo MinusAusgabe
                ElseIf (erg = "E" Or erg = "W") And (bc = 1 Or bc = 2 Or bc = 5 Or bc = 8 Or bc = 11 Or bc = 12 Or bc = 14 Or bc = 15) Then
                    ' Non-vulnerable East/West declarer uses the same table as North/South; only
                    ' the sign set at MinusAusgabe differs.
                    If Mid(erge, 5, 2) = "xx" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            bb = 200
                            GoTo MinusAusgabe
                        ElseIf CInt(Mid(erge1, 2)) = 2 Then
                            bb = 600
                            GoTo MinusAusgabe
                        ElseIf CInt(Mid(erge1, 2)) = 3 Then
                            bb = 1000
                            GoTo MinusAusgabe
                        ElseIf CInt(Mid(erge1, 2)) > 3 Then
                            bb = 1000 + ((CDbl(Mid(erge1, 2)) - 3) * 600)
                            GoTo MinusAusgabe
                        End If
                    ElseIf Mid(erge, 5, 1) = "x" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            bb = 100
                            GoTo MinusAusgabe
                        ElseIf CInt(Mid(erge1, 2)) = 2 Then
                            bb = 300
                            GoTo MinusAusgabe
                        ElseIf CInt(Mid(erge1, 2)) = 3 Then
                            bb = 500
                            GoTo MinusAusgabe
                        ElseIf CInt(Mid(erge1, 2)) > 3 Then
                            bb = 500 + ((CDbl(Mid(erge1, 2)) - 3) * 300)
                            GoTo MinusAusgabe
                        End If
                    End If
                    bb = CInt(Mid(erge1, 2)) * 50
                    GoTo MinusAusgabe
                ElseIf (erg = "E" Or erg = "W") And (bc = 3 Or bc = 4 Or bc = 6 Or bc = 7 Or bc = 9 Or bc = 10 Or bc = 13 Or bc = 16) Then
                    ' Vulnerable East/West declarer uses the same formulas as the vulnerable
                    ' North/South case.
                    If Mid(erge, 5, 2) = "xx" Then
                        bb = CInt(Mid(erge1, 2)) * 600 - 200
                        GoTo MinusAusgabe
                    ElseIf Mid(erge, 5, 1) = "x" Then
                        bb = CInt(Mid(erge1, 2)) * 300 - 100
                        GoTo MinusAusgabe
                    End If
                    bb = CDbl(Mid(erge1, 2)) * 100
                    GoTo MinusAusgabe
                End If
            End If

            'Auswerten bei Doublette auf den Plus - Kontrakt - Start
            If erge1.StartsWith("=") Or erge1.StartsWith("+") Then 'Auswerten des Durchschnitten
                ' Trick score for a made contract: notrump is 30 per level plus 10 (3 N gives
                ' 100), majors 30 and minors 20; ba keeps the undoubled overtrick value.
                If Mid(erge, 3, 1) = "N" Then
                    bb = CDbl(Mid(erge, 1, 1)) * 30 + 10
                    ba = 30
                ElseIf Mid(erge, 3, 1) = "S" Or Mid(erge, 3, 1) = "H" Then
                    bb = CDbl(Mid(erge, 1, 1)) * 30
                    ba = 30
                ElseIf Mid(erge, 3, 1) = "D" Or Mid(erge, 3, 1) = "C" Then
                    bb = CDbl(Mid(erge, 1, 1)) * 20
                    ba = 20
                End If

                ' Doubling multiplies the trick score by 2 and redoubling by 4 before the
                ' comparison with 100 decides between partscore and game.
                If Mid(erge, 5, 2) = "xx" Then
                    bb *= 4
                ElseIf Mid(erge, 5, 1) = "x" Then
                    bb *= 2
                End If

                ' Partscore: the 50 bonus and the 50 or 100 for a double or redouble are added as
                ' one sum (100 or 150). Doubled overtricks are worth 100 each and redoubled 200,
                ' twice that when AlleinspielerInGefahr returns True. Example: "2 S" with "+1"
                ' gives 60 + 50 + 30 = 140.
                If bb < 100 Then
                    Dim vf As Integer = 1
                    If AlleinspielerInGefahr(erg, bc) Then vf = 2
                    If Mid(erge, 5, 2) = "xx" Then
                        bb += 150
                        If Mid(erge1, 1, 1) = "=" Then
                        Else
                            bb += CInt(Mid(erge1, 2)) * 200 * vf
                        End If
                        ba = 200
                    ElseIf Mid(erge, 5, 1) = "x" Then
                        bb += 100
                        If Mid(erge1, 1, 1) = "=" Then
                        Else
                            bb += CInt(Mid(erge1, 2)) * 100 * vf
                        End If
                        ba = 100
                    Else
                        If Mid(erge1, 1, 1) = "=" Then
                            bb += 50
                        Else
                            bb += 50 + (CInt(Mid(erge1, 2)) * ba)
                        End If
                    End If
                ElseIf bb >= 100 Then
                    ' Game or more, non-vulnerable: 50 or 100 for a double or redouble, a 300 game
                    ' bonus and 500 more for a small slam; doubled overtricks become 100 and
                    ' redoubled 200.
                    If (erg = "N" Or erg = "S") And (bc = 1 Or bc = 3 Or bc = 6 Or bc = 8 Or bc = 9 Or bc = 11 Or bc = 14 Or bc = 16) Then
                        If Mid(erge, 5, 2) = "xx" Then
                            ba = 200
                            bb += 100
                        ElseIf Mid(erge, 5, 1) = "x" Then
                            ba = 100
                            bb += 50
                        End If
                        bb += 300
                        If CDbl(Mid(erge, 1, 1)) = 6 Then
                            bb += 500
                        ElseIf CDbl(Mid(erge, 1, 1)) = 7 Then
                            bb += 1000
                            ' A grand slam can take no overtricks, so it jumps straight to the
                            ' output.
                            GoTo PlusAusgabe
                        End If

                    ElseIf (erg = "E" Or erg = "W") And (bc = 1 Or bc = 2 Or bc = 5 Or bc = 8 Or bc = 11 Or bc = 12 Or bc = 14 Or bc = 15) Then
                        If Mid(erge, 5, 2) = "xx" Then
                            ba = 200
                            bb += 100
                        ElseIf Mid(erge, 5, 1) = "x" Then
                            ba = 100
                            bb += 50
                        End If
                        bb += 300
                        If CDbl(Mid(erge, 1, 1)) = 6 Then
                            bb += 500
                        ElseIf CDbl(Mid(erge, 1, 1)) = 7 Then
                            bb += 1000
                            GoTo PlusAusgabe
                        End If

                    ElseIf (erg = "N" Or erg = "S") And (bc = 2 Or bc = 4 Or bc = 5 Or bc = 7 Or bc = 10 Or bc = 12 Or bc = 13 Or bc = 15) Then
                        ' Vulnerable: a 500 game bonus, 750 more for a small slam and 1500 for a
                        ' grand slam; doubled overtricks are 200 and redoubled 400. Example: "4 H"
                        ' with "=" gives 120 + 500 = 620.
                        pruf = Mid(erge, 5, 2)
                        If Mid(erge, 5, 2) = "xx" Then
                            ba = 400
                            bb += 100
                        ElseIf Mid(erge, 5, 1) = "x" Then
                            ba = 200
                            bb += 50
                        End If
                        bb += 500
                        If CDbl(Mid(erge, 1, 1)) = 6 Then
                            bb += 750
                        ElseIf CDbl(Mid(erge, 1, 1)) = 7 Then
                            bb += 1500
                            GoTo PlusAusgabe
                        End If
                    ElseIf (erg = "E" Or erg = "W") And (bc = 3 Or bc = 4 Or bc = 6 Or bc = 7 Or bc = 9 Or bc = 10 Or bc = 13 Or bc = 16) Then
                        If Mid(erge, 5, 2) = "xx" Then
                            ba = 400
                            bb += 100
                        ElseIf Mid(erge, 5, 1) = "x" Then
                            ba = 200
                            bb += 50
                        End If
                        bb += 500
                        If CDbl(Mid(erge, 1, 1)) = 6 Then
                            bb += 750
                        ElseIf CDbl(Mid(erge, 1, 1)) = 7 Then
                            bb += 1500
                            GoTo PlusAusgabe
                        End If
                    End If
                    ' bb is at least 100 at this point, so only the Else branch runs. Mid(erge1,
                    ' 1) compares the whole result string with "=". Example: "4 S" with "+2"
                    ' non-vulnerable gives 120 + 300 + 60 = 480.
                    If bb < 100 Then
                        If Mid(erge1, 1) = "=" Then
                        Else
                            bb += CInt(Mid(erge1, 2)) * ba
                        End If
                        bb += bd
                    Else
                        bb += bd
                        If Mid(erge1, 1) = "=" Then
                        Else
                            bb += CInt(Mid(erge1, 2)) * ba
                        End If
                    End If
                End If
            End If

            'Auswerten bei Doublette auf den Plus - Kontrakt - Ende

PlusAusgabe:
            ' Scores are written from the North/South view: a contract made by N or S is positive,
            ' and one made by E or W gets the "   - " prefix.
            If erg = "N" Or erg = "S" Then
                ScNS = bb
            ElseIf erg = "E" Or erg = "W" Then
                ScNS = "   - " & bb
            Else
MinusAusgabe:
                ' Reached by GoTo once the undertricks are counted. The signs are reversed here
                ' because the defenders score. With no valid declarer and bb at 0, the score is
                ' cleared to Nothing.
                If erg = "N" Or erg = "S" Then
                    ScNS = "   - " & bb
                ElseIf erg = "E" Or erg = "W" Then
                    ScNS = bb
                Else
                    If bb = 0 Then
                        ScNS = Nothing
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes the score grid of board SichBo to its .bri file: first the row count, leaving out the
    ''' grid's last row, then five values per row in column order.
    ''' </summary>
    Public Sub BoardGemNrSichern()
        Dim s, z As Integer
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Board" & SichBo & ".bri", IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
        Bw = New IO.BinaryWriter(st)
        Try
            Bw.Write(DGVScoreZet.RowCount - 1)

            For z = 0 To DGVScoreZet.RowCount - 2
                For s = 0 To 4
                    ' Columns 1 and 3 are passed as Object, so late binding picks the Write
                    ' overload from the cell's runtime type, and a reader must expect that type;
                    ' the other columns are always written as strings.
                    If s = 1 Or s = 3 Then
                        Bw.Write(DGVScoreZet.Rows(z).Cells(s).Value)
                    Else
                        ' An empty cell gets the marker "leer" before writing so that a string is
                        ' written. Column 2 keeps the marker in the grid.
                        If DGVScoreZet.Rows(z).Cells(s).Value = Nothing Then
                            DGVScoreZet.Rows(z).Cells(s).Value = "leer"
                        End If
                        Bw.Write(CStr(DGVScoreZet.Rows(z).Cells(s).Value))
                        If s = 0 Or s = 4 Then
                            ' After writing, columns 0 and 4 drop the marker again and are rounded to
                            ' one decimal. An empty cell stays empty.
                            If CStr(DGVScoreZet.Rows(z).Cells(s).Value) = "leer" Then DGVScoreZet.Rows(z).Cells(s).Value = Nothing
                            ' Multiplying by 1 turns the cell text into a number before rounding,
                            ' e.g. 12.37 becomes 12.4.
                            If DGVScoreZet.Rows(z).Cells(s).Value <> Nothing Then DGVScoreZet.Rows(z).Cells(s).Value = Math.Round(DGVScoreZet.Rows(z).Cells(s).Value * 1, 1)
                        End If
                    End If
                Next
            Next
        Finally
            ' Closing the writer also closes the underlying stream st.
            Bw.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the settings of the tournament numbered bf into Pruf1, pruf2, pruf3 and pruf4, or
    ''' shows an error if the file does not exist.
    ''' </summary>
    Sub NurTurnierdatenAuslesen()
        Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Turnierdaten" & bf & ".bri")
        If Dat.Exists = True Then 'VB gibt grüne Flagge zum Starten des Einlesevorgangs von Dateien vom PC in den VBC oder gibt roten Flagge wenn progeammseitig keine Dateien eingelesen werden können
            st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Turnierdaten" & bf & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New IO.BinaryReader(st)
            ' Values are read in a fixed order: 2 strings, 4 booleans, 10 strings and 2 booleans.
            ' The writer must use the same order, or every later read goes out of step.
            Pruf1 = {Br.ReadString, Br.ReadString}
            pruf2 = {Br.ReadBoolean, Br.ReadBoolean, Br.ReadBoolean, Br.ReadBoolean}
            pruf3 = {Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString}
            pruf4 = {Br.ReadBoolean, Br.ReadBoolean}
            Br.Close()
            ' The "leer" marker stands for an empty value: entries 4, 5, 8 and 9 become 0, and
            ' entries 6 and 7 become Nothing.
            If pruf3(4) = "leer" Then
                pruf3(4) = 0
            End If
            If pruf3(5) = "leer" Then
                pruf3(5) = 0
            End If
            If pruf3(6) = "leer" Then
                pruf3(6) = Nothing
            End If
            If pruf3(7) = "leer" Then
                pruf3(7) = Nothing
            End If
            If pruf3(8) = "leer" Then
                pruf3(8) = 0
            End If
            If pruf3(9) = "leer" Then
                pruf3(9) = 0
            End If

        Else
            ' No file was found, so the four arrays keep their previous contents.
            MsgBox("Für das ausgewählte Turnier sind keine Daten vorhanden!", MsgBoxStyle.Critical)

        End If

    End Sub

End Class
