' Builds a private score sheet for each pair as an HTML file, and prints the final ranking, for
' frmScoren. The files come from the tournament folder built from LW and dfDat. The ranking grid
' DGVSiegliste drives both outputs. For the HTML, each board file is loaded into DGVScoreZet and
' searched for the current pair. Results pass back through the shared fields PaNr, Bod, ScoBoNr,
' PaNrNa, GegPaNrNa and feld, so PaNr and Bod must be set before ScorezettelDatenSuchen runs, and
' feld is reused for both the title and pair names.
Imports System.IO
Imports System.Drawing.Printing

Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    Public Sub PrivatscoresHTML()
        ' The leading Int32 of a board file is its record count, since ScorezettelDatenSuchen
        ' reads it the same way. A count n on board 1 gives a top of (n-1)*2 matchpoints; e.g. 8
        ' records give 14, and 10.5 MP then prints as 75.0 % of top.
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Board1.bri", FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        Dim AnzBoards As Int32 = Br.ReadInt32
        Br.Close()
        Dim MaxGePunkte As Integer = (AnzBoards - 1) * 2

        ' Sets feld to the tournament title, which the first table caption reads before feld is
        ' overwritten with pair names.
        TurniernamenUmsetzen()

        RTBPrivatSco.Text = "<body>"

        ' RowCount - 2 skips the grid's trailing new-row placeholder. The inner loop re-scans the
        ' ranking for rows with the same pair number, so a pair listed once gets one table.
        For k As Integer = 0 To DGVSiegliste.RowCount - 2
            PaNr = CInt(DGVSiegliste.Rows(k).Cells(1).Value)
            For m As Integer = 0 To DGVSiegliste.RowCount - 2
                If DGVSiegliste.Rows(m).Cells(1).Value = PaNr Then
                    RTBPrivatSco.Text &= "<table border = ""1"" bgcolor=""mintcream"" width = ""780"">"
                    ' Only when the matched row is the first ranking row does the caption carry
                    ' the title and the lbl50Proz text; at that point feld still holds the title.
                    If m = 0 Then
                        RTBPrivatSco.Text = RTBPrivatSco.Text & "<caption align=""center""style= ""font-weight: bold; font-size: 1.5em"">" _
                        & feld & "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp" & lbl50Proz.Text & "</h2>"
                    End If
                    RTBPrivatSco.Text &= "<caption align= ""center"">&nbsp;</Caption>"

                    PaarnamenInDerSiegerlisteSuchen()
                    ' PaNrNa holds names, place, points, percentage and column 7; feld is set to
                    ' the names before UmlauteFuerHtmlErsetzen, the same order used for the title
                    ' and opponents.
                    feld = PaNrNa(0)
                    UmlauteFuerHtmlErsetzen()

                    RTBPrivatSco.Text = RTBPrivatSco.Text & "<tr><th colspan=""7"">Paar-Nr.&nbsp;" & PaNr & "&nbsp;&nbsp;&nbsp" & feld & "&nbsp;&nbsp;&nbsp;&nbsp" & PaNrNa(1) & " Platz mit&nbsp;&nbsp" & (FormatNumber(PaNrNa(2), 1)) & "&nbsp Punkten = " & (FormatNumber(PaNrNa(3), 2)) & " %</th></tr>"

                    RTBPrivatSco.Text &= "<tr><th>B-Nr</th><th>als</th><th>Score NS</th><th>MP</th><th>% v. Top</th><th>P-Nr</th><th>Namen der Gegner</th></tr>"

                    ' Every board from 1 to GesBoard is looked up; ScorezettelDatenSuchen needs
                    ' Bod and PaNr set and returns its row in ScoBoNr.
                    For i As Integer = 1 To GesBoard
                        Bod = i
                        ScorezettelDatenSuchen()
                        ' An empty opponent slot means the pair has no record on this board, so no
                        ' row is written.
                        If ScoBoNr(4) = Nothing Then

                        Else
                            GegPaNr = CInt(ScoBoNr(4))
                            GegPaarnamenInDerSiegerlisteSuchen()
                            feld = GegPaNrNa(0)
                            UmlauteFuerHtmlErsetzen()
                            ' The percentage column is MP divided by the top from above, times
                            ' 100; the opponent's names come from GegPaNrNa via feld.
                            RTBPrivatSco.Text = RTBPrivatSco.Text & "<tr><td  align= ""center"">" & ScoBoNr(0) & "</td><td  align= ""center"">" _
                                        & ScoBoNr(1) & "</td><td  align= ""center"">" & ScoBoNr(2) & "</td><td  align= ""center"">" _
                                        & (FormatNumber(ScoBoNr(3), 1)) & "</td><td  align= ""center"">" & (FormatNumber(100 / MaxGePunkte * CDbl(ScoBoNr(3)), 1)) _
                                        & " %<td align= ""center"">" & ScoBoNr(4) & "</td><td  align= ""left"">" & feld & "</td></tr>"
                        End If
                    Next
                End If
            Next
        Next
        RTBPrivatSco.Text &= "</table>"
        RTBPrivatSco.Text &= "</body>"

        ' FileMode.Create overwrites any earlier Privatscore.html in the same tournament folder.
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Privatscore.html", FileMode.Create, FileAccess.Write)
        Bww = New StreamWriter(st)
        Bww.Write(RTBPrivatSco.Text)
        Bww.Close()


        ' A successful lookup in ScorezettelDatenSuchen exits with the last board still in
        ' DGVScoreZet, so this call follows the loop.
        ScoreZettelLeeren()
    End Sub

    ''' <summary>
    ''' Takes the first ranking row whose column 1 equals PaNr and stores columns 2 (names), 0
    ''' (place), 5 (points), 6 (percentage) and 7; with no match, PaNrNa keeps its previous value.
    ''' </summary>
    Public Sub PaarnamenInDerSiegerlisteSuchen()
        For j As Integer = 0 To DGVSiegliste.RowCount - 2
            If DGVSiegliste.Rows(j).Cells(1).Value = PaNr Then
                PaNrNa = {DGVSiegliste.Rows(j).Cells(2).Value, DGVSiegliste.Rows(j).Cells(0).Value, DGVSiegliste.Rows(j).Cells(5).Value, DGVSiegliste.Rows(j).Cells(6).Value, DGVSiegliste.Rows(j).Cells(7).Value}
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same lookup keyed on GegPaNr, except that the second element is column 1, the pair number,
    ''' rather than the place.
    ''' </summary>
    Public Sub GegPaarnamenInDerSiegerlisteSuchen()
        For j As Integer = 0 To DGVSiegliste.RowCount - 2
            If DGVSiegliste.Rows(j).Cells(1).Value = GegPaNr Then
                GegPaNrNa = {DGVSiegliste.Rows(j).Cells(2).Value, DGVSiegliste.Rows(j).Cells(1).Value, DGVSiegliste.Rows(j).Cells(5).Value, DGVSiegliste.Rows(j).Cells(6).Value, DGVSiegliste.Rows(j).Cells(7).Value}
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Loads board Bod into DGVScoreZet and fills ScoBoNr with board, direction, NS score, PaNr's
    ''' matchpoints and opponent. Each record is read as string, Int32, string, Int32, string: NS
    ''' MP, NS pair, score, OW pair, OW MP. The read order must match the file layout.
    ''' </summary>
    Public Sub ScorezettelDatenSuchen()
        ScoreZettelLeeren()
        Dim str As String = "\Board" & CStr(Bod) & ".bri"
        Dim GesScoreZet As Integer
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & str, FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        GesScoreZet = Br.ReadInt32
        For j As Integer = 0 To GesScoreZet - 1
            DGVScoreZet.Rows.Add(Br.ReadString, Br.ReadInt32, Br.ReadString, Br.ReadInt32, Br.ReadString)
        Next
        Br.Close()
        ' Rows are indexed from 0, which lines up with the records just added only if DGVScoreZet
        ' held no rows before; the first matching record wins, NS checked before OW.
        For j As Integer = 0 To GesScoreZet - 1
            If DGVScoreZet.Rows(j).Cells(1).Value = PaNr Then
                ' A "leer" entry becomes "0" so FormatNumber gets a number, and the pair shows 0.0
                ' MP on that board.
                If DGVScoreZet.Rows(j).Cells(0).Value = "leer" Then
                    DGVScoreZet.Rows(j).Cells(0).Value = "0"
                End If
                ScoBoNr = {CStr(Bod), "NS", Trim(CStr(DGVScoreZet.Rows(j).Cells(2).Value)), (FormatNumber(DGVScoreZet.Rows(j).Cells(0).Value, 1)), DGVScoreZet.Rows(j).Cells(3).Value}
                Exit Sub
            ElseIf DGVScoreZet.Rows(j).Cells(3).Value = PaNr Then
                If DGVScoreZet.Rows(j).Cells(4).Value = "leer" Then
                    DGVScoreZet.Rows(j).Cells(4).Value = "0"
                End If
                ' For OW the score stays the stored NS score, matching the "Score NS" header, and
                ' the opponent is the NS pair. Unlike the NS branch, the score is not trimmed and
                ' MP is formatted later by PrivatscoresHTML.
                ScoBoNr = {CStr(Bod), "OW", CStr(DGVScoreZet.Rows(j).Cells(2).Value), CStr(DGVScoreZet.Rows(j).Cells(4).Value), CStr(DGVScoreZet.Rows(j).Cells(1).Value)}
                Exit Sub
            End If
        Next
        ' All Nothing marks a board the pair did not play; PrivatscoresHTML tests element 4.
        ScoBoNr = {Nothing, Nothing, Nothing, Nothing, Nothing}
        ScoreZettelLeeren()
    End Sub

    ''' <summary>
    ''' Turns the folder name dfDat into a title in feld. When token 0 is the type and token 4
    ''' starts with "-", token 2 is split on dots and reversed: "Paar a B.C.D x - y Ort" becomes
    ''' "Paarturnier am Ort, den D.C.B". A rewritten title no longer starts with Team or Indi, so at
    ''' most one branch applies.
    ''' </summary>
    Public Sub TurniernamenUmsetzen()
        feld = dfDat
        Dim DatSeite() As String
        Try
            If feld.StartsWith("Paar") Then
                DatSeite = Split(feld, " ")
                If DatSeite(0) = "Paar" And DatSeite(4).StartsWith("-") Then
                    Dim DatTeile2() As String = Split(DatSeite(2), ".")
                    feld = "Paarturnier am " & DatSeite(6) & ", den " & DatTeile2(2) & "." & DatTeile2(1) & "." & DatTeile2(0)
                End If
            End If

            If feld.StartsWith("Team") Then
                DatSeite = Split(feld, " ")
                If DatSeite(0) = "Team" And DatSeite(4).StartsWith("-") Then
                    Dim DatTeile2() As String = Split(DatSeite(2), ".")
                    feld = "Teamturnier am " & DatSeite(6) & ", den " & DatTeile2(2) & "." & DatTeile2(1) & "." & DatTeile2(0)
                End If
            End If

            If feld.StartsWith("Indi") Then
                DatSeite = Split(feld, " ")
                If DatSeite(0) = "Indi" And DatSeite(4).StartsWith("-") Then
                    Dim DatTeile2() As String = Split(DatSeite(2), ".")
                    feld = "Individualturnier am " & DatSeite(6) & ", den " & DatTeile2(2) & "." & DatTeile2(1) & "." & DatTeile2(0)

                End If

            End If
            UmlauteFuerHtmlErsetzen()
        Catch ex As Exception
            ' Too few tokens or date parts raise IndexOutOfRangeException before the assignment,
            ' so feld stays dfDat and processing continues.
            UmlauteFuerHtmlErsetzen()
        End Try
    End Sub
    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        ' Printing requires the final ranking, signalled by this label text.
        If lblSiegStand.Text <> "Siegerliste Endstand" Then
            MsgBox(" Siegerliste ist unvollständig oder nicht vorhanden", MsgBoxStyle.Critical)
            TBScoNS.Focus()
            Exit Sub
        End If
        ' The checkbox on frmPaarturnier selects PrintDocument2 instead of the single-list layout
        ' below.
        If frmPaarturnier.CBGetrAbt.Checked Then
            PrintDocument2.Print()
        Else
            PrintDocument1.Print()
        End If
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim fontB As New Font("arial", 20, FontStyle.Bold)
        Dim fontR As New Font("arial", 12, FontStyle.Regular)
        Dim fontBeNN As New Font("arial", 16, FontStyle.Bold)
        Dim x As Single = 50
        Dim y As Single = 130
        Dim stringformat As New StringFormat()

        Dim g As Graphics = e.Graphics
        ' The first string in Einstellungen.bri is drawn as the page heading.
        st = New FileStream(LW & "Alles Bridge 2.0\Einstellungen.bri", FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        Dim OrgNam As String = Br.ReadString

        TurniernamenUmsetzen()
        Br.Close()

        g.DrawString(OrgNam, fontB, Brushes.Black, 155, 30)
        g.DrawString(feld, fontBeNN, Brushes.Black, 50, 80)
        g.DrawString(lbl50Proz.Text, fontR, Brushes.Black, 480, 109)

        ' Column 4 visibility picks the layout: hidden gives one points column, while visible adds
        ' columns 3 and 4 before the total in column 5.
        If DGVSiegliste.Columns(4).Visible = False Then
            g.DrawString("Platz P-Nr     Namen                                                                       Pkte         %       CP", fontR, Brushes.Black, x, y)
            ' The underline is drawn at the same y as the header text.
            g.DrawString("______________________________________________________________________", fontR, Brushes.Black, x, y)
            For l As Integer = 0 To DGVSiegliste.RowCount - 2
                ' Row l lands at y + 30, so the first row sits at 160.
                g.DrawString(CStr(DGVSiegliste.Rows(l).Cells(0).Value), fontR, Brushes.Black, x + 5, y + 30)
                g.DrawString(CStr(DGVSiegliste.Rows(l).Cells(1).Value), fontR, Brushes.Black, x + 45, y + 30)
                g.DrawString(CStr(DGVSiegliste.Rows(l).Cells(2).Value), fontR, Brushes.Black, x + 90, y + 30)
                stringformat = New StringFormat
                ' With Far alignment the x offset becomes the right edge, so the numbers line up
                ' on the right.
                stringformat.Alignment = StringAlignment.Far
                g.DrawString(FormatNumber(DGVSiegliste.Rows(l).Cells(5).Value, 1), fontR, Brushes.Black, x + 530, y + 30, stringformat)
                stringformat.Dispose()
                g.DrawString(FormatNumber(DGVSiegliste.Rows(l).Cells(6).Value, 2), fontR, Brushes.Black, x + 547, y + 30)
                stringformat = New StringFormat
                stringformat.Alignment = StringAlignment.Far
                g.DrawString(CStr(DGVSiegliste.Rows(l).Cells(7).Value), fontR, Brushes.Black, x + 630, y + 30, stringformat)
                stringformat.Dispose()

                y = y + 30
                ' With more than 29 result rows the step shrinks from 30 to 20; e.g. with 35 rows
                ' the last lands at 130 + 34*20 + 30 = 840. HasMorePages is never set, so all rows
                ' go on one page.
                If DGVSiegliste.RowCount - 1 > 29 Then
                    y = y - 10
                End If
            Next
            TBScoNS.Focus()
        ElseIf DGVSiegliste.Columns(4).Visible = True Then
            g.DrawString("Platz P-Nr     Namen                                                   gesp.-MP  Auss.-MP  ges.-MP       %       CP", fontR, Brushes.Black, x, y)
            g.DrawString("______________________________________________________________________________", fontR, Brushes.Black, x, y)
            For l As Integer = 0 To DGVSiegliste.RowCount - 2
                g.DrawString(CStr(DGVSiegliste.Rows(l).Cells(0).Value), fontR, Brushes.Black, x + 5, y + 30)
                g.DrawString(CStr(DGVSiegliste.Rows(l).Cells(1).Value), fontR, Brushes.Black, x + 45, y + 30)
                g.DrawString(CStr(DGVSiegliste.Rows(l).Cells(2).Value), fontR, Brushes.Black, x + 90, y + 30)
                stringformat = New StringFormat
                stringformat.Alignment = StringAlignment.Far
                ' One right-aligned StringFormat serves all three matchpoint columns.
                g.DrawString(FormatNumber(DGVSiegliste.Rows(l).Cells(3).Value, 1), fontR, Brushes.Black, x + 450, y + 30, stringformat)
                g.DrawString(FormatNumber(DGVSiegliste.Rows(l).Cells(4).Value, 1), fontR, Brushes.Black, x + 525, y + 30, stringformat)
                g.DrawString(FormatNumber(DGVSiegliste.Rows(l).Cells(5).Value, 1), fontR, Brushes.Black, x + 610, y + 30, stringformat)
                stringformat.Dispose()
                g.DrawString(FormatNumber(DGVSiegliste.Rows(l).Cells(6).Value, 2), fontR, Brushes.Black, x + 640, y + 30)
                stringformat = New StringFormat
                stringformat.Alignment = StringAlignment.Far
                g.DrawString(CStr(DGVSiegliste.Rows(l).Cells(7).Value), fontR, Brushes.Black, x + 725, y + 30, stringformat)
                stringformat.Dispose()

                y = y + 30
                If DGVSiegliste.RowCount - 1 > 29 Then
                    y = y - 10
                End If
                TBScoNS.Focus()
            Next
        End If
        ' The fonts are created anew on each print-page event and disposed at its end.
        fontB.Dispose()
        fontR.Dispose()
        fontBeNN.Dispose()
    End Sub
End Class
