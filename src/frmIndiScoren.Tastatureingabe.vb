' Keyboard entry of one board's scores for an individual tournament, working on the score grid
' DGVScoreZet, the ranking grid DGVSiegliste and the row cursor ZN that they share.
' ScorezettelDatenSuchen reads a saved board file into DGVScoreZet only long enough to find where
' player Spi sat, leaves that seat's result in ScoBoNr, then empties the grid. TBScoNS_KeyDown
' reads the typed text on Enter and chooses a branch by its content: split score, "&" or "§"
' input, a zero, an empty box or a plain score. Every one of these branches ends in ScoreEintrag,
' while the Up and Down keys move ZN and copy that row into the entry boxes. The buttons clear or
' swap the current row, or show the input format before typing.
Imports System.IO

Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    Sub ScorezettelDatenSuchen()
        DGVScoreZet.Rows.Clear()
        Dim Anz As Integer
        Dim BoNr As String
        ' The file name is built from the board number, so Bod = 7 gives "\Board7.bri".
        BoNr = "\Board" & Bod & ".bri"

        ' The file is opened read-only, and a missing board file makes this throw before the grid
        ' is filled.
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & BoNr,
                            FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        ' The file holds a record count, then that many records of seven fields in the order
        ' string, int, int, string, int, int, string, filling grid columns 0 to 6; the read order
        ' must match the order in which the file was written.
        Anz = Br.ReadInt32
        For i As Integer = 0 To Anz - 1
            DGVScoreZet.Rows.Add(Br.ReadString, Br.ReadInt32, Br.ReadInt32,
                                 Br.ReadString, Br.ReadInt32, Br.ReadInt32, Br.ReadString)
        Next
        ' Closing the BinaryReader also closes the FileStream under it.
        Br.Close()
        ' The seats are tested in the order North (column 1), South (2), East (4), West (5); the
        ' first row and seat holding Spi wins. If Spi is never found, ScoBoNr keeps whatever it
        ' held before.
        For i As Integer = 0 To Anz - 1
            If DGVScoreZet.Rows(i).Cells(1).Value = Spi Then
                ' A result of "leer" is turned into "0" so that FormatNumber gets a number to
                ' format with one decimal.
                If DGVScoreZet.Rows(i).Cells(0).Value = "leer" Then DGVScoreZet.Rows(i).Cells(0).Value = "0"
                ' ScoBoNr holds the seat's result, the board, the seat name, the partner, the
                ' score and the two opponents; North/South take their result from column 0.
                ScoBoNr = New String() {FormatNumber(DGVScoreZet.Rows(i).Cells(0).Value, 1),
                                        Bod, "Nord", DGVScoreZet.Rows(i).Cells(2).Value,
                                        Trim(DGVScoreZet.Rows(i).Cells(3).Value), DGVScoreZet.Rows(i).Cells(4).Value,
                                        DGVScoreZet.Rows(i).Cells(5).Value}

                Exit For

            ElseIf DGVScoreZet.Rows(i).Cells(2).Value = Spi Then
                If DGVScoreZet.Rows(i).Cells(0).Value = "leer" Then DGVScoreZet.Rows(i).Cells(0).Value = "0"
                ScoBoNr = {FormatNumber(DGVScoreZet.Rows(i).Cells(0).Value, 1),
                           Bod, "S&uuml;d", DGVScoreZet.Rows(i).Cells(1).Value,
                           DGVScoreZet.Rows(i).Cells(3).Value, DGVScoreZet.Rows(i).Cells(4).Value,
                           DGVScoreZet.Rows(i).Cells(5).Value}

                Exit For

            ElseIf DGVScoreZet.Rows(i).Cells(4).Value = Spi Then
                If DGVScoreZet.Rows(i).Cells(6).Value = "leer" Then DGVScoreZet.Rows(i).Cells(6).Value = "0"
                ' East/West take their result from column 6, and their opponents are the
                ' North/South players in columns 1 and 2.
                ScoBoNr = {FormatNumber(DGVScoreZet.Rows(i).Cells(6).Value, 1),
                           Bod, "Ost", DGVScoreZet.Rows(i).Cells(5).Value,
                           DGVScoreZet.Rows(i).Cells(3).Value, DGVScoreZet.Rows(i).Cells(1).Value,
                           DGVScoreZet.Rows(i).Cells(2).Value}

                Exit For

            ElseIf DGVScoreZet.Rows(i).Cells(5).Value = Spi Then
                If DGVScoreZet.Rows(i).Cells(6).Value = "leer" Then DGVScoreZet.Rows(i).Cells(6).Value = "0"
                ScoBoNr = {FormatNumber(DGVScoreZet.Rows(i).Cells(6).Value, 1),
                           Bod, "West", DGVScoreZet.Rows(i).Cells(4).Value,
                           DGVScoreZet.Rows(i).Cells(3).Value, DGVScoreZet.Rows(i).Cells(1).Value,
                           DGVScoreZet.Rows(i).Cells(2).Value}
                Exit For
            End If

        Next
        ' The grid is emptied again, so only ScoBoNr carries anything out of this method.
        DGVScoreZet.Rows.Clear()

    End Sub

    Sub GegPaarnamenInDerSiegerlisteSuchen()
        ' The search leaves out the grid's last row and stops at the first row whose column 1
        ' equals Spige; with no match, GegPaNrNa is left unchanged.
        For i As Integer = 0 To DGVSiegliste.RowCount - 2
            If DGVSiegliste.Rows(i).Cells(1).Value = Spige Then
                GegPaNrNa = {DGVSiegliste.Rows(i).Cells(2).Value,
                             DGVSiegliste.Rows(i).Cells(1).Value,
                             DGVSiegliste.Rows(i).Cells(5).Value,
                             DGVSiegliste.Rows(i).Cells(6).Value,
                             DGVSiegliste.Rows(i).Cells(7).Value}
                Exit For
            End If
        Next
    End Sub

    Private Sub BtmSonderPkt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtmSonderPkt.Click
        frmIndiSonderpunkte.Show()
    End Sub

    Private Sub BtmSplitScore_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtmSplitScore.Click
        ' A DarkSlateGray BtmBoAbLeg stands for "no board", and the input help is then not shown.
        If BtmBoAbLeg.BackColor = Color.DarkSlateGray Then
            MsgBox("Es ist kein Board vorhanden", vbCritical)
            Exit Sub

        End If
        MsgBox("Die Eingabe erfolgt über die Tastatur - siehe Beispiel - und wird mit Enter abgeschlossen " & vbCrLf _
               & vbLf & " Beispiel: -100&100", vbInformation)
        TBScoNS.Text = ""
        TBScoNS.Focus()
    End Sub

    Private Sub TBScoNS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBScoNS.KeyDown

        ' A grid with at most one row holds no score rows, so every key is refused.
        If DGVScoreZet.RowCount <= 1 Then
            MsgBox("Es ist kein Board geöffnet!", vbCritical)
            TBScoNS.Focus()
            Exit Sub

        End If
        If e.KeyCode = Keys.Enter Then

#Region "Eingabeoption Split Score"
            ' Split scores look like "60%40". The first part applies to North/South (columns 1 and
            ' 2), the second to East/West (columns 4 and 5). A 60 sets column 11 and a 40 sets
            ' column 12 of each player's ranking row. Other numbers mark nothing, but ScoreEintrag
            ' still runs.
            If InStr(TBScoNS.Text, "%") <> 0 Then
                Dim s() As String
                ' "60%40" splits into s(0) = "60" and s(1) = "40"; any text after a second "%" is
                ' ignored.
                s = Split(TBScoNS.Text, "%")
                ' A part that is not a number is refused with a beep, before anything is marked.
                If Not IsNumeric(s(0)) Or Not IsNumeric(s(1)) Then
                    Beep()
                    TBScoNS.Focus()
                    Exit Sub
                End If
                If s(0) = 60 Then
                    For i As Integer = 0 To DGVSiegliste.RowCount - 2
                        ' Each of these loops marks only the first ranking row whose player number
                        ' matches the seat in row ZN.
                        If DGVScoreZet.Rows(ZN).Cells(1).Value = DGVSiegliste.Rows(i).Cells(1).Value Then
                            DGVSiegliste.Rows(i).Cells(11).Value = "1"
                            Exit For

                        End If
                    Next
                    For i As Integer = 0 To DGVSiegliste.RowCount - 2
                        If DGVScoreZet.Rows(ZN).Cells(2).Value = DGVSiegliste.Rows(i).Cells(1).Value Then
                            DGVSiegliste.Rows(i).Cells(11).Value = "1"
                            Exit For

                        End If
                    Next

                End If
                If s(0) = 40 Then
                    For i As Integer = 0 To DGVSiegliste.RowCount - 2
                        If DGVScoreZet.Rows(ZN).Cells(1).Value = DGVSiegliste.Rows(i).Cells(1).Value Then
                            DGVSiegliste.Rows(i).Cells(12).Value = "1"
                            Exit For

                        End If
                    Next
                    For i As Integer = 0 To DGVSiegliste.RowCount - 2
                        If DGVScoreZet.Rows(ZN).Cells(2).Value = DGVSiegliste.Rows(i).Cells(1).Value Then
                            DGVSiegliste.Rows(i).Cells(12).Value = "1"
                            Exit For

                        End If
                    Next
                End If
                If s(1) = 60 Then
                    For i As Integer = 0 To DGVSiegliste.RowCount - 2
                        If DGVScoreZet.Rows(ZN).Cells(4).Value = DGVSiegliste.Rows(i).Cells(1).Value Then
                            DGVSiegliste.Rows(i).Cells(11).Value = "1"
                            Exit For

                        End If
                    Next
                    For i As Integer = 0 To DGVSiegliste.RowCount - 2
                        If DGVScoreZet.Rows(ZN).Cells(5).Value = DGVSiegliste.Rows(i).Cells(1).Value Then
                            DGVSiegliste.Rows(i).Cells(11).Value = "1"
                            Exit For

                        End If
                    Next
                End If

                If s(1) = 40 Then
                    For i As Integer = 0 To DGVSiegliste.RowCount - 2
                        If DGVScoreZet.Rows(ZN).Cells(4).Value = DGVSiegliste.Rows(i).Cells(1).Value Then
                            DGVSiegliste.Rows(i).Cells(12).Value = "1"
                            Exit For

                        End If
                    Next
                    For i As Integer = 0 To DGVSiegliste.RowCount - 2
                        If DGVScoreZet.Rows(ZN).Cells(5).Value = DGVSiegliste.Rows(i).Cells(1).Value Then
                            DGVSiegliste.Rows(i).Cells(12).Value = "1"
                            Exit For

                        End If
                    Next
                End If
                ' ScoreEintrag runs whether or not any mark was set.
                ScoreEintrag()
                TBScoNS.Focus()
                Exit Sub

            End If
#End Region

#Region "GoTo Feld"
            ' Text with "&" goes to ScoreEintrag unchanged; it is not written into column 3 here
            ' and gets no appended "0".
            If InStr(TBScoNS.Text, "&") <> 0 Then
                ScoreEintrag()
                TBScoNS.Focus()
                Exit Sub

            End If
#End Region

            ' A "§" marks a score of the first group of a fouled board, as BTmFouldBoard_Click
            ' explains; it is passed on unchanged like "&".
            If InStr(TBScoNS.Text, "§") <> 0 Then
                ScoreEintrag()
                TBScoNS.Focus()
                Exit Sub

            End If
#Region "Wenn kein Spiel eingetragen ist"
            ' A "0" on a row without a score goes through unchanged, so it is not turned into "00"
            ' below.
            If DGVScoreZet.Rows(ZN).Cells(3).Value = Nothing And TBScoNS.Text = "0" Then
                ScoreEintrag()
                TBScoNS.Focus()
                Exit Sub
            End If
#End Region

            ' An empty box on a row with no score copies the score of the row above. ZN > 0 keeps
            ' ZN - 1 valid, and ZN < RowCount - 1 keeps the grid's last row out.
            If TBScoNS.Text = "" And (ZN > 0 And ZN < DGVScoreZet.RowCount - 1) And DGVScoreZet.Rows(ZN).Cells(3).Value = "" Then
                DGVScoreZet.Rows(ZN).Cells(3).Value = DGVScoreZet.Rows(ZN - 1).Cells(3).Value
                ScoreEintrag()
                TBScoNS.Focus()
                Exit Sub

            End If
            If TBScoNS.Text <> Nothing Then
                ' Scores are typed in tens and a "0" is appended here: "42" is stored as "420" and
                ' "-10" as "-100". The row's own stored score, which the arrow keys put into the
                ' box, is taken as it stands.
                If Trim(TBScoNS.Text) <> Trim(DGVScoreZet.Rows(ZN).Cells(3).Value) Then TBScoNS.Text = TBScoNS.Text & "0"
                DGVScoreZet.Rows(ZN).Cells(3).Value = TBScoNS.Text
                ScoreEintrag()
                TBScoNS.Focus()
                Exit Sub

            End If

        End If

        If e.KeyCode = Keys.Down Then
            ' The key is kept from the text box, so only the row cursor moves.
            e.SuppressKeyPress = True
            DGVScoreZet.Rows(ZN).Selected = False
            ZN = ZN + 1
            ' The last score row is RowCount - 2; with RowCount = 5, moving down from ZN = 3 gives
            ' 4, which is undone, and the box keeps its text.
            If ZN > CInt(DGVScoreZet.RowCount - 2) Then
                ZN = ZN - 1
                TBScoNS.Focus()
                Exit Sub
            ElseIf ZN >= CInt(DGVScoreZet.RowCount - 2) Then
                ' Reaching the last score row loads it the same way as any other row; lblZeilNr
                ' shows ZN + 1 because the grid counts from 0.
                ZN = DGVScoreZet.RowCount - 2
                TBSpN.Text = CType(DGVScoreZet.Rows(ZN).Cells(1).Value, String)
                TBSpS.Text = CType(DGVScoreZet.Rows(ZN).Cells(2).Value, String)
                TBScoNS.Text = CType(DGVScoreZet.Rows(ZN).Cells(3).Value, String)
                TBSpO.Text = CType(DGVScoreZet.Rows(ZN).Cells(4).Value, String)
                TBSpW.Text = CType(DGVScoreZet.Rows(ZN).Cells(5).Value, String)
                DGVScoreZet.Rows(ZN).Selected = True
                lblZeilNr.Text = ZN + 1
                TBScoNS.Focus()
            Else
                lblZeilNr.Text = ZN + 1
                TBSpN.Text = CType(DGVScoreZet.Rows(ZN).Cells(1).Value, String)
                TBSpS.Text = CType(DGVScoreZet.Rows(ZN).Cells(2).Value, String)
                TBScoNS.Text = CType(DGVScoreZet.Rows(ZN).Cells(3).Value, String)
                TBSpO.Text = CType(DGVScoreZet.Rows(ZN).Cells(4).Value, String)
                TBSpW.Text = CType(DGVScoreZet.Rows(ZN).Cells(5).Value, String)
                DGVScoreZet.Rows(ZN).Selected = True
                TBScoNS.Focus()
            End If
            Exit Sub

        End If

        If e.KeyCode = Keys.Up Then
            e.SuppressKeyPress = True
            DGVScoreZet.Rows(ZN).Selected = False
            ZN = ZN - 1
            ' Moving up from the first row beeps and reloads row 0 instead of going below it.
            If ZN < 0 Then
                Beep()
                ZN = 0
                lblZeilNr.Text = ZN + 1
                TBSpN.Text = CType(DGVScoreZet.Rows(ZN).Cells(1).Value, String)
                TBSpS.Text = CType(DGVScoreZet.Rows(ZN).Cells(2).Value, String)
                TBScoNS.Text = CType(DGVScoreZet.Rows(ZN).Cells(3).Value, String)
                TBSpO.Text = CType(DGVScoreZet.Rows(ZN).Cells(4).Value, String)
                TBSpW.Text = CType(DGVScoreZet.Rows(ZN).Cells(5).Value, String)
                DGVScoreZet.Rows(ZN).Selected = True
                TBScoNS.Focus()
            Else
                lblZeilNr.Text = ZN + 1
                TBSpN.Text = CType(DGVScoreZet.Rows(ZN).Cells(1).Value, String)
                TBSpS.Text = CType(DGVScoreZet.Rows(ZN).Cells(2).Value, String)
                TBScoNS.Text = CType(DGVScoreZet.Rows(ZN).Cells(3).Value, String)
                TBSpO.Text = CType(DGVScoreZet.Rows(ZN).Cells(4).Value, String)
                TBSpW.Text = CType(DGVScoreZet.Rows(ZN).Cells(5).Value, String)
                ' A row without a stored score leaves the entry box empty.
                If DGVScoreZet.Rows(ZN).Cells(3).Value <> Nothing Then
                Else
                    TBScoNS.Text = ""
                End If

                TBScoNS.Focus()
                DGVScoreZet.Rows(ZN).Selected = True
            End If
            Exit Sub

        End If

    End Sub

    Private Sub BtmLöschEing_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtmLöschEing.Click
        ' Clearing is refused only when the board marker is DarkSlateGray and the grid also has no
        ' score row.
        If BtmBoAbLeg.BackColor = Color.DarkSlateGray And DGVScoreZet.RowCount <= 1 Then
            MsgBox("Es ist kein Board vorhanden", vbCritical)
            Exit Sub

        End If
        TBScoNS.Text = ""
        ' Only the current row's score is removed, but the results in columns 0 and 6 are cleared
        ' on every score row.
        DGVScoreZet.Rows(ZN).Cells(3).Value = Nothing
        For i As Integer = 0 To DGVScoreZet.RowCount - 2
            DGVScoreZet.Rows(i).Cells(0).Value = Nothing
            DGVScoreZet.Rows(i).Cells(6).Value = Nothing

        Next
        ' The clearing above is already done when this check for an open board refuses with a
        ' message.
        If lblBoardNr.Text = Nothing Then
            MsgBox("Es ist kein Board offen", vbCritical)
            Exit Sub
        Else
            ' With a board open, it is recoloured to match the entries left.
            DasBoardJeNachVollzEinfaerben()
            TBScoNS.Focus()

        End If

    End Sub

    Private Sub BtmSpiTausch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtmSpiTausch.Click
        If BtmBoAbLeg.BackColor = Color.DarkSlateGray And DGVScoreZet.RowCount <= 1 Then
            MsgBox("Es ist kein Board vorhanden", vbCritical)
            Exit Sub

        End If
        ' CInt fails on an empty or non-numeric player cell, before anything is swapped.
        Dim Spieler() As Integer = New Integer() {CInt(DGVScoreZet.Rows(ZN).Cells(1).Value), _
                                                  CInt(DGVScoreZet.Rows(ZN).Cells(2).Value), _
                                                  CInt(DGVScoreZet.Rows(ZN).Cells(4).Value), _
                                                  CInt(DGVScoreZet.Rows(ZN).Cells(5).Value)}
        ' The North/South pair moves to East/West and back: N=1, S=2, E=3, W=4 becomes N=3, S=4,
        ' E=1, W=2; the score in column 3 is not changed.
        DGVScoreZet.Rows(ZN).Cells(4).Value = Spieler(0)
        DGVScoreZet.Rows(ZN).Cells(5).Value = Spieler(1)
        DGVScoreZet.Rows(ZN).Cells(1).Value = Spieler(2)
        DGVScoreZet.Rows(ZN).Cells(2).Value = Spieler(3)
        TBScoNS.Focus()

    End Sub

    Private Sub BTmFouldBoard_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTmFouldBoard.Click
        If BtmBoAbLeg.BackColor = Color.DarkSlateGray Then
            MsgBox("Es ist kein Board vorhanden", vbCritical)
            TBScoNS.Focus()
            Exit Sub
        End If
        ' This only explains the "§" input; the scores themselves are read by TBScoNS_KeyDown.
        MsgBox("Zusammengehörige Scores beginnen mit § , wie im Beispiel gezeigt; sie werden über die Tastatur eingegeben und mit ENTER abgeschlossen." & vbCrLf _
               & vbLf & "Beispiel: § -100 oder § 200" & vbCrLf _
               & vbLf & "Die nicht gekennzeichneten Scores bilden die zweite Gruppe.", MsgBoxStyle.Exclamation)
        TBScoNS.Focus()

    End Sub

End Class
