' Builds and prints running cards (Laufkarten) for an individual tournament. Choosing a tournament
' in the combo box sets the player count, round count and boards per round. Pressing Enter in the
' boards box then creates one numbered button per player. Clicking a button fills DGVLaufkart
' through LaufkarteErstellen with one row per round, taken from the shared SpiNum table.
' PrintDocument1 prints the single card in DGVLaufkart, and PrintDocument2 prints pages of up to
' four cards, which the two bulk buttons assemble by building each card in DGVLaufkart and copying
' it into DGVLaufKart1 to 3. LaufkarteErstellen only appends rows and works through the shared
' fields LauKa, bod and bosa, so callers set LauKa and clear DGVLaufkart before each call.
Imports System.Drawing.Printing
Partial Public Class frmIndiLaufkarten
    Inherits System.Windows.Forms.Form

#Region "Laufkarte  erstellen durch Badges"
    ''' <summary>
    ''' Rebuilds PanLauKa with one 30 x 30 button per player, labeled 1 up to the count in
    ''' lblAnzSpieler and laid out in rows; each button's Click goes to Button_click.
    ''' </summary>
    Public Sub ButtonsfürLaufkarten()
        Dim x As Single = 30
        Dim y As Single = 10
        Dim Zeile As Integer = 1
        Dim AnzButt As Integer = lblAnzSpieler.Text
        ' Disposing a control removes it from PanLauKa.Controls, so index 0 always holds the next
        ' old button and the loop ends when the panel is empty.
        Do While PanLauKa.Controls.Count > 0
            PanLauKa.Controls(0).Dispose()
        Loop
        For i = Zeile To AnzButt
            LaKa = New Button
            With LaKa
                .BackColor = Color.White
                .ForeColor = Color.Black
                .Text = i
                .Width = 30
                ' Wraps to a new row 34 pixels lower when the next button would pass the panel's
                ' right edge; later rows start at x = 10, the first row at 30.
                If x + .Width > PanLauKa.Width Then 'Wie breit das Panel ist
                    x = 10
                    y = y + 34
                End If
                .Height = 30
                .Top = y
                .Left = x
                x = x + 30
            End With
            PanLauKa.Controls.Add(LaKa)
            ' LaKa is reused for each new button, so the handler is attached inside the loop to
            ' the current one.
            AddHandler LaKa.Click, AddressOf Button_click 'Handler aufrufen und gleichzeitig den daten Button übergeben
        Next i
    End Sub
    ''' <summary>
    ''' The clicked button's text is the player number; the grid is cleared first because
    ''' LaufkarteErstellen only appends rows.
    ''' </summary>
    Public Sub Button_click(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        Bn = Sender 'Benennen 
        LauKa = Bn.Text 'nr von dem Button als Zeile gewählt 
        lblNummer.Text = LauKa
        DGVLaufkart.Rows.Clear()
        TischLaufNachRundenSortiertIndi()
        LaufkarteErstellen()

    End Sub
    ''' <summary>
    ''' For the player in LauKa, adds one row per round from 1 to lblAnzRunden: round, table, seat,
    ''' partner, both opponents joined by "+", board range, then fills the last column. SpiNum is
    ''' read as rows of 7 values: round, table, North, South, East, West, board set.
    ''' </summary>
    Sub LaufkarteErstellen()
        Dim Anzahl As Integer = lblAnzRunden.Text
        For Runde = 1 To Anzahl
            ' SpiNum.Length counts every cell of the 2-D array, so dividing by its 7 columns gives
            ' the row count; for example, 35 cells give rows 0 to 4.
            For i As Integer = 0 To SpiNum.Length / 7 - 1
                ' The seat is found by the column holding the player: column 2 is North with the
                ' partner in 3, and column 3 is South with the partner in 2; columns 4 (East) and
                ' 5 (West) partner each other and face columns 2 and 3.
                If SpiNum(i, 0) = Runde And SpiNum(i, 2) = LauKa Then 'Nord
                    bod = SpiNum(i, 6)
                    BoardsaetzeErmitteln()
                    DGVLaufkart.Rows.Add(Runde, SpiNum(i, 1), "Nord", SpiNum(i, 3), SpiNum(i, 4) & "+" & SpiNum(i, 5), bosa)
                    ' Jumping to NaechsteRunde skips the pause row below, so each round gets
                    ' exactly one row and only the first matching SpiNum row is used.
                    GoTo NaechsteRunde
                ElseIf SpiNum(i, 0) = Runde And SpiNum(i, 3) = LauKa Then 'Süd
                    bod = SpiNum(i, 6)
                    BoardsaetzeErmitteln()
                    DGVLaufkart.Rows.Add(Runde, SpiNum(i, 1), "Süd", SpiNum(i, 2), SpiNum(i, 4) & "+" & SpiNum(i, 5), bosa)
                    GoTo NaechsteRunde
                ElseIf SpiNum(i, 0) = Runde And SpiNum(i, 4) = LauKa Then
                    bod = SpiNum(i, 6)
                    BoardsaetzeErmitteln()
                    DGVLaufkart.Rows.Add(Runde, SpiNum(i, 1), "Ost", SpiNum(i, 5), SpiNum(i, 2) & "+" & SpiNum(i, 3), bosa)
                    GoTo NaechsteRunde
                ElseIf SpiNum(i, 0) = Runde And SpiNum(i, 5) = LauKa Then
                    bod = SpiNum(i, 6)
                    BoardsaetzeErmitteln()
                    DGVLaufkart.Rows.Add(Runde, SpiNum(i, 1), "West", SpiNum(i, 4), SpiNum(i, 2) & "+" & SpiNum(i, 3), bosa)
                    GoTo NaechsteRunde
                End If
            Next
            ' Reached only when no SpiNum row of this round contains the player; the word is
            ' spread over cells 1 to 5, and the non-numeric cell 1 later marks this row as a
            ' pause.
            DGVLaufkart.Rows.Add(Runde, "P", "a", "u", "s", "e", Nothing)
NaechsteRunde:
        Next
        'habe die zeile um 1 erhöht und mit der arrayname.length habe ich das array in zeile und spalte aufgeteilt! so durchlaufe ich das ganze spiel
        DGVLaufkart.Rows(DGVLaufkart.RowCount - 1).Height = 1

        'Liste B-Tausch erstellen
        Dim Btauschen() As String
        Dim Bda As Integer
        ' For each played round, looks for another table with the same board set in the same round
        ' and writes "m.Ti." plus that table's number into column 6; the loop stops at RowCount -
        ' 2, so the grid's last row is left out.
        For i = 0 To DGVLaufkart.RowCount - 2
            ' Pause rows hold "P" in cell 1 and are skipped here.
            If Not IsNumeric(DGVLaufkart.Rows(i).Cells(1).Value) Then
                Continue For 'die Restlichen schritte überspringen
            End If
            'Split und teilung durch anzBoards
            Btauschen = Split(DGVLaufkart.Rows(i).Cells(5).Value, "-") 'B-tausch von bis haben
            ' Dividing the range end by boards per round gives back the board set bod, because
            ' BoardsaetzeErmitteln set the end to bod * boards; for example, "7-9" with 3 boards
            ' gives 3.
            Bda = Btauschen(1) / CInt(TBAnzBoRu.Text)
            For j As Integer = 0 To SpiNum.Length / 7 - 1
                If SpiNum(j, 0) = DGVLaufkart.Rows(i).Cells(0).Value And SpiNum(j, 6) = Bda Then
                    ' The player's own table also matches and is excluded; if several other tables
                    ' match, the last one found wins.
                    If SpiNum(j, 1) <> DGVLaufkart.Rows(i).Cells(1).Value Then
                        DGVLaufkart.Rows(i).Cells(6).Value = "m.Ti." & SpiNum(j, 1)
                    End If
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Turns board set bod into a range of board numbers in the shared fields von, bis and bosa for
    ''' the caller. With 3 boards per round, bod = 3 gives von = 9 - 3 + 1 = 7, bis = 9 and bosa =
    ''' "7-9".
    ''' </summary>
    Sub BoardsaetzeErmitteln()
        von = bod * CInt(TBAnzBoRu.Text) - CInt(TBAnzBoRu.Text) + 1
        bis = bod * TBAnzBoRu.Text
        bosa = von & "-" & bis
    End Sub
#End Region
#Region "Turnierauswahl und Boards"
    ''' <summary>
    ''' Reads the chosen tournament text and stores the players, rounds and boards per round in the
    ''' labels and text box that every other method reads.
    ''' </summary>
    Private Sub CBTurAuswahl_DropDownClosed(sender As Object, e As EventArgs) Handles CBTurAuswahl.DropDownClosed
        lblLaukartHinw.Visible = False
        lblLaufkartHinw2.Visible = False
        CBTurAuswahl.Text = CBTurAuswahl.SelectedItem
        If CBTurAuswahl.Text = "" Then 'Meldung
            MsgBox("Es ist kein Turnier ausgewählt oder es gibt für die eingegebenen Turnierdaten keine Laufkarten!" & vbCrLf & vbLf & "Versuchen Sie die volle Tischzahl mit Laufkarten und dann Zusatzspieler/innen bei der Nameneingabe!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim daten() As String 'daten werden unterteilt - name Folgt
        daten = Split(CBTurAuswahl.Text, ",")
        ' Players are the first two characters before the comma; rounds are the two characters
        ' that follow the first character after it. A text starting "24, 23" therefore gives 24
        ' players and 23 rounds.
        lblAnzSpieler.Text = Mid(daten(0), 1, 2) 'Am Anfang anfangen mit 1 - muss leer stehen Komma obwohl der String schon leer ist
        lblAnzRunden.Text = Mid(daten(1), 2, 2)
        ' Up to 9 rounds get 3 boards per round and more rounds get 2; the user can still change
        ' TBAnzBoRu before pressing Enter.
        If lblAnzRunden.Text <= 9 Then
            TBAnzBoRu.Text = 3
        Else
            TBAnzBoRu.Text = 2
        End If
        ' The shared field dx receives the remainder of players divided by 4; for example, 22
        ' players give dx = 2, which calls AussetzenErstLetzt.
        Dim Mod1 As Integer = Math.DivRem(CInt(lblAnzSpieler.Text), 4, dx) 'Dx ergibt den Rest
        If dx = 1 Or dx = 2 Or dx = 3 Then
            AussetzenErstLetzt()
        End If
        ' Focus goes to the boards box because pressing Enter there builds the player buttons.
        TBAnzBoRu.Focus()
    End Sub
    Private Sub TBAnzBoRu_KeyDown(sender As Object, e As KeyEventArgs) Handles TBAnzBoRu.KeyDown
        If e.KeyCode = Keys.Enter Then
            ButtonsfürLaufkarten()
        End If
    End Sub
#End Region

    Private Sub PrüflaufToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrüflaufToolStripMenuItem.Click
        frmIndiPruef.Show()
    End Sub

#Region "Print"
    Private Sub BtmEinzelLaufk_Click(sender As Object, e As EventArgs) Handles BtmEinzelLaufk.Click
        EinzelLaufKartendrucken()

    End Sub
    ''' <summary>
    ''' Refuses to print when the grid holds at most one row or its first round cell is empty; Print
    ''' raises PrintDocument1_PrintPage.
    ''' </summary>
    Sub EinzelLaufKartendrucken()
        If DGVLaufkart.RowCount <= 1 Then
            MsgBox("Es ist keine Laufkarte vorhanden", MsgBoxStyle.Critical) : Exit Sub
        End If
        If DGVLaufkart.Rows(0).Cells(0).Value = Nothing Then
            MsgBox("Es ist keine Laufkarte vorhanden", MsgBoxStyle.Critical) : Exit Sub
        End If
        PrintDocument1.Print() 'DRuck abschicken
    End Sub
    ''' <summary>
    ''' Draws the card in DGVLaufkart at fixed positions: title, counts line, player number, column
    ''' headings, then the rows. HasMorePages is never set, so everything goes on a single page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Zeile As Integer

        Dim y As Single = 114
        Dim x As Single = 10
        e.PageSettings.Landscape = True 'Querdruck
        Dim Text14y As Font = New Font("Arial", 14, FontStyle.Regular)
        Dim text10 As Font = New Font("Arial", 10, FontStyle.Regular)

        Dim text20 As Font = New Font("Arial", 20, FontStyle.Bold)
        Dim Graf As Graphics = e.Graphics
        'Print ersetzt DruckFkt und DrawString ersetzt den printText
        Graf.DrawString("Laufkarte" & "  " & "Individualturnier", text10, Brushes.Black, 105, 10)
        Graf.DrawString(lblAnzSpieler.Text & "  Spieler/innen  " & lblAnzRunden.Text & " Runden  " & TBAnzBoRu.Text & " Boards/Runde", text10, Brushes.Black, 45, 25)
        Graf.DrawString("Spieler/in Nr.", Text14y, Brushes.Black, 50, 54)
        Graf.DrawString(lblNummer.Text, text20, Brushes.Black, 180, 47)
        Graf.DrawString("Runde" & " Tisch " & " " & "wo" & "     " & "mit" & "     " & "Gegner" & "   " & "Boards" & "      " & "B-Tausch", text10, Brushes.Black, 10, 86)
        Graf.DrawString("_____________________________________________", text10, Brushes.Black, 10, 88)

        ' Rows start at y = 114 and are 35 units apart, so row 3 sits at 219. Each row except the
        ' last is followed by a rule 11 units below.
        For Zeile = 0 To DGVLaufkart.RowCount - 1
            ' The x positions 22 to 305 line up under the headings drawn at y = 86.
            Graf.DrawString(DGVLaufkart.Rows(Zeile).Cells(0).Value(), text10, Brushes.Black, 22, y) 'Runde
            Graf.DrawString(DGVLaufkart.Rows(Zeile).Cells(1).Value(), text10, Brushes.Black, 60, y) 'Tischnummer
            Graf.DrawString(DGVLaufkart.Rows(Zeile).Cells(2).Value(), text10, Brushes.Black, 92, y) 'Platz
            Graf.DrawString(DGVLaufkart.Rows(Zeile).Cells(3).Value(), text10, Brushes.Black, 135, y) 'Partner
            Graf.DrawString(DGVLaufkart.Rows(Zeile).Cells(4).Value(), text10, Brushes.Black, 170, y) 'Gegner
            Graf.DrawString(DGVLaufkart.Rows(Zeile).Cells(5).Value(), text10, Brushes.Black, 230, y) 'Boards
            Graf.DrawString(DGVLaufkart.Rows(Zeile).Cells(6).Value(), text10, Brushes.Black, 305, y) 'b-tausch
            If Zeile = DGVLaufkart.RowCount - 1 Then
                Exit For
            End If
            Graf.DrawString("____________________________________________", text10, Brushes.Black, 10, y + 11)
            y = y + 35

        Next Zeile
        ' The fonts are created anew for each page, so they are disposed here.
        Text14y.Dispose()
        text10.Dispose()
        text20.Dispose()

    End Sub
    ''' <summary>
    ''' Vier Laufkarten je Seite, zwei nebeneinander und zwei darunter, jede wie PrintDocument1 sie
    ''' druckt: DGVLaufkart mit lblNummer und die Raster 1 bis 3 mit lblNummer1 bis 3. Leere Raster
    ''' bleiben frei. Eine Karte braucht etwa 370 x 590; auf einer kleineren Seite wird sie
    ''' verkleinert.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim Graf As Graphics = e.Graphics
        Dim Seite As RectangleF = Graf.VisibleClipBounds
        ' Mono meldet beim Drucken keinen sichtbaren Bereich und zeichnet in Punkten (1/72 Zoll).
        If Seite.Width = 0 Then Seite = New RectangleF(0, 0, e.PageBounds.Width * 0.72, e.PageBounds.Height * 0.72)
        ' f fits a 370 x 590 card into a quarter of the page and never enlarges it. On an 827 x
        ' 1169 area, 413.5 / 370 = 1.12 and 584.5 / 590 = 0.99, so f = 0.99.
        Dim f As Single = Math.Min(1, Math.Min(Seite.Width / 2 / 370, Seite.Height / 2 / 590))
        ' The font sizes shrink with f as well, so the text keeps its place relative to the scaled
        ' offsets.
        Dim text10 As Font = New Font("Arial", 10 * f, FontStyle.Regular)
        Dim Text14y As Font = New Font("Arial", 14 * f, FontStyle.Regular)
        Dim text20 As Font = New Font("Arial", 20 * f, FontStyle.Bold)
        ' The two arrays pair each grid with its number label by index, and index k also fixes the
        ' card's quarter of the page.
        Dim Karten() As DataGridView = {DGVLaufkart, DGVLaufKart1, DGVLaufKart2, DGVLaufKart3}
        Dim Nummern() As Label = {lblNummer, lblNummer1, lblNummer2, lblNummer3}
        For k = 0 To 3
            ' A grid with fewer than 2 rows counts as empty, the same limit that
            ' EinzelLaufKartendrucken uses.
            If Karten(k).RowCount < 2 Then Continue For
            ' k = 0 and 1 sit in the top half and 2 and 3 in the bottom half; even k goes on the
            ' left, odd k on the right.
            Dim x As Single = (k Mod 2) * Seite.Width / 2
            Dim y As Single = (k \ 2) * Seite.Height / 2
            Graf.DrawString("Laufkarte" & "  " & "Individualturnier", text10, Brushes.Black, x + 105 * f, y + 10 * f)
            Graf.DrawString(lblAnzSpieler.Text & "  Spieler/innen  " & lblAnzRunden.Text & " Runden  " & TBAnzBoRu.Text & " Boards/Runde", text10, Brushes.Black, x + 45 * f, y + 25 * f)
            Graf.DrawString("Spieler/in Nr.", Text14y, Brushes.Black, x + 50 * f, y + 54 * f)
            Graf.DrawString(Nummern(k).Text, text20, Brushes.Black, x + 180 * f, y + 47 * f)
            Graf.DrawString("Runde" & " Tisch " & " " & "wo" & "     " & "mit" & "     " & "Gegner" & "   " & "Boards" & "      " & "B-Tausch", text10, Brushes.Black, x + 10 * f, y + 86 * f)
            Graf.DrawString("_____________________________________________", text10, Brushes.Black, x + 10 * f, y + 88 * f)
            ' Rows then follow the layout of PrintDocument1 at scale f: they start 114 * f below
            ' the quarter's top and are 35 * f apart.
            y = y + 114 * f
            For Zeile = 0 To Karten(k).RowCount - 1
                Dim Spalten() As Single = {22, 60, 92, 135, 170, 230, 305}
                For Spalte = 0 To 6
                    Graf.DrawString(Karten(k).Rows(Zeile).Cells(Spalte).Value, text10, Brushes.Black, x + Spalten(Spalte) * f, y)
                Next
                If Zeile = Karten(k).RowCount - 1 Then Exit For
                Graf.DrawString("____________________________________________", text10, Brushes.Black, x + 10 * f, y + 11 * f)
                y = y + 35 * f
            Next
        Next
        Text14y.Dispose()
        text10.Dispose()
        text20.Dispose()
    End Sub
#End Region

#Region "Alle Laufkarten drucken: Tischübersicht pro seite drucken"

    Private Sub Btmzurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btmzurück.Click
        Close()
    End Sub
    ''' <summary>
    ''' Prints every player's card, four per page. Player n goes into DGVLaufkart and n + 1 to n + 3
    ''' into DGVLaufKart1 to 3; PrintDocument2 then prints the page and the loop moves on to n + 4.
    ''' </summary>
    Private Sub BtmAlleLaufK_Click(sender As Object, e As EventArgs) Handles BtmAlleLaufK.Click
        Dim mod2 As Integer
        Dim Rundenzahl As Integer
        Dim Zeile As Integer
        Dim Spalte As Integer
        ' Called once before any card is built, as Button_click does.
        TischLaufNachRundenSortiertIndi()
        DGVLaufKart3.Rows.Clear()
        DGVLaufKart2.Rows.Clear()
        DGVLaufKart1.Rows.Clear()
        DGVLaufkart.Rows.Clear()
        Rundenzahl = 1
        While True
            Dim Anzahl As Integer
            ' Anzahl keeps the page's first player n; that card is built last, after the copies,
            ' because DGVLaufkart serves as the working grid for the other three.
            Anzahl = Rundenzahl
            Rundenzahl = Rundenzahl + 1 'Rundenzahl um 3 zeiteln daher 1. 2. und 3.
            ' Once the player count is passed, the remaining grids stay empty and PrintDocument2
            ' skips them.
            If Rundenzahl > lblAnzSpieler.Text Then GoTo LetzteKarte
            lblNummer.Text = Rundenzahl 'ausgabe der rundenzahl
            LauKa = Rundenzahl ' laukartzahl = rundenzahl
            LaufkarteErstellen()
            'soll analog zum alten jetzt für 1. 2. und 3. laufen 
            lblNummer1.Text = Rundenzahl
            '1.
            For i = 0 To DGVLaufkart.RowCount - 2
                ' Copies every row except the grid's last; Rows(i) matches the added row because
                ' DGVLaufKart1 was cleared beforehand.
                DGVLaufKart1.Rows.Add()
                'erst ein leere Reihe erstellen, dann füllen
                For ii = 0 To 6
                    DGVLaufKart1.Rows(i).Cells(ii).Value = DGVLaufkart.Rows(i).Cells(ii).Value
                Next
            Next
            ' The clear is needed because LaufkarteErstellen appends to DGVLaufkart.
            DGVLaufkart.Rows.Clear()

            '2.
            Rundenzahl = Rundenzahl + 1
            If Rundenzahl > lblAnzSpieler.Text Then GoTo LetzteKarte

            lblNummer.Text = Rundenzahl
            LauKa = Rundenzahl

            lblNummer2.Text = Rundenzahl
            LaufkarteErstellen()
            For i = 0 To DGVLaufkart.RowCount - 2
                DGVLaufKart2.Rows.Add()
                'erst ein leere Reihe erstellen, dann füllen
                For ii = 0 To 6
                    DGVLaufKart2.Rows(i).Cells(ii).Value = DGVLaufkart.Rows(i).Cells(ii).Value
                Next
            Next
            DGVLaufkart.Rows.Clear()
            '3.
            Rundenzahl = Rundenzahl + 1
            If Rundenzahl > lblAnzSpieler.Text Then GoTo LetzteKarte

            lblNummer.Text = Rundenzahl
            LauKa = Rundenzahl

            lblNummer3.Text = Rundenzahl
            LaufkarteErstellen()

            For i = 0 To DGVLaufkart.RowCount - 2
                DGVLaufKart3.Rows.Add()
                'erst ein leere Reihe erstellen, dann füllen
                For ii = 0 To 6
                    DGVLaufKart3.Rows(i).Cells(ii).Value = DGVLaufkart.Rows(i).Cells(ii).Value
                Next
            Next
            DGVLaufkart.Rows.Clear()
            '4.

LetzteKarte:
            ' mod2 keeps the last player number tried on this page. With 6 players, the second
            ' page builds card 6, stops at 7 and prints cards 5 and 6; the next number, 8, ends
            ' the loop.
            mod2 = Rundenzahl
            Rundenzahl = Anzahl
            If Rundenzahl > lblAnzSpieler.Text Then GoTo SeiteDrucken

            lblNummer.Text = Rundenzahl
            LauKa = Rundenzahl
            LaufkarteErstellen()

SeiteDrucken:
            PrintDocument2.Print() 'Laufkarte
            Rundenzahl = mod2 + 1
            ' The grids are cleared for the next page; after the last page the method exits.
            If Rundenzahl <= lblAnzSpieler.Text Then 'wie oft sie gedruckt werden
                DGVLaufKart3.Rows.Clear()
                DGVLaufKart2.Rows.Clear()
                DGVLaufKart1.Rows.Clear()
                DGVLaufkart.Rows.Clear()
            Else
                Exit Sub
            End If

        End While

    End Sub

#End Region
    ''' <summary>
    ''' Prints one page per table with the four players who sit there in round 1: South in
    ''' DGVLaufKart1, East in 2, West in 3 and North in DGVLaufkart. Players left over from the
    ''' division by 4 are then printed from te on one more page.
    ''' </summary>
    Private Sub BtmAlleLauKTisch_Click(sender As Object, e As EventArgs) Handles BtmAlleLauKTisch.Click

        Dim AnzTische As Integer
        Dim Rundenzahl As Integer
        Dim Zeile As Integer
        Dim Spalte As Integer
        TischLaufNachRundenSortiertIndi()


        ' Sets the shared dx again, so the checks after the loop use this division; for example,
        ' 23 players give 5 tables and dx = 3.
        AnzTische = Math.DivRem(CInt(lblAnzSpieler.Text), 4, dx) 'dx + rest

        Dim Anzahl As Integer 'Anzahl mit um 1 erhöhen aufdem wert von "1"

        For Tischnr = 1 To AnzTische 'damit der Wert das zaheln nicht verliert
            Dim Spieler() As Integer
            DGVLaufKart3.Rows.Clear()
            DGVLaufKart2.Rows.Clear()
            DGVLaufKart1.Rows.Clear()
            DGVLaufkart.Rows.Clear()
            For i As Integer = 0 To SpiNum.Length / 7 - 1 'Zeile ermitteln im SpieNum
                ' Takes this table's round-1 row; if several rows match, the last one is kept.
                If SpiNum(i, 0) = 1 And SpiNum(i, 1) = Tischnr Then 'Erste Runde vom Tisch(Tischnr)
                    ReDim Spieler(3)
                    Spieler(0) = SpiNum(i, 2)
                    Spieler(1) = SpiNum(i, 3)
                    Spieler(2) = SpiNum(i, 4)
                    Spieler(3) = SpiNum(i, 5)
                    'Spielernummer sichern
                End If
            Next i
            DGVLaufkart.Rows.Clear()
            ' Here Rundenzahl holds a player number, not a round.
            Rundenzahl = Spieler(1)
            LauKa = Rundenzahl
            lblNummer1.Text = Rundenzahl
            LaufkarteErstellen()
            'DataGridview an 1. bis 3.Spalte nach rechts anfügen und eine Zeile leer lassen
            For i = 0 To DGVLaufkart.RowCount - 2

                DGVLaufKart1.Rows.Add()
                For ii = 0 To 6
                    DGVLaufKart1.Rows(i).Cells(ii).Value = DGVLaufkart.Rows(i).Cells(ii).Value
                Next ii
            Next

            DGVLaufkart.Rows.Clear()

            Rundenzahl = Spieler(2)
            LauKa = Rundenzahl
            lblNummer2.Text = Rundenzahl
            LaufkarteErstellen()
            For i = 0 To DGVLaufkart.RowCount - 2
                DGVLaufKart2.Rows.Add()
                For ii = 0 To 6
                    DGVLaufKart2.Rows(i).Cells(ii).Value = DGVLaufkart.Rows(i).Cells(ii).Value
                Next ii
            Next
            DGVLaufkart.Rows.Clear()
            Rundenzahl = Spieler(3)
            LauKa = Rundenzahl
            lblNummer3.Text = Rundenzahl
            LaufkarteErstellen()

            For i = 0 To DGVLaufkart.RowCount - 2
                DGVLaufKart3.Rows.Add()
                For ii = 0 To 6
                    DGVLaufKart3.Rows(i).Cells(ii).Value = DGVLaufkart.Rows(i).Cells(ii).Value
                Next ii
            Next
            DGVLaufkart.Rows.Clear()
            Rundenzahl = Spieler(0)
            LauKa = Rundenzahl
            lblNummer.Text = Rundenzahl
            LaufkarteErstellen()
            ' Each table gets its own page, printed before the grids are cleared for the next
            ' table.
            PrintDocument2.Print() '1. bis 3.

        Next Tischnr

        ' Clearing every grid leaves only the cards built below on the remainder page.
        DGVLaufKart3.Rows.Clear()
        DGVLaufKart2.Rows.Clear()
        DGVLaufKart1.Rows.Clear()
        DGVLaufkart.Rows.Clear()

        'Geht teilbar ohne rest durch 4 d. 21 teilbar durch 4 macht 5 tische immer ein tisch übrig wenn rest 3 bpder ob es visuell aufgehen 4 brauchte eine siebente
        If dx = 3 Then 'als rest 0 raus 
            ' With remainder 3, te(1) and te(2) go into DGVLaufKart1 and 2 and te(0) into
            ' DGVLaufkart; DGVLaufKart3 stays empty and is not printed.
            DGVLaufKart3.Rows.Clear()
            Rundenzahl = te(1)
            LauKa = Rundenzahl
            lblNummer1.Text = Rundenzahl
            LaufkarteErstellen()
            For i = 0 To DGVLaufkart.RowCount - 2
                DGVLaufKart1.Rows.Add()
                For ii = 0 To 6
                    DGVLaufKart1.Rows(i).Cells(ii).Value = DGVLaufkart.Rows(i).Cells(ii).Value
                Next ii
            Next
            DGVLaufkart.Rows.Clear()
            Rundenzahl = te(2)
            LauKa = Rundenzahl
            lblNummer2.Text = Rundenzahl
            LaufkarteErstellen()
            For i = 0 To DGVLaufkart.RowCount - 2
                DGVLaufKart2.Rows.Add()
                For ii = 0 To 6
                    DGVLaufKart2.Rows(i).Cells(ii).Value = DGVLaufkart.Rows(i).Cells(ii).Value
                Next ii
            Next
            DGVLaufkart.Rows.Clear()

            Rundenzahl = te(0)
            LauKa = Rundenzahl
            lblNummer.Text = Rundenzahl
            LaufkarteErstellen()
            PrintDocument2.Print() '4.
        End If

        ' With remainder 2, two cards share the page: te(0) top left and te(1) top right.
        If dx = 2 Then
            DGVLaufKart3.Rows.Clear()
            DGVLaufKart2.Rows.Clear()

            Rundenzahl = te(1)
            LauKa = Rundenzahl
            lblNummer1.Text = Rundenzahl
            LaufkarteErstellen()
            '1.
            For i = 0 To DGVLaufkart.RowCount - 2
                DGVLaufKart1.Rows.Add()
                For ii = 0 To 6
                    DGVLaufKart1.Rows(i).Cells(ii).Value = DGVLaufkart.Rows(i).Cells(ii).Value
                Next ii
            Next
            DGVLaufkart.Rows.Clear()

            Rundenzahl = te(0)
            LauKa = Rundenzahl

            lblNummer.Text = Rundenzahl
            LaufkarteErstellen()
            PrintDocument2.Print()
        End If

        ' With remainder 1, te(0) is printed alone in the top-left quarter; a remainder of 0 adds
        ' no extra page.
        If dx = 1 Then
            DGVLaufKart3.Rows.Clear()
            DGVLaufKart2.Rows.Clear()
            DGVLaufKart1.Rows.Clear()
            DGVLaufkart.Rows.Clear()

            Rundenzahl = te(0)
            LauKa = Rundenzahl

            lblNummer.Text = Rundenzahl
            LaufkarteErstellen()
            PrintDocument2.Print()
        End If
    End Sub

End Class
