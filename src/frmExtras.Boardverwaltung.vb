Partial Public Class frmExtras
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The parts of the traveller line being entered: level, strain letter and "x"/"xx" of the
    ''' contract, the sign of the result and the suit of the lead.
    ''' </summary>
    Dim Stufe, Farbe, Kontra, Vorzeichen, AusFarbe As String

    ''' <summary>
    ''' Turns ca, the card numbers of one suit of one seat (e.g. "2 7 13 "), into that suit's ranks
    ''' from high to low ("K 8 2 "). Within each suit the numbers run from the ace to the two.
    ''' </summary>
    Sub KartensymboleInReihe()
        ' Split runs on single spaces after Trim, so "2 7 13 " gives {"2", "7", "13"} with no
        ' empty last entry. Every caller appends a number just before calling, so ca holds at
        ' least one number here.
        Dim Karten() As String = Split(Trim(ca), " ")
        ' The sort is by numeric value, not by text. "13 2 " gives 2, 13 and then "K 2 ", while a
        ' text sort would put "13" before "2". Lower numbers are higher ranks, so ascending order
        ' lists the hand from high to low.
        Array.Sort(Karten, Function(x, y) CInt(x).CompareTo(CInt(y)))
        ' ca is emptied and rebuilt with symbols. The seat's own list, such as NoPi, keeps the
        ' numbers, and the card counts rely on those.
        ca = ""
        For Each Karte In Karten
            ' (n - 1) Mod 13 + 1 maps every suit onto the same thirteen choices. 1, 14, 27 and 40
            ' all give 1 and so "A", and 26 gives 25 Mod 13 + 1 = 13 and so "2". Each symbol gets
            ' one trailing space.
            ca &= Choose((CInt(Karte) - 1) Mod 13 + 1, "A", "K", "D", "B", "10", "9", "8", "7", "6", "5", "4", "3", "2") & " "
        Next
    End Sub

    ''' <summary>
    ''' Counts the cards (one space each) of the checked seat and of all four seats. abc = 1 stops
    ''' the next card when the seat already holds 13.
    ''' </summary>
    Sub PrüfenoballeKartenverteiltsind()
        ' abc is reset on every call, so it is 1 only right after a call that found the checked
        ' seat full. The card handlers test it right after their first call.
        abc = 0
        ' The checked seat's four suit lists are joined into cb. With no radio button checked, the
        ' Else takes West's lists.
        If RBNord.Checked Then
            cb = NoPi & NoCo & NoKa & NoTr : pruf = "Nord"
        ElseIf RBOst.Checked Then
            cb = OsPi & OsCo & OsKa & OsTr : pruf = "Ost"
        ElseIf RBSued.Checked Then
            cb = SuPi & SuCo & SuKa & SuTr : pruf = "Süd"
        Else
            cb = WePi & WeCo & WeKa & WeTr : pruf = "West"
        End If
        ' cc joins all sixteen lists. Every card in them ends with exactly one space, so the
        ' spaces counted equal the cards dealt.
        cc = NoPi & NoCo & NoKa & NoTr & OsPi & OsCo & OsKa & OsTr & SuPi & SuCo & SuKa & SuTr & WePi & WeCo & WeKa & WeTr
        ' Spaces are counted as total length minus length without spaces: "1 14 " gives 5 - 3 = 2
        ' cards. The full deck is tested first, so once 52 cards are out the 13-card warning is
        ' not given and abc stays 0.
        If Len(cc) - Len(Replace(cc, " ", "")) = 52 Then
            ' A Visual Basic String compares equal to Nothing when it is empty, so an empty series
            ' name also counts as none. Without a series or a board number there is no file to
            ' save to, and only the message appears.
            If dirnam = Nothing Or Nrx = 0 Then
                MsgBox("Alle 52 Karten sind verteilt.")
            Else
                antwort = MsgBox("Alle 52 Karten sind verteilt. Soll das Board " & Nrx & " gesichert werden?", MsgBoxStyle.YesNo)
                ' BoardSichern writes the hand labels, not the number lists.
                If antwort = MsgBoxResult.Yes Then BoardSichern()
            End If
        ElseIf Len(cb) - Len(Replace(cb, " ", "")) >= 13 Then
            abc = 1
            MsgBox(pruf & " hat 13 Karten. Bitte einen anderen Spieler wählen.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Resets the display for a fresh board. It empties the sixteen hand labels, makes every
    ''' control in Panel3 to Panel6 visible again, clears board number, dealer and vulnerability,
    ''' and hides the lists and PanBoard. The number lists are left to ZwischenFarbenLöschen, and
    ''' each caller here runs both.
    ''' </summary>
    Sub Grundlöschungen()
        For Each Sitz In {"Nord", "Ost", "Süd", "West"}
            For Each Farb In {"Pik", "Coeur", "Karo", "Treff"}
                ' The labels are found by composed name, e.g. "lbl" & "Süd" & "Pik" gives
                ' lblSüdPik. These seat and suit spellings must match the control names, here and
                ' in BoardAufrufen, BoardSichern, HandHTML and the print routine.
                Controls("lbl" & Sitz & Farb).Text = ""
            Next
        Next
        ' Showing these controls again is what makes cards dealable after a saved board was shown
        ' or a deal was finished.
        For Each Pan In {Panel3, Panel4, Panel5, Panel6}
            For Each Btm As Control In Pan.Controls
                Btm.Visible = True
            Next
        Next
        TBBoaNr.Text = ""
        lblTei1.Text = ""
        lblGef1.Text = ""
        lblfarbN.BackColor = Color.Transparent
        lblfarbS.BackColor = Color.Transparent
        lblfarbO.BackColor = Color.Transparent
        lblfarbW.BackColor = Color.Transparent
        LiBoSerie.Visible = False
        LiBoBoards.Visible = False
        LiBoHTML.Visible = False
        LiBoTurnier.Visible = False
        LiBoBoLoesch.Visible = False
        ' Callers show PanBoard again, LiBoSerie_Click after refilling it and BoardAufrufen at
        ' once.
        PanBoard.Visible = False
    End Sub

    ''' <summary>
    ''' Empties the sixteen card-number lists and the shared buffer ca, which the 13-card and
    ''' 52-card counts read. The labels are cleared separately by Grundlöschungen.
    ''' </summary>
    Sub ZwischenFarbenLöschen()
        NoPi = "" : NoCo = "" : NoKa = "" : NoTr = ""
        OsPi = "" : OsCo = "" : OsKa = "" : OsTr = ""
        SuPi = "" : SuCo = "" : SuKa = "" : SuTr = ""
        WePi = "" : WeCo = "" : WeKa = "" : WeTr = ""
        ca = ""
    End Sub

    ''' <summary>
    ''' Opens a series: its board count from Serie.bri gives one button per board in PanBoard.
    ''' </summary>
    Private Sub LiBoSerie_Click(sender As Object, e As EventArgs) Handles LiBoSerie.Click
        If LiBoSerie.SelectedItem Is Nothing Then Exit Sub
        ' dirnam and subdir stay set for the whole form. BoardsAuflisten, BoardAufrufen,
        ' BoardSichern and the HTML and delete handlers build their paths from dirnam, and
        ' BtmBoÖffHTML_Click lists subdir.
        dirnam = LiBoSerie.SelectedItem
        subdir = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Boards\" & dirnam)
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Boards\" & dirnam & "\Serie.bri", IO.FileMode.Open, IO.FileAccess.Read)
        Br = New IO.BinaryReader(st)
        ' Serie.bri must start with a 32-bit integer, the number of boards n. It sets the button
        ' count here and bounds the loop in BoardsAuflisten.
        n = Br.ReadInt32()
        Br.Close()
        Grundlöschungen()
        ZwischenFarbenLöschen()
        DGVScoreZet.Rows.Clear()
        ' Nrx 0 means no board is chosen. The done check and the HTML export both test for it.
        Nrx = 0
        ' Old buttons are removed so that PanBoard holds only this series' buttons, in board
        ' order. BoardsAuflisten and the delete handler find board a at index a - 1.
        PanBoard.Controls.Clear()
        For a = 1 To n
            Bn = New Button
            Bn.Text = a
            Bn.Width = 32
            Bn.Height = 40
            Bn.Top = 6
            ' Buttons are 32 wide with a one-pixel gap: board 1 at 5, board 2 at 38, board 3 at
            ' 71.
            Bn.Left = 5 + (a - 1) * 33
            Bn.BackColor = Color.LightGray
            PanBoard.Controls.Add(Bn)
            ' All buttons share Button_click, which reads the board number back from the button
            ' text.
            AddHandler Bn.Click, AddressOf Button_click
        Next
        PanBoard.Visible = True
        Me.Text = "Extras bearbeiten -  Layout erstellen - Boardserie " & dirnam
        BoardsAuflisten()
    End Sub

    Sub Button_click(ByVal Sender As Object, ByVal e As System.EventArgs)
        Bn = Sender
        ' The button text is the number set when the button was made, so "7" gives Nrx 7.
        Nrx = CInt(Bn.Text)
        BoardAufrufen()
    End Sub

    ''' <summary>
    ''' Lists the saved boards of the series and marks their buttons white.
    ''' </summary>
    Sub BoardsAuflisten()
        LiBoBoards.Items.Clear()
        For a = 1 To n
            ' Only boards with a saved file appear, e.g. Board3.bri for board 3.
            If IO.File.Exists(LW & "Alles Bridge 2.0\Boards\" & dirnam & "\Board" & a & ".bri") Then
                LiBoBoards.Items.Add("Board " & a)
                ' Buttons are only ever turned white here, never back to grey. LiBoBoLoesch_Click
                ' greys a button itself before relisting.
                PanBoard.Controls(a - 1).BackColor = Color.White
            End If
        Next
        LiBoBoards.Visible = LiBoBoards.Items.Count > 0
        LiBoBoards.BringToFront()
    End Sub

    Private Sub LiBoBoards_Click(sender As Object, e As EventArgs) Handles LiBoBoards.Click
        If LiBoBoards.SelectedItem Is Nothing Then Exit Sub
        ' "Board 12" from character 7 on is "12". BoardsAuflisten builds every entry with exactly
        ' "Board " in front.
        Nrx = CInt(Mid(LiBoBoards.SelectedItem, 7))
        BoardAufrufen()
    End Sub

    ''' <summary>
    ''' Shows board Nrx of the series: dealer and vulnerability from its number (they repeat every
    ''' 16 boards) and, when it is saved, its four hands.
    ''' </summary>
    Sub BoardAufrufen()
        ' Vorhand is the position in the 16-board cycle: board 17 gives 1 and board 20 gives 4.
        Dim Vorhand As Integer = (Nrx - 1) Mod 16 + 1
        Grundlöschungen()
        ZwischenFarbenLöschen()
        DGVScoreZet.Rows.Clear()
        PanBoard.Visible = True
        TBBoaNr.Text = Nrx
        ' The dealer cycles every four boards: board 1 Nord, board 6 gives (6 - 1) Mod 4 + 1 = 2
        ' and so Ost, board 12 gives 4 and so West.
        lblTei1.Text = Choose((Nrx - 1) Mod 4 + 1, "Nord", "Ost", "Süd", "West")
        ' Board 7 falls in none of the first three groups and gets "alle". Board 18 gives Vorhand
        ' 2 and so "NS".
        If Vorhand = 1 Or Vorhand = 8 Or Vorhand = 11 Or Vorhand = 14 Then
            lblGef1.Text = "keine"
        ElseIf Vorhand = 2 Or Vorhand = 5 Or Vorhand = 12 Or Vorhand = 15 Then
            lblGef1.Text = "NS"
            lblfarbN.BackColor = Color.Red
            lblfarbS.BackColor = Color.Red
        ElseIf Vorhand = 3 Or Vorhand = 6 Or Vorhand = 9 Or Vorhand = 16 Then
            lblGef1.Text = "OW"
            lblfarbO.BackColor = Color.Red
            lblfarbW.BackColor = Color.Red
        Else
            lblGef1.Text = "alle"
            lblfarbN.BackColor = Color.Red
            lblfarbS.BackColor = Color.Red
            lblfarbO.BackColor = Color.Red
            lblfarbW.BackColor = Color.Red
        End If
        ' A board with no file shows only number, dealer and vulnerability, and all card buttons
        ' stay available for dealing.
        dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Boards\" & dirnam & "\Board" & Nrx & ".bri")
        If dat.Exists Then
            st = New IO.FileStream(LW & "Alles Bridge 2.0\Boards\" & dirnam & "\Board" & Nrx & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New IO.BinaryReader(st)
            For Each Sitz In {"Nord", "Ost", "Süd", "West"}
                For Each Farb In {"Pik", "Coeur", "Karo", "Treff"}
                    ' ReadString reads the length-prefixed strings that BinaryWriter.Write(String)
                    ' produces, in the same seat and suit order BoardSichern writes. Changing one
                    ' loop order without the other puts hands in the wrong labels.
                    Controls("lbl" & Sitz & Farb).Text = Br.ReadString()
                Next
            Next
            Br.Close()
            For Each Pan In {Panel3, Panel4, Panel5, Panel6}
                For Each Btm As Control In Pan.Controls
                    ' A stored board cannot be dealt further. Its number lists stay empty after
                    ' ZwischenFarbenLöschen, so the hands live only in the labels.
                    Btm.Visible = False
                Next
            Next
        End If
    End Sub

    ''' <summary>
    ''' Board file: the sixteen hand texts, seat by seat (Nord, Ost, Süd, West), suit by suit.
    ''' </summary>
    Sub BoardSichern()
        ' FileMode.Create replaces an existing file for this board.
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Boards\" & dirnam & "\Board" & Nrx & ".bri", IO.FileMode.Create, IO.FileAccess.Write)
        Bw = New IO.BinaryWriter(st)
        For Each Sitz In {"Nord", "Ost", "Süd", "West"}
            For Each Farb In {"Pik", "Coeur", "Karo", "Treff"}
                ' The label text, symbols such as "K 8 2 ", is saved and not the numbers, so
                ' reading it back restores only the labels.
                Bw.Write(Controls("lbl" & Sitz & Farb).Text)
            Next
        Next
        Bw.Close()
        ' Relisting turns the newly saved board's button white and adds it to LiBoBoards.
        BoardsAuflisten()
    End Sub

    Private Sub BtmBoWebsich_Click(sender As Object, e As EventArgs) Handles BtmBoWebsich.Click
        If dirnam = Nothing Or Nrx = 0 Then
            MsgBox("Bitte zuerst eine Boardserie und ein Board wählen.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The page is assembled in RTBLayout.Text and later written out exactly as it stands
        ' there.
        RTBLayout.Text = "<html><head><meta charset=""utf-8""><title>" & dirnam & " Board " & Nrx & "</title></head><body>"
        RTBLayout.Text &= "<h2>" & dirnam & " - Board " & Nrx & "</h2><p>Teiler: " & lblTei1.Text & "&nbsp;&nbsp;&nbsp;Gefahr: " & lblGef1.Text & "</p>"
        RTBLayout.Text &= "<table border=""1"" bgcolor=""mintcream"" width=""600""><tr><td></td><td>" & HandHTML("Nord") & "</td><td></td></tr>"
        RTBLayout.Text &= "<tr><td>" & HandHTML("West") & "</td><td align=""center"">N<br>W&nbsp;&nbsp;&nbsp;&nbsp;O<br>S</td><td>" & HandHTML("Ost") & "</td></tr>"
        RTBLayout.Text &= "<tr><td></td><td>" & HandHTML("Süd") & "</td><td></td></tr></table>"
        RTBBoardBeglZet.Text = ""
        ' RowCount - 2 stops before the grid's last row, the blank entry row that
        ' ZeileBereitstellen and the cell click do not treat as a line.
        For Z = 0 To DGVScoreZet.RowCount - 2
            RTBBoardBeglZet.Text &= "<tr>"
            ' All nine columns 0 to 8 are written, in the order of the header row added below.
            For S = 0 To 8
                RTBBoardBeglZet.Text &= "<td align=""center"">" & DGVScoreZet.Rows(Z).Cells(S).Value & "</td>"
            Next
            RTBBoardBeglZet.Text &= "</tr>"
        Next
        ' The traveller table is added only when at least one line was written.
        If RTBBoardBeglZet.Text <> "" Then
            RTBLayout.Text &= "<br><table border=""1"" bgcolor=""mintcream""><tr><th>Spieler</th><th>Kontrakt</th><th>Ergebnis</th><th>Ausspiel</th><th>Pkt NS</th><th>P-Nr NS</th><th>Score NS</th><th>P-Nr OW</th><th>Pkt OW</th></tr>" & RTBBoardBeglZet.Text & "</table>"
        End If
        RTBLayout.Text &= "</body></html>"
        ' The page is saved as Board<Nrx>.html next to the board file, replacing an older one.
        ' StreamWriter writes UTF-8 by default, which matches the meta charset.
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Boards\" & dirnam & "\Board" & Nrx & ".html", IO.FileMode.Create, IO.FileAccess.Write)
        Bw1 = New IO.StreamWriter(st)
        Bw1.Write(RTBLayout.Text)
        Bw1.Close()
        MsgBox("Board " & Nrx & " ist als HTML gesichert.")
    End Sub

    Function HandHTML(Sitz As String) As String
        ' Uses the same composed label names as Grundlöschungen, with one suit per line under the
        ' seat name.
        Return Sitz & "<br>Pik: " & Controls("lbl" & Sitz & "Pik").Text & "<br>Coeur: " & Controls("lbl" & Sitz & "Coeur").Text _
            & "<br>Karo: " & Controls("lbl" & Sitz & "Karo").Text & "<br>Treff: " & Controls("lbl" & Sitz & "Treff").Text
    End Function

    Private Sub BtmBoÖffHTML_Click(sender As Object, e As EventArgs) Handles BtmBoÖffHTML.Click
        If dirnam = Nothing Then
            MsgBox("Bitte zuerst eine Boardserie wählen.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        LiBoHTML.Items.Clear()
        ' subdir is set together with dirnam in LiBoSerie_Click, so the check above ensures it
        ' points at the current series.
        For Each Datei In subdir.GetFiles("*.html")
            LiBoHTML.Items.Add(Datei.Name)
        Next
        LiBoHTML.Visible = True
        LiBoHTML.BringToFront()
    End Sub

    Private Sub LiBoHTML_Click(sender As Object, e As EventArgs) Handles LiBoHTML.Click
        If LiBoHTML.SelectedItem Is Nothing Then Exit Sub
        ' The list is hidden before the start, so it closes whether or not the file opens.
        LiBoHTML.Visible = False
        Try
            ' The chosen file name is joined to the series folder. Any exception from starting it
            ' ends in the message below.
            Process.Start(LW & "Alles Bridge 2.0\Boards\" & dirnam & "\" & LiBoHTML.SelectedItem)
        Catch ex As Exception
            MsgBox("Die Datei " & LiBoHTML.SelectedItem & " konnte nicht geöffnet werden.", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the tournaments whose Bridgemate database exists, to take this board's traveller
    ''' from one of them.
    ''' </summary>
    Private Sub BtmBoardBeglZet_Click(sender As Object, e As EventArgs) Handles BtmBoardBeglZet.Click
        LiBoTurnier.Items.Clear()
        ord = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Datenbank")
        If ord.Exists Then
            For Each Datei In ord.GetFiles("*.bws")
                ' The name without extension is listed, and LiBoTurnier_Click appends ".bws" again
                ' to open the file.
                LiBoTurnier.Items.Add(IO.Path.GetFileNameWithoutExtension(Datei.Name))
            Next
        End If
        LiBoTurnier.Visible = True
        LiBoTurnier.BringToFront()
    End Sub

    Private Sub LiBoTurnier_Click(sender As Object, e As EventArgs) Handles LiBoTurnier.Click
        If LiBoTurnier.SelectedItem Is Nothing Then Exit Sub
        LiBoTurnier.Visible = False
        lblTurniername.Text = LiBoTurnier.SelectedItem
        DGVScoreZet.Rows.Clear()
        Dim Tabelle As New DataTable
        ' The OLE DB provider named in the string opens the .bws file as a database. The Using
        ' block disposes of the connection after Fill.
        Using conn As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & LW & "Alles Bridge 2.0\Datenbank\" & LiBoTurnier.SelectedItem & ".bws")
            Dim Abfrage As New OleDb.OleDbDataAdapter
            ' OLE DB placeholders are positional, so the single parameter added next fills the ?
            ' with Nrx, and only lines for the shown board are read.
            Abfrage.SelectCommand = New OleDb.OleDbCommand("SELECT [NS/EW], [Contract], [Result], [LeadCard], [PairNS], [PairEW] FROM [ReceivedData] WHERE [Board] = ?", conn)
            Abfrage.SelectCommand.Parameters.AddWithValue("?", Nrx)
            Abfrage.Fill(Tabelle)
        End Using
        For Each Zeile As DataRow In Tabelle.Rows
            ' Columns 0 to 3 get seat, contract, result and lead, 5 and 7 the pair numbers, and 4
            ' and 6 stay empty. Each E in the seat becomes O. w must point at the new row because
            ' ScoreZeileAuswerten scores row w.
            w = DGVScoreZet.Rows.Add(Replace(Zeile(0).ToString, "E", "O"), Zeile(1).ToString, Zeile(2).ToString, Zeile(3).ToString, Nothing, Zeile(4).ToString, Nothing, Zeile(5).ToString)
            ScoreZeileAuswerten()
        Next
        ' w then points at the blank entry row, so the next entry starts a new line through
        ' ZeileBereitstellen.
        w = DGVScoreZet.RowCount - 1
    End Sub

    Private Sub DGVScoreZet_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVScoreZet.CellClick
        ' Header clicks give RowIndex -1, and the blank entry row is not yet a line.
        If e.RowIndex < 0 OrElse DGVScoreZet.Rows(e.RowIndex).IsNewRow Then Exit Sub
        w = e.RowIndex
        pruf = DGVScoreZet.Rows(w).Cells(1).Value
        ' The contract is split by position in the form KontraktEintragen writes: character 1 is
        ' the level, 3 the strain and 5 onward the "x" or "xx". "4 S x" gives 4, S, x and "4 S"
        ' leaves Kontra empty, so later clicks edit this line.
        Stufe = Mid(pruf, 1, 1)
        Farbe = Mid(pruf, 3, 1)
        Kontra = Mid(pruf, 5)
    End Sub

    ''' <summary>
    ''' w is the traveller line being entered; a new one is added when there is none yet.
    ''' </summary>
    Sub ZeileBereitstellen()
        ' The blank entry row sits at RowCount - 1. When w points there or past it, a real row is
        ' added and w becomes its index. With an empty grid RowCount is 1, w is 0 and Rows.Add
        ' returns 0.
        If w >= DGVScoreZet.RowCount - 1 Then w = DGVScoreZet.Rows.Add()
    End Sub

    ''' <summary>
    ''' A seat starts a new line once the line in hand has a contract.
    ''' </summary>
    Private Sub lblSpieler_Click(sender As Object, e As EventArgs) Handles lblSpielerNord.Click, lblSpielerOst.Click, lblSpielerSued.Click, lblSpielerWest.Click
        ZeileBereitstellen()
        ' Comparing with Nothing also treats an empty contract as none, so a line without a
        ' contract is reused.
        If DGVScoreZet.Rows(w).Cells(1).Value <> Nothing Then
            w = DGVScoreZet.Rows.Add()
        End If
        ' All parts are reset so the new line's contract, result and lead are built from scratch.
        Stufe = "" : Farbe = "" : Kontra = "" : Vorzeichen = "" : AusFarbe = ""
        ' The clicked label's text becomes the seat in column 0.
        DGVScoreZet.Rows(w).Cells(0).Value = sender.Text
        ScoreZeileAuswerten()
    End Sub

    Private Sub lblKontrakt_Click(sender As Object, e As EventArgs) Handles lblKontrakt1.Click, lblKontrakt2.Click, lblKontrakt3.Click, lblKontrakt4.Click, lblKontrakt5.Click, lblKontrakt6.Click, lblKontrakt7.Click
        Stufe = sender.Text
        KontraktEintragen()
    End Sub

    Private Sub lblKontraktFarbe_Click(sender As Object, e As EventArgs) Handles lblKontraktPik.Click, lblKontraktCoeur.Click, lblKontraktKaro.Click, lblKontraktTreff.Click, lblKontraktSA.Click
        If sender Is lblKontraktPik Then
            Farbe = "S"
        ElseIf sender Is lblKontraktCoeur Then
            Farbe = "H"
        ElseIf sender Is lblKontraktKaro Then
            Farbe = "D"
        ElseIf sender Is lblKontraktTreff Then
            Farbe = "C"
        Else
            Farbe = "N"
        End If
        KontraktEintragen()
    End Sub

    Private Sub BtmKontraktX_Click(sender As Object, e As EventArgs) Handles BtmKontraktX.Click, BtmKontraktXX.Click
        ' The button text is lower-cased before it is stored as the contract's last part.
        Kontra = LCase(sender.Text)
        KontraktEintragen()
    End Sub

    ''' <summary>
    ''' The contract is kept as the scoring reads it: level, strain (S, H, D, C, N for SA) and
    ''' "x" or "xx", e.g. "4 S x".
    ''' </summary>
    Sub KontraktEintragen()
        ZeileBereitstellen()
        ' The contract is rebuilt from all three parts on each click, so any click order works.
        ' RTrim drops the spaces of missing parts: Stufe "4" alone gives "4", which
        ' ScoreZeileAuswerten leaves unscored because character 3 is empty.
        DGVScoreZet.Rows(w).Cells(1).Value = RTrim(Stufe & " " & Farbe & " " & Kontra)
        ScoreZeileAuswerten()
    End Sub

    Private Sub BtmKontraktRundpass_Click(sender As Object, e As EventArgs) Handles BtmKontraktRundpass.Click, BtmKontraktFehlt.Click, BtmKOntraktTL.Click
        ZeileBereitstellen()
        ' This is the same rule as for the seat labels: a line that already has a contract is kept
        ' and a new line started.
        If DGVScoreZet.Rows(w).Cells(1).Value <> Nothing Then w = DGVScoreZet.Rows.Add()
        If sender Is BtmKontraktRundpass Then
            DGVScoreZet.Rows(w).Cells(1).Value = "PASS"
        Else
            ' The other two buttons store their own text. Only "PASS" is scored without a result.
            DGVScoreZet.Rows(w).Cells(1).Value = sender.Text
        End If
        ' The result is cleared because these entries carry none.
        DGVScoreZet.Rows(w).Cells(2).Value = Nothing
        ScoreZeileAuswerten()
    End Sub

    Private Sub BtmErgebnisIst_Click(sender As Object, e As EventArgs) Handles BtmErgebnisIst.Click
        ZeileBereitstellen()
        DGVScoreZet.Rows(w).Cells(2).Value = "="
        ScoreZeileAuswerten()
    End Sub

    Private Sub BtmErgebnisPlus_Click(sender As Object, e As EventArgs) Handles BtmErgebnisPlus.Click, BtmErgebnisMinus.Click
        ' Only the sign is remembered. The cell changes when a trick number is clicked, and the
        ' sign stays for later number clicks until a seat label resets it.
        Vorzeichen = sender.Text
    End Sub

    ''' <summary>
    ''' Over- or undertricks after "+" or "-" (undertricks when no sign was chosen).
    ''' </summary>
    Private Sub lblErgebnis_Click(sender As Object, e As EventArgs) Handles lblErgebnis1.Click, lblErgebnis2.Click, lblErgebnis3.Click, lblErgebnis4.Click, lblErgebnis5.Click, lblErgebnis6.Click, lblErgebnis7.Click, lblErgebnis8.Click, lblErgebnis9.Click, lblErgebnis10.Click, lblErgebnis11.Click, lblErgebnis12.Click, lblErgebnis13.Click
        If Vorzeichen = Nothing Then Vorzeichen = "-"
        ZeileBereitstellen()
        ' Sign "+" and label "2" give "+2".
        DGVScoreZet.Rows(w).Cells(2).Value = Vorzeichen & sender.Text
        ScoreZeileAuswerten()
    End Sub

    ''' <summary>
    ''' The suit fields are Labels, the card fields TextBoxes: a suit is kept until a card follows.
    ''' </summary>
    Private Sub lblAusspiel_Click(sender As Object, e As EventArgs) Handles lblAusspielPik.Click, lblAusspielCoeur.Click, lblAusspielKaro.Click, lblAusspielTreff.Click,
            lblAusspielA.Click, lblAusspielK.Click, lblAusspielD.Click, lblAusspielB.Click, lblAusspiel10.Click, lblAusspiel9.Click, lblAusspiel8.Click,
            lblAusspiel7.Click, lblAusspiel6.Click, lblAusspiel5.Click, lblAusspiel4.Click, lblAusspiel3.Click, lblAusspiel2.Click, lblAusspX.Click
        If TypeOf sender Is Label Then
            ' Mid from character 12 drops "lblAusspiel": lblAusspielPik gives "Pik", so AusFarbe
            ' becomes "Pik ".
            AusFarbe = Mid(sender.Name, 12) & " "
        Else
            ZeileBereitstellen()
            ' "Pik " and card "K" give "Pik K". The lead is not passed to the scoring, so the line
            ' is not rescored.
            DGVScoreZet.Rows(w).Cells(3).Value = AusFarbe & sender.Text
        End If
    End Sub

    ''' <summary>
    ''' Scores line w as soon as it has a declarer, a whole contract and a result (or is passed
    ''' out); the NS score goes to column 6.
    ''' </summary>
    Sub ScoreZeileAuswerten()
        Dim ScNS As String = Nothing
        ' The author's scoring routine of frmlayout: bbx, erg, erge and erge1 in, the NS score in ScNS.
        With frmlayout
            ' Column 0 shows O for Ost, and frmlayout receives the value with O turned back into
            ' E.
            .erg = Replace(DGVScoreZet.Rows(w).Cells(0).Value, "O", "E")
            .erge = DGVScoreZet.Rows(w).Cells(1).Value
            .erge1 = DGVScoreZet.Rows(w).Cells(2).Value
            ' "PASS" is always scored. Any other line needs a seat, a digit level, a strain as
            ' character 3 and a result: "4 S x" with "-1" qualifies, "4" alone does not.
            If .erge = "PASS" Or (.erg <> Nothing And IsNumeric(Mid(.erge, 1, 1)) And Mid(.erge, 3, 1) <> "" And .erge1 <> Nothing) Then
                .bbx = Nrx
                .DasErgebnisAuswerten()
                ScNS = .ScNS
            End If
        End With
        ' The cell is written even when the line was not scored, so an incomplete line loses any
        ' earlier score.
        DGVScoreZet.Rows(w).Cells(6).Value = ScNS
    End Sub

    Private Sub DruckenToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles DruckenToolStripMenuItem3.Click
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Prints the shown board: number, dealer, vulnerability, the four hands and the traveller.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim stdDruck As New Font("Arial", 11, FontStyle.Regular)
        Dim Drucken As New Font("Arial", 16, FontStyle.Bold)
        Dim myGraphics As Graphics = e.Graphics
        myGraphics.DrawString(dirnam & "   Board " & TBBoaNr.Text, Drucken, Brushes.Black, 50, 40)
        myGraphics.DrawString("Teiler: " & lblTei1.Text & "     Gefahr: " & lblGef1.Text, stdDruck, Brushes.Black, 50, 75)
        Dim Sitze() As String = {"Nord", "West", "Ost", "Süd"}
        ' Nord and Süd stand at x 230, West at 50 and Ost at 410. Each seat's four suit lines
        ' follow 25 units below the previous one.
        Dim PosX() As Single = {230, 50, 410, 230}
        Dim PosY() As Single = {110, 260, 260, 410}
        For i = 0 To 3
            myGraphics.DrawString(Sitze(i), Drucken, Brushes.Black, PosX(i), PosY(i))
            For Each Farb In {"Pik", "Coeur", "Karo", "Treff"}
                PosY(i) += 25
                myGraphics.DrawString(Farb & ":  " & Controls("lbl" & Sitze(i) & Farb).Text, stdDruck, Brushes.Black, PosX(i), PosY(i))
            Next
        Next
        Dim Zeile As Single = 560
        ' Spalten maps printed column S to grid column: printed 4 is grid 5 (P-Nr NS). Grid
        ' columns 4 and 8 are not printed.
        Dim Spalten() As Integer = {0, 1, 2, 3, 5, 6, 7}
        Dim SpaltX() As Single = {40, 100, 175, 245, 315, 385, 460}
        Dim Kopf() As String = {"Spieler", "Kontrakt", "Ergebnis", "Ausspiel", "P-Nr NS", "Score NS", "P-Nr OW"}
        ' Z = -1 draws the header row. Lines stop before the blank entry row and start at 560,
        ' each 22 units lower than the last.
        For Z = -1 To DGVScoreZet.RowCount - 2
            For S = 0 To 6
                If Z = -1 Then
                    myGraphics.DrawString(Kopf(S), stdDruck, Brushes.Black, SpaltX(S), Zeile)
                Else
                    myGraphics.DrawString(CStr(DGVScoreZet.Rows(Z).Cells(Spalten(S)).Value), stdDruck, Brushes.Black, SpaltX(S), Zeile)
                End If
            Next
            Zeile += 22
        Next
    End Sub

    ''' <summary>
    ''' "Ein Board löschen": lists the saved boards of the series, and the series itself.
    ''' </summary>
    Private Sub SerieLöschenToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles SerieLöschenToolStripMenuItem2.Click
        If dirnam = Nothing Then
            MsgBox("Bitte zuerst eine Boardserie wählen.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        LiBoBoLoesch.Items.Clear()
        ' The delete list copies the boards BoardsAuflisten last found, so it lists only saved
        ' boards.
        For Each Eintrag In LiBoBoards.Items
            LiBoBoLoesch.Items.Add(Eintrag)
        Next
        ' The last entry stands for the whole series folder.
        LiBoBoLoesch.Items.Add("Ganze Serie " & dirnam)
        LiBoBoLoesch.Visible = True
        LiBoBoLoesch.BringToFront()
    End Sub

    Private Sub LiBoBoLoesch_Click(sender As Object, e As EventArgs) Handles LiBoBoLoesch.Click
        If LiBoBoLoesch.SelectedItem Is Nothing Then Exit Sub
        pruf = LiBoBoLoesch.SelectedItem
        LiBoBoLoesch.Visible = False
        antwort = MsgBox(pruf & " löschen?", MsgBoxStyle.YesNo)
        If antwort <> MsgBoxResult.Yes Then Exit Sub
        If pruf.StartsWith("Ganze Serie ") Then
            ' Delete(True) removes the folder with all its files. dirnam and Nrx are then reset,
            ' so the guards treat the form as having no series.
            subdir.Delete(True)
            dirnam = Nothing
            Nrx = 0
            Grundlöschungen()
            ZwischenFarbenLöschen()
            DGVScoreZet.Rows.Clear()
        Else
            ' "Board 12" loses its space and becomes Board12.bri. File.Delete raises no error for
            ' a missing file, so a board without an HTML page is removed the same way.
            IO.File.Delete(LW & "Alles Bridge 2.0\Boards\" & dirnam & "\" & Replace(pruf, " ", "") & ".bri")
            IO.File.Delete(LW & "Alles Bridge 2.0\Boards\" & dirnam & "\" & Replace(pruf, " ", "") & ".html")
            ' The button goes back to grey here because BoardsAuflisten only turns buttons white.
            PanBoard.Controls(CInt(Mid(pruf, 7)) - 1).BackColor = Color.LightGray
            ' If the deleted board is the one shown, reloading it shows it without hands and with
            ' every card button back.
            If CInt(Mid(pruf, 7)) = Nrx Then BoardAufrufen()
            BoardsAuflisten()
        End If
    End Sub

End Class
