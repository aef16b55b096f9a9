' Builds three HTML reports for an individual bridge tournament: the ranking list, the results per
' board and a score sheet per player. Each is built by concatenating markup into a rich text box,
' and the box's text is then written to a file under LW & "Alles Bridge 2.0\Turnier\" plus the
' tournament name. SiegListHTML reads the DGVSiegliste grid, BoardsHTML reads the binary
' Board*.bri files, and PrivatscoresHTML combines the grid with Board1.bri. All three pass text
' through the form-level field feld. TurniernamenUmsetzen puts the title into it and
' UmlauteFuerHtmlErsetzen rewrites it in place, so feld must be used before the next call
' overwrites it.
Imports System.IO
Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Column 4 of DGVSiegliste decides the layout: hidden gives a six-column table without Aufw-P
    ''' and Ges-P, visible gives eight columns. The title must be put into the header before the row
    ''' loop, because the name column later reuses feld.
    ''' </summary>
    Public Sub SiegListHTML()
        ' Erzeugen einer HTML-Tabelle aus den Siegerlistendaten.	
        RTBSiegList.Text = ""
        RTBSiegList.Text &= "<body>" 'begin body
        TurniernamenUmsetzen()
        ' The header colspan (6 or 8) has to match the number of cells each row writes. The row
        ' loop skips j = 4 and 5 under this same visibility test.
        If DGVSiegliste.Columns(4).Visible = False Then
            RTBSiegList.Text &= "<table border = " & Chr(34) & "1" & Chr(34) & """ bgcolor=""azure"""" width = " & Chr(Asc(""""c)) & "550" & Chr(Asc(""""c)) & """>"
            RTBSiegList.Text &= "<tr><th colspan = " & Chr(Asc(""""c)) & "6" & Chr(Asc(""""c)) & ">" & feld & "&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp" & lbl50Proz.Text & "</th></tr>"
            RTBSiegList.Text &= "<tr><th>Rang</th><th>Spieler/in-Nr</th><th>Namen</th><th>Punkte</th><th> % </th><th>CP</th></tr>"


        ElseIf DGVSiegliste.Columns(4).Visible = True Then
            RTBSiegList.Text &= "<table border = " & Chr(34) & "1" & Chr(34) & """ bgcolor=""lightcyan"""" width = " & Chr(Asc(""""c)) & "650" & Chr(Asc(""""c)) & """>"
            TurniernamenUmsetzen()
            RTBSiegList.Text &= "<tr><th colspan = " & Chr(Asc(""""c)) & "8" & Chr(Asc(""""c)) & ">" & feld & "&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp&nbsp" & lbl50Proz.Text & "</th></tr>"
            RTBSiegList.Text &= "<tr><th>Rang</th><th>Paar-Nr</th><th>Namen</th><th>Punkte</th><th>Aufw-P</th><th>Ges-P</th><th> % </th><th>CP</th></tr>"
        End If

        ' The loop stops at RowCount - 2, so the last grid row is never written. Each j picks one
        ' grid column, and j = 2 passes the name through feld so umlauts become entities.
        For i As Integer = 0 To DGVSiegliste.RowCount - 2
            RTBSiegList.Text &= "<tr>"
            For j = 0 To 7
                If j = 0 Then
                    RTBSiegList.Text &= "<td align=" & Chr(34) & "center" & Chr(34) & """>" & Trim(DGVSiegliste.Rows(i).Cells(0).Value) & "</td>"

                ElseIf j = 1 Then
                    RTBSiegList.Text &= "<td align=" & Chr(34) & "center" & Chr(34) & """>" & Trim(DGVSiegliste.Rows(i).Cells(1).Value) & "</td>"

                ElseIf j = 2 Then
                    feld = Trim(DGVSiegliste.Rows(i).Cells(2).Value)
                    UmlauteFuerHtmlErsetzen()
                    RTBSiegList.Text &= "<td>" & feld & "</td>"
                ElseIf j = 3 Then
                    ' Points show one decimal in the current culture's number format, so a cell
                    ' value of 12.34 becomes 12.3.
                    RTBSiegList.Text &= "<td align = " & Chr(Asc(""""c)) & "center" & Chr(34) & """>" & FormatNumber(CDec(DGVSiegliste.Rows(i).Cells(3).Value), 1) & "</td>"
                ElseIf j = 4 Then
                    ' Skipped in the individual layout so the row keeps six cells, matching the
                    ' header.
                    If DGVSiegliste.Columns(4).Visible = False Then
                        Continue For
                    End If
                    feld = Trim(DGVSiegliste.Rows(i).Cells(4).Value)
                    ' An empty cell becomes &nbsp so the table cell is still drawn. Trim of an
                    ' empty value gives "", which compares equal to Nothing.
                    If feld = Nothing Then
                        feld = "&nbsp"
                    Else
                        feld = FormatNumber(feld, 1)
                    End If
                    RTBSiegList.Text &= "<td align = " & Chr(Asc(""""c)) & "center" & Chr(34) & """>" & feld & "</td>"
                ElseIf j = 5 Then
                    If DGVSiegliste.Columns(4).Visible = False Then
                        Continue For
                    End If

                    feld = Trim(DGVSiegliste.Rows(i).Cells(5).Value)
                    If feld = Nothing Then
                        feld = "&nbsp"
                    Else
                        feld = FormatNumber(feld, 1)
                    End If
                    RTBSiegList.Text &= "<td align = " & Chr(Asc(""""c)) & "center" & Chr(34) & """>" & feld & "</td>"


                ElseIf j = 6 Then
                    ' The percentage gets two decimals, while the CP column is written as trimmed
                    ' text.
                    RTBSiegList.Text &= "<td align = " & Chr(Asc(""""c)) & "center" & Chr(34) & """>" & FormatNumber(CStr(DGVSiegliste.Rows(i).Cells(6).Value), 2) & "</td>"
                ElseIf j = 7 Then
                    RTBSiegList.Text &= "<td align = " & Chr(Asc(""""c)) & "center" & Chr(34) & """>" & Trim(DGVSiegliste.Rows(i).Cells(7).Value) & "</td>"
                End If
            Next
            RTBSiegList.Text &= "</tr>"
        Next
        RTBSiegList.Text &= "</table>"
        RTBSiegList.Text &= "</body>" 'end of body



        ' FileMode.Create overwrites an existing Sieger.html, and closing the writer also closes
        ' the stream held in st.
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\Sieger.html", FileMode.Create, FileAccess.Write)
        Dim Sw As New StreamWriter(st)
        Sw.Write(RTBSiegList.Text)
        Sw.Close()

    End Sub

    ''' <summary>
    ''' Replaces German umlauts, ß and é in feld with HTML entities, in place. InStr returns a
    ''' position, so any nonzero value counts as found. Characters not listed pass through
    ''' unchanged.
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
    ''' Puts the tournament name from frmIndividual into feld and, for names of one fixed pattern,
    ''' rewrites it as a readable title. The name is split on spaces. When the first word is "Indi"
    ''' and the fifth starts with "-", the third word is split on dots and its parts are reversed,
    ''' so a.b.c becomes c.b.a, and the seventh word is placed before it.
    ''' </summary>
    Public Sub TurniernamenUmsetzen()
        feld = frmIndividual.TBIndiTurNam.Text
        ' A name with fewer words than the indexes used throws before feld is reassigned. The
        ' Catch therefore keeps the raw name and still converts its umlauts.
        Try
            If feld.StartsWith("Indi") Then
                Dim A() = Split(feld)
                If A(0) = "Indi" And A(4).StartsWith("-") Then
                    Dim B() = Split(A(2), ".") 'Datum
                    feld = "Individualturnier am " & A(6) & ", den " & B(2) & "." & B(1) & "." & B(0)
                End If
            End If
            UmlauteFuerHtmlErsetzen()
        Catch
            UmlauteFuerHtmlErsetzen()
        End Try
    End Sub

    ''' <summary>
    ''' Writes one table for each Board&lt;A&gt;.bri file that exists, for A from 1 to GesBoard;
    ''' board numbers without a file are skipped silently. Each file starts with an Int32 row count,
    ''' followed by seven fields per row in a fixed order that the inner loop reads back in that
    ''' order.
    ''' </summary>
    Public Sub BoardsHTML()

        ' Erzeugen  HTML-Tabelle aus den Boarddaten.	
        Dim A As Integer
        Dim SpieladeB As String = ""
        RTBBoards.Text = ""
        For A = 1 To GesBoard
            Dim fi As New System.IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\Board" & CStr(A) & ".bri")
            If fi.Exists Then
                st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\Board" & CStr(A) & ".bri", FileMode.Open, FileAccess.Read)
                Br = New BinaryReader(st)
                ' sz is the number of result rows stored for this board and bounds the row loop.
                Dim sz = Br.ReadInt32
                TurniernamenUmsetzen()
                RTBBoards.Text &= "<body>" 'begin body
                RTBBoards.Text &= "<table border = " & Chr(34) & "1" & Chr(34) & """ bgcolor=""lightYellow"""" width = " & Chr(Asc(""""c)) & "450" & Chr(Asc(""""c)) & """>"
                ' The large title caption appears only above board 1, so it is missing when
                ' Board1.bri does not exist.
                If A = 1 Then
                    RTBBoards.Text &= "<caption align= " & Chr(Asc(""""c)) & "center" & Chr(Asc(""""c)) & " style= " & Chr(Asc(""""c)) & "font-weight: bold; font-size: 1.5em" & Chr(Asc(""""c)) & ">" & feld & "</caption>"
                End If
                RTBBoards.Text &= "<caption align= " & Chr(Asc(""""c)) & "center" & Chr(Asc(""""c)) & "> &nbsp; </Caption>"
                RTBBoards.Text &= "<tr><th colspan=" & Chr(Asc(""""c)) & "7" & Chr(Asc(""""c)) & """>B o a r d - N r. " & CStr(A) & "</th></tr>"
                RTBBoards.Text &= "<head>"
                RTBBoards.Text &= "<tr><th>MP NS</th><th>Nord</th><th>S&uuml;d</th><th>Score NS</th><th>Ost</th><th>West</th><th>MP OW</th></tr>"
                RTBBoards.Text &= "</head>"
                For i As Integer = 0 To sz - 1
                    RTBBoards.Text &= "<tr>"
                    For j = 0 To 6
                        ' Field order per row: j = 0 is the MP NS string, 1 and 2 are the North
                        ' and South numbers as Int32, 3 is the score string, 4 and 5 are the East
                        ' and West numbers as Int32, and 6 is the MP OW string. Reading a type out
                        ' of order would misalign every field that follows.
                        If j = 1 Or j = 2 Or j = 4 Or j = 5 Then
                            feld = Br.ReadInt32
                        ElseIf j = 3 Then
                            feld = Br.ReadString
                            UmlauteFuerHtmlErsetzen()


                        Else
                            feld = Br.ReadString
                            ' Only j = 0 and 6 reach this branch; a stored "leer" is printed as
                            ' 0.0.
                            If feld = "leer" Then
                                feld = "0"
                            End If
                            If j = 0 Then
                                feld = FormatNumber(feld, 1)
                            End If
                            If j = 6 Then
                                feld = FormatNumber(feld, 1)
                            End If
                        End If
                        RTBBoards.Text &= "<td align=" & Chr(Asc(""""c)) & "center" & Chr(34) & """>" & feld & "</td>"
                    Next
                    RTBBoards.Text &= "</tr>"
                Next
                RTBBoards.Text &= "</table>"
                RTBBoards.Text &= "</body>" 'end of body
                ' Closing the reader releases the board file before the next board number is
                ' tried.
                Br.Close()
            End If
        Next

        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\Boards.html", FileMode.Create, FileAccess.Write)
        Dim swr As New StreamWriter(st)
        swr.Write(RTBBoards.Text)
        swr.Close()

    End Sub
    ''' <summary>
    ''' Builds one score sheet per player number. The first Int32 of Board1.bri, the row count per
    ''' board, sets the top as gesmitscore = (n - 1) * 2. With n = 5 the top is 8 MP, so 6 MP show
    ''' as 75.0 % v. Top.
    ''' </summary>
    Public Sub PrivatscoresHTML()
        ' Erzeugen  HTML-Tabelle aus den Boarddaten.
        Dim n As Integer
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\Board1.bri", FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st) 'binromdaten lesen
        n = Br.ReadInt32
        Br.Close() ' wird nicht mehr benötigt
        Dim gesmitscore As Integer
        gesmitscore = (n - 1) * 2

        TurniernamenUmsetzen()
        RTBPrivatSco.Text = "<body>" 'begin body
        RTBPrivatSco.Text = RTBPrivatSco.Text & "<caption align=" & Chr(Asc(""""c)) & "center" & Chr(34) & "style= " & Chr(Asc(""""c)) & "font-weight: bold; font-size: 1.5em" & Chr(Asc(""""c)) & "><h2>" & feld & "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & lbl50Proz.Text & "</h2></caption>"
        ' Spi runs over player numbers 1 to RowCount - 1. The inner loop finds the grid row whose
        ' column 1 equals Spi, and Exit For stops after the first match. A number with no matching
        ' row produces only the spacer row.
        For i As Integer = 1 To DGVSiegliste.RowCount - 1
            Spi = i
            For j As Integer = 0 To DGVSiegliste.RowCount - 2
                If DGVSiegliste.Rows(j).Cells(1).Value = Spi Then
                    SpiNr = {DGVSiegliste.Rows(j).Cells(2).Value, DGVSiegliste.Rows(j).Cells(0).Value, DGVSiegliste.Rows(j).Cells(5).Value, DGVSiegliste.Rows(j).Cells(6).Value}  '0=Namen ,1=Platz ,2=Punkte ,3=%
                    feld = SpiNr(0)

                    UmlauteFuerHtmlErsetzen()


                    RTBPrivatSco.Text = RTBPrivatSco.Text & "<table border = " & Chr(Asc(""""c)) & "1" & Chr(Asc(""""c)) & " bgcolor=" & Chr(Asc(""""c)) & "mintcream" & Chr(Asc(""""c)) & " width = " & Chr(Asc(""""c)) & "780" & Chr(Asc(""""c)) & ">"
                    RTBPrivatSco.Text = RTBPrivatSco.Text & "<tr><th colspan=" & Chr(Asc(""""c)) & "7" & Chr(Asc(""""c)) & ">Spi-Nr.&nbsp;" & Spi & "&nbsp;&nbsp;&nbsp" & feld & "&nbsp;&nbsp;&nbsp;&nbsp" & SpiNr(1) & " Platz mit&nbsp;&nbsp" & FormatNumber(SpiNr(2), 1) & "&nbsp Punkten = " & FormatNumber(SpiNr(3), 2) & " %</th></tr>"

                    RTBPrivatSco.Text = RTBPrivatSco.Text & "<tr><th>B-Nr</th><th>als</th><th>mit</th><th>Score NS</th><th>MP</th><th>% v. Top</th><th>Namen der Gegner</th></tr>"
                    ' For each board, Bod and Spi are set before ScorezettelDatenSuchen, and the
                    ' values used afterwards are read from ScoBoNr. Each name lookup first sets
                    ' Spige, then calls GegPaarnamenInDerSiegerlisteSuchen and takes the name from
                    ' GegPaNrNa(0).
                    For ii As Integer = 1 To GesBoard
                        Bod = ii
                        ScorezettelDatenSuchen()
                        Spige = ScoBoNr(5)

                        GegPaarnamenInDerSiegerlisteSuchen()
                        feld = GegPaNrNa(0)
                        UmlauteFuerHtmlErsetzen()
                        ' The names found for ScoBoNr(5) and ScoBoNr(6) are joined as "first -
                        ' second" in pruf for the opponents column. The name for ScoBoNr(3) is
                        ' looked up last and stays in feld for the mit column.
                        pruf = feld & " - "
                        Spige = ScoBoNr(6)
                        GegPaarnamenInDerSiegerlisteSuchen()
                        feld = GegPaNrNa(0)
                        UmlauteFuerHtmlErsetzen()
                        pruf &= feld
                        Spige = ScoBoNr(3)
                        GegPaarnamenInDerSiegerlisteSuchen()
                        feld = GegPaNrNa(0)
                        UmlauteFuerHtmlErsetzen()

                        ' The MP value ScoBoNr(0) is shown as it is and also as a share of
                        ' gesmitscore in the % v. Top column.
                        RTBPrivatSco.Text = RTBPrivatSco.Text & "<tr><td  align= " & Chr(Asc(""""c)) & "center" & Chr(Asc(""""c)) & ">" & ScoBoNr(1) & "</td><td  align= " & Chr(Asc(""""c)) & "center" & Chr(Asc(""""c)) & ">" & ScoBoNr(2) & "</td><td  align= " & Chr(Asc(""""c)) & "left" & Chr(Asc(""""c)) & ">" & feld & "</td><td  align= " & Chr(Asc(""""c)) & "center" & Chr(Asc(""""c)) & ">" & ScoBoNr(4) & "</td><td  align= " & Chr(Asc(""""c)) & "center" & Chr(Asc(""""c)) & ">" & FormatNumber(ScoBoNr(0), 1) & "</td><td align=" & Chr(Asc(""""c)) & "center" & Chr(Asc(""""c)) & ">" & FormatNumber((100 / gesmitscore) * ScoBoNr(0), 1) & " %</td><td  align= " & Chr(Asc(""""c)) & "left" & Chr(Asc(""""c)) & ">" & pruf & "</td></tr>"


                    Next
                    RTBPrivatSco.Text = RTBPrivatSco.Text & "</table>"
                    Exit For
                End If

            Next
            ' A spacer row is appended after every player number, outside any table.
            RTBPrivatSco.Text &= "<tr><td>&nbsp;</td></tr>"
        Next

        RTBPrivatSco.Text = RTBPrivatSco.Text & "</body>" 'end of body


        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\Privatscore.html", FileMode.Create, FileAccess.Write)
        Dim sw As New StreamWriter(st)
        sw.Write(RTBPrivatSco.Text)
        sw.Close()

        ' Empties the DGVScoreZet grid once Privatscore.html has been written.
        DGVScoreZet.Rows.Clear()


    End Sub

End Class
