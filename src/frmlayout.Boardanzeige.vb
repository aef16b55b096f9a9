Partial Public Class frmlayout
    Inherits Form

    ''' <summary>
    ''' Lists the tournaments (Turnier) and the board series dealt in Extras (Boards) by name.
    ''' </summary>
    Private Sub frmlayout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The tournament list is rebuilt each time the form loads, from the subfolders of both the
        ' tournament folder and the board-series folder.
        LW = frmStart.LW
        LiBoTurniere.Items.Clear()
        ' A name found in both folders is listed once, because of the Contains check below.
        For Each Ordner In {"Turnier", "Boards"}
            Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\" & Ordner)
            If Diro.Exists Then
                For Each Dato In Diro.GetDirectories()
                    If Not LiBoTurniere.Items.Contains(Dato.Name) Then LiBoTurniere.Items.Add(Dato.Name)
                Next
            End If
        Next
        LiBoTurniere.Visible = True
        lblTurnierAusw.Visible = True
    End Sub

    ''' <summary>
    ''' One button per board: as many as the series holds (Serie.bri), else as many board files as
    ''' the tournament has.
    ''' </summary>
    Private Sub LiBoTurniere_Click(sender As Object, e As EventArgs) Handles LiBoTurniere.Click
        ' A click on the list's empty area leaves SelectedItem at Nothing, and then nothing
        ' changes.
        If LiBoTurniere.SelectedItem Is Nothing Then Exit Sub
        TurNam = LiBoTurniere.SelectedItem
        lblTurnam.Text = TurNam
        lblTurnam.Visible = True
        lblTurniername.Visible = True
        LiBoTurniere.Visible = False
        lblTurnierAusw.Visible = False
        ' n is reset so that BoardsDruckenToolStripMenuItem_Click can tell that no tournament has
        ' been chosen yet.
        n = 0
        Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Boards\" & TurNam & "\Serie.bri")
        If Dat.Exists Then
            st = New IO.FileStream(LW & "Alles Bridge 2.0\Boards\" & TurNam & "\Serie.bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New IO.BinaryReader(st)
            ' Only the leading Int32 of Serie.bri is read; it is taken as the number of boards in
            ' the series.
            n = Br.ReadInt32()
            Br.Close()
        Else
            Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam)
            ' Without a series file, the board count is the number of files matching Board*.bri in
            ' the tournament folder.
            n = Diro.GetFiles("Board*.bri").Length
        End If
        ' Buttons from an earlier choice are removed before the new row is built.
        PanBoards.Controls.Clear()
        For a = 1 To n
            BoNr = New Button
            BoNr.BackColor = Color.White
            BoNr.Text = a
            BoNr.Width = 40
            BoNr.Height = 40
            BoNr.Top = 5
            ' The buttons sit in one row, 40 px apart, so board 3 starts at 10 + 2 * 40 = 90.
            BoNr.Left = 10 + (a - 1) * 40
            PanBoards.Controls.Add(BoNr)
            ' All buttons share one handler, which reads the board number back from the button
            ' text.
            AddHandler BoNr.Click, AddressOf Button_click
        Next
    End Sub

    Sub Button_click(ByVal Sender As Object, ByVal e As System.EventArgs)
        BoNr = Sender
        ' bbx is the shared board number that BoardAnzeigen, BoardDrucken and DasErgebnisAuswerten
        ' all read.
        bbx = CInt(BoNr.Text)
        BoardAnzeigen()
        BtmAngezBo.Visible = True
    End Sub

    ''' <summary>
    ''' Shows board bbx: dealer and vulnerability from its number, the four hands saved in Extras
    ''' and the tournament's traveller from its Bridgemate database, each line scored.
    ''' </summary>
    Sub BoardAnzeigen()
        ' Vorhand folds the board number onto 1 to 16, so board 17 gives (16 Mod 16) + 1 = 1 and
        ' has the vulnerability of board 1.
        Dim Vorhand As Integer = (bbx - 1) Mod 16 + 1
        TBBoaNr.Text = bbx
        ' The dealer rotates every four boards, so board 6 gives (5 Mod 4) + 1 = 2, which is Ost.
        lblTei1.Text = Choose((bbx - 1) Mod 4 + 1, "Nord", "Ost", "Süd", "West")
        ' The colours are cleared first so the red marks of the previously shown board do not
        ' remain.
        lblfarbN.BackColor = Color.Transparent
        lblfarbS.BackColor = Color.Transparent
        lblfarbO.BackColor = Color.Transparent
        lblfarbW.BackColor = Color.Transparent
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
        ' The board file holds 16 strings, read seat by seat and, within each seat, suit by suit.
        ' The read order must match the order in which the file was written. Without the file, the
        ' hand labels are blanked.
        Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Boards\" & TurNam & "\Board" & bbx & ".bri")
        If Dat.Exists Then
            st = New IO.FileStream(LW & "Alles Bridge 2.0\Boards\" & TurNam & "\Board" & bbx & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New IO.BinaryReader(st)
        End If
        For Each Sitz In {"Nord", "Ost", "Süd", "West"}
            For Each Farbe In {"Pik", "Coeur", "Karo", "Treff"}
                If Dat.Exists Then
                    Controls("lbl" & Sitz & Farbe).Text = Br.ReadString()
                Else
                    Controls("lbl" & Sitz & Farbe).Text = ""
                End If
            Next
        Next
        If Dat.Exists Then Br.Close()

        ' DasErgebnisAuswerten reads erg, erge, erge1 and bbx and writes its result into ScNS.
        DGVBoBegZet.Rows.Clear()
        Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Datenbank\" & TurNam & ".bws")
        If Dat.Exists Then
            Dim Tabelle As New DataTable
            ' The .bws file is opened as an Access database through the ACE OLEDB provider.
            conn = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & LW & "Alles Bridge 2.0\Datenbank\" & TurNam & ".bws")
            Dim Abfrage As New OleDb.OleDbDataAdapter
            Abfrage.SelectCommand = New OleDb.OleDbCommand("SELECT [NS/EW], [Contract], [Result], [PairNS], [PairEW], [LeadCard] FROM [ReceivedData] WHERE [Board] = ? ORDER BY [PairNS]", conn)
            ' OleDb binds "?" parameters by position, so the parameter name plays no part.
            Abfrage.SelectCommand.Parameters.AddWithValue("?", bbx)
            Abfrage.Fill(Tabelle)
            conn.Close()
            For Each Zeile As DataRow In Tabelle.Rows
                erg = Zeile(0).ToString
                erge = Zeile(1).ToString
                erge1 = Zeile(2).ToString
                ' ScNS is reset for each row, because the scoring can leave it untouched, and the
                ' previous row's score would otherwise carry over.
                ScNS = Nothing
                DasErgebnisAuswerten()
                ' The traveller columns are side, contract, result, N/S pair, N/S score, E/W pair
                ' and lead card.
                DGVBoBegZet.Rows.Add(erg, erge, erge1, Zeile(3).ToString, ScNS, Zeile(4).ToString, Zeile(5).ToString)
            Next
        End If
        ' The last grid row is not a result, as in BoardDrucken, which stops at RowCount - 2. The
        ' grid therefore shows only when at least one result exists.
        DGVBoBegZet.Visible = DGVBoBegZet.RowCount > 1
    End Sub

    Private Sub BtmAngezBo_Click(sender As Object, e As EventArgs) Handles BtmAngezBo.Click
        ' This prints one page for the shown board, since its page handler never sets
        ' HasMorePages.
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Prints every board of the list, one to a page, each with its traveller where there is one.
    ''' </summary>
    Private Sub BoardsDruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BoardsDruckenToolStripMenuItem.Click
        If n = 0 Then
            MsgBox("Bitte zuerst ein Turnier oder eine Boardserie wählen.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The run moves bbx through boards 1 to n, so the shown board is saved in ox and restored
        ' afterwards. bbx stays 0 if no board was shown.
        ox = bbx
        nx = 1
        PrintDocument2.Print()
        bbx = ox
        If bbx > 0 Then BoardAnzeigen()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        BoardDrucken(e.Graphics)
    End Sub

    Private Sub PrintDocument2_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        ' Each page loads board nx into the form's controls and prints from them. With n = 3,
        ' pages are printed for boards 1, 2 and 3.
        bbx = nx
        BoardAnzeigen()
        BoardDrucken(e.Graphics)
        nx += 1
        e.HasMorePages = nx <= n
    End Sub

    ''' <summary>
    ''' One page: tournament and board, dealer and vulnerability, the four hands, the traveller.
    ''' </summary>
    Sub BoardDrucken(myGraphics As Graphics)
        Dim stdDruck As New Font("Arial", 11, FontStyle.Regular)
        Dim Drucken As New Font("Arial", 16, FontStyle.Bold)
        myGraphics.DrawString(TurNam & "   Board " & bbx, Drucken, Brushes.Black, 50, 40)
        myGraphics.DrawString("Teiler: " & lblTei1.Text & "     Gefahr: " & lblGef1.Text, stdDruck, Brushes.Black, 50, 75)
        ' Sitze, PosX and PosY go together index by index: Nord top centre, West left, Ost right,
        ' Süd bottom.
        Dim Sitze() As String = {"Nord", "West", "Ost", "Süd"}
        Dim PosX() As Single = {230, 50, 410, 230}
        Dim PosY() As Single = {110, 260, 260, 410}
        For i = 0 To 3
            myGraphics.DrawString(Sitze(i), Drucken, Brushes.Black, PosX(i), PosY(i))
            For Each Farbe In {"Pik", "Coeur", "Karo", "Treff"}
                ' Each suit line is 25 px below the previous line, so Nord's Pik line is at 135
                ' and its Treff line at 210.
                PosY(i) += 25
                myGraphics.DrawString(Farbe & ":  " & Controls("lbl" & Sitze(i) & Farbe).Text, stdDruck, Brushes.Black, PosX(i), PosY(i))
            Next
        Next
        ypos = 560
        ' The seven x positions match the seven traveller columns.
        Dim SpaltX() As Single = {40, 100, 185, 255, 305, 385, 435}
        If DGVBoBegZet.RowCount < 2 Then Exit Sub
        ' Z = -1 prints the header row; each following grid row is printed 22 px lower.
        For Z = -1 To DGVBoBegZet.RowCount - 2
            For S = 0 To 6
                If Z = -1 Then
                    myGraphics.DrawString(DGVBoBegZet.Columns(S).HeaderText, stdDruck, Brushes.Black, SpaltX(S), ypos)
                Else
                    myGraphics.DrawString(CStr(DGVBoBegZet.Rows(Z).Cells(S).Value), stdDruck, Brushes.Black, SpaltX(S), ypos)
                End If
            Next
            ypos += 22
        Next
    End Sub

    Private Sub HilfeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HilfeToolStripMenuItem.Click, lblhilfe.Click
        ' Clicking the help label itself also hides it again.
        lblhilfe.Visible = Not lblhilfe.Visible
    End Sub

    Private Sub SeiteSchließenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SeiteSchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not only this form.
    ''' </summary>
    Private Sub ProgrammBeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub

End Class
