' Shows one button per board of the current individual tournament and prints each board's result
' table, either one board on click or a range laid out two boards per row. Load takes the base
' path from frmStart and the board count from frmIndividual, then checks each board file to colour
' its button. BoardAuslesenAusDatei reads one board file into whichever grid DGVScoZet points at.
' It relies on BNr being set first and leaves the row count in xy, which the print handlers then
' use. Range printing sets AnzDruSeit and cn before PrintDocument2.Print, and the page handler
' advances cn from page to page.
Imports System.Drawing.Printing

Public Class frmIndiBoarddruck
    ''' <summary>
    ''' Path prefix copied from frmStart.LW and placed in front of every file path built here.
    ''' </summary>
    Dim LW As String
    Dim st As IO.FileStream
    Dim Br As IO.BinaryReader
    Dim Bw As IO.BinaryWriter
    Dim Diro As IO.DirectoryInfo
    Dim Dat As IO.FileInfo
    Dim DGVScoZet As DataGridView
    Dim pruf As String
    Dim pruf1 As String
    Dim pruf2 As String
    Dim antwort As MsgBoxResult
    Dim TurNam As String
    Dim Clubeintrag As String
    Dim BNr As String
    Dim feld As String
    ''' <summary>
    ''' The most recently created or clicked board button; PrintDocument1 prints its Text as the
    ''' board number.
    ''' </summary>
    Dim Bn As Button
    Dim kontr As Integer
    Dim cdru As Integer
    Dim ddru As Integer
    Dim GesBoard As Integer
    Dim MPNS As Integer
    Dim MPOW As Integer
    ''' <summary>
    ''' Row count from the last board file read, shared by the reader and both page handlers.
    ''' </summary>
    Dim xy As Integer
    ''' <summary>
    ''' Next board number PrintDocument2 will read; it keeps its value across PrintPage calls, so
    ''' each page starts where the previous one stopped.
    ''' </summary>
    Dim cn As Integer
    ''' <summary>
    ''' Estimated number of pages still to print, counted down by PrintDocument2 at each page break.
    ''' </summary>
    Dim AnzDruSeit As Integer
    ''' <summary>
    ''' Row height in print units, used only in the page-count and page-fit estimates.
    ''' </summary>
    Dim ZeilMas As Integer


    Private Sub frmIndiBoarddruck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LW = frmStart.LW
        TurNam = frmIndividual.TBIndiTurNam.Text
        DGVScoZet = DGVBoard1
        Me.Text = TurNam & " - Boards ausdrucken"

        ' Only the first string of the settings file is read, and it is kept as the club line
        ' printed at the top of range pages.
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Einstellungen.bri", IO.FileMode.Open, IO.FileAccess.Read)
        Br = New IO.BinaryReader(st)
        Clubeintrag = Br.ReadString()
        Dim X As Single
        Dim Y As Single
        X = 10
        Y = 10


        ' Total boards = rounds × boards per round, e.g. 7 × 4 = 28 buttons and 28 board files
        ' looked for.
        GesBoard = CInt(frmIndividual.TBAnzRu.Text) * CInt(frmIndividual.TBAnzBoRu.Text)

        For a = 1 To GesBoard

            Bn = New System.Windows.Forms.Button
            With Bn
                .BackColor = Color.White
                .Text = a
                ' Wraps to a new row when the next button would pass the panel's right edge. Rows
                ' are 44 apart, so the 40-high buttons have a 4-pixel gap between rows.
                If (X + .Width) > PanBoards.Width Then
                    X = 10
                    Y = Y + 44
                End If
                .Width = 40
                .Height = 40
                .Top = Y
                .Left = X
                X = X + 40

            End With
            PanBoards.Controls.Add(Bn)
            AddHandler Bn.Click, AddressOf Button_click
        Next

        ' Second pass: for each board file that exists, decides whether its button stays white or
        ' turns Aqua.
        For b = 1 To GesBoard
            BNr = "Board" & b
            Dim Dat As New System.IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\" & BNr & ".bri")
            If Dat.Exists = True Then

                Dim st As New System.IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\" & BNr & ".bri", System.IO.FileMode.Open, System.IO.FileAccess.Read)
                Dim brBoard As New System.IO.BinaryReader(st)
                xy = brBoard.ReadInt32()

                ' Adds xy - 1 rows; the reading loop below writes rows 0 to xy - 1. Rows are not
                ' cleared between boards, so later boards overwrite the same indices.
                For c = 0 To xy - 2

                    DGVScoZet.Rows.Add()

                Next


                For cd = 0 To xy - 1
                    ' Reads the seven fields of each row in file order, so the type choice must
                    ' match the record layout used by BoardAuslesenAusDatei.
                    For ce = 0 To 6
                        ' Columns 1, 2, 4 and 5 are Int32 in the board file, the others strings.
                        If ce = 1 Or ce = 2 Or ce = 4 Or ce = 5 Then
                            DGVBoard1.Rows(cd).Cells(ce).Value = brBoard.ReadInt32()
                        Else
                            DGVBoard1.Rows(cd).Cells(ce).Value = brBoard.ReadString()
                        End If
                        ' As soon as any row has cell 3 empty or "leer", the board is marked Aqua
                        ' and the jump skips its remaining rows and the white reset below.
                        If ce = 3 Then
                            If DGVBoard1.Rows(cd).Cells(3).Value = Nothing Or DGVBoard1.Rows(cd).Cells(3).Value = "leer" Then
                                ' Index b - 1 works only while the panel's controls are exactly
                                ' the board buttons in creation order.
                                PanBoards.Controls.Item(b - 1).BackColor = Color.Aqua
                                GoTo nn
                            End If
                        End If

                    Next
                Next
                brBoard.Close()
                PanBoards.Controls.Item(b - 1).BackColor = Color.White
            End If
nn:
        Next

    End Sub
    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Shared handler for every board button: the sender becomes Bn so the page handler prints its
    ''' number, and its text selects the board file.
    ''' </summary>
    Sub Button_click(ByVal Sender As Object, ByVal e As System.EventArgs)
        Bn = Sender
        BNr = "Board" & Bn.Text
        DGVScoZet = DGVBoard1
        BoardAuslesenAusDatei()
        PrintDocument1.Print()

    End Sub

    ''' <summary>
    ''' File layout: one Int32 row count, then per row string, Int32, Int32, string, Int32, Int32,
    ''' string, which matches the seven arguments of Rows.Add.
    ''' </summary>
    Sub BoardAuslesenAusDatei()

        Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\" & BNr & ".bri")
        ' If the file is missing, xy keeps the row count of the previously read board and the
        ' target grid gets that many empty rows.
        If Dat.Exists Then

            st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\" & BNr & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New IO.BinaryReader(st)
            xy = Br.ReadInt32()

            ' Clearing first means the target grid holds only this board's rows, so row index n
            ' lines up with the loop counter.
            DGVScoZet.Rows.Clear()
            For n = 0 To xy - 1
                DGVScoZet.Rows.Add(Br.ReadString(), Br.ReadInt32(), Br.ReadInt32(), Br.ReadString(), Br.ReadInt32(), Br.ReadInt32(), Br.ReadString())
                ' "leer" in cells 0 and 6 becomes "0,0" so that FormatNumber gets a number. Cells
                ' 0 and 6 are then shown with one decimal in the current culture's format.
                If DGVScoZet.Rows(n).Cells(0).Value = "leer" Then DGVScoZet.Rows(n).Cells(0).Value = "0,0"
                If DGVScoZet.Rows(n).Cells(6).Value = "leer" Then DGVScoZet.Rows(n).Cells(6).Value = "0,0"
                ' A "leer" cell 3 becomes Nothing, which prints as nothing.
                If DGVScoZet.Rows(n).Cells(3).Value = "leer" Then DGVScoZet.Rows(n).Cells(3).Value = Nothing
                DGVScoZet.Rows(n).Cells(0).Value = FormatNumber(CStr(DGVScoZet.Rows(n).Cells(0).Value), 1)
                DGVScoZet.Rows(n).Cells(6).Value = FormatNumber(CStr(DGVScoZet.Rows(n).Cells(6).Value), 1)
            Next
            Br.Close()
        Else
            DGVScoZet.Rows.Clear()
            ' Uses the stale xy, so the print loops still find rows to index even though no file
            ' was read.
            For n = 1 To xy
                DGVScoZet.Rows.Add()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Prints one board: the header line at y 60, the board number in bold below it, then one line
    ''' per row. Row Z is drawn at y 85 + 20·Z, e.g. row 3 at 145.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim stdDrucken As New System.Drawing.Font("arial", 11, System.Drawing.FontStyle.Regular)
        Dim Drucken As New Font("Arial", 16, FontStyle.Bold)
        Dim Linie As New System.Drawing.Font("arial", 11, System.Drawing.FontStyle.Regular)

        Dim PosXPruf As Single = 50
        Dim PosYPruf As Single = 60


        Dim Sf As New StringFormat
        Dim myGraphics As Graphics = e.Graphics
        myGraphics.DrawString(TurNam, stdDrucken, Brushes.Black, 220, 30)

        myGraphics.DrawString("B-Nr  MPNS    N    S    ScoreNS    O   W    MPOW", stdDrucken, Brushes.Black, PosXPruf, PosYPruf)
        myGraphics.DrawString("____________________________________", Linie, Brushes.Black, PosXPruf + 40, PosYPruf)
        myGraphics.DrawString(Bn.Text, Drucken, Brushes.Black, PosXPruf + 3, PosYPruf + 20)
        For Z = 0 To xy - 1
            Sf = New StringFormat
            Sf.Alignment = StringAlignment.Center
            ' The value columns at cells 0 and 6 are drawn in red, the other five in black, at
            ' fixed x offsets that line up under the header text.
            myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(0).Value, Linie, Brushes.Red, PosXPruf + 50, PosYPruf + 25)
            myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(1).Value, Linie, Brushes.Black, PosXPruf + 100, PosYPruf + 25)
            myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(2).Value, Linie, Brushes.Black, PosXPruf + 130, PosYPruf + 25)
            myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(3).Value, Linie, Brushes.Black, PosXPruf + 167, PosYPruf + 25)
            myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(4).Value, Linie, Brushes.Black, PosXPruf + 238, PosYPruf + 25)
            myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(5).Value, Linie, Brushes.Black, PosXPruf + 265, PosYPruf + 25)
            myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(6).Value, Linie, Brushes.Red, PosXPruf + 303, PosYPruf + 25)

            Sf.Dispose()
            PosYPruf = PosYPruf + 20
        Next

    End Sub
    ''' <summary>
    ''' Shows the from/to inputs and the start button; they are hidden again after BtmStartDruck has
    ''' printed.
    ''' </summary>
    Private Sub BtmBoVonBis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmBoVonBis.Click
        TBBoVon.Visible = True
        TBBoBis.Visible = True
        lblBoVon.Visible = True
        lblBoBis.Visible = True
        BtmStartDruck.Visible = True
        TBBoVon.Focus()

    End Sub
    Private Sub TBBoVon_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBBoVon.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            ' The text is compared with numbers through implicit conversion, accepting 1 to
            ' GesBoard; on success focus moves on to the "bis" box.
            If IsNumeric(TBBoVon.Text) AndAlso (TBBoVon.Text > 0 And TBBoVon.Text <= GesBoard) Then

                TBBoBis.Focus()
            Else
                MsgBox("Ungültige Boardnummer!", MsgBoxStyle.Critical)
            End If
        End If
    End Sub
    Private Sub TBBoBis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBBoBis.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            ' Checks the "von" value again, then requires von ≤ bis; on success focus stays on
            ' TBBoBis, and the print button starts the job.
            If IsNumeric(TBBoVon.Text) AndAlso (CInt(TBBoVon.Text) > 0 And CInt(TBBoVon.Text) <= GesBoard) Then
                If CInt(TBBoVon.Text) <= CInt(TBBoBis.Text) Then
                    TBBoBis.Focus()
                Else
                    MsgBox("Die Boardnummer -von- muss kleiner als die Boardnummer -bis- sein")
                    TBBoVon.Focus()
                End If
            Else
                MsgBox("Ungültige Boardnummer!", MsgBoxStyle.Critical)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Prints boards TBBoVon to TBBoBis with PrintDocument2. The first board is read only to get xy
    ''' for the page estimate.
    ''' </summary>
    Private Sub BtmStartDruck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmStartDruck.Click
        ZeilMas = 20
        Dim a As Integer = 1

        BNr = "Board" & TBBoVon.Text
        DGVScoZet = DGVBoard1
        BoardAuslesenAusDatei()
        ' Number of boards in the range, e.g. von 5, bis 12 gives 12 - 4 = 8.
        a = CInt(TBBoBis.Text) - CInt(TBBoVon.Text - 1)

        ' Page estimate: each board takes (xy + 1) rows of 20 plus 10 extra, over 1840 units per
        ' page. With 8 boards and xy = 7 this is (1280 + 80) / 1840, rounded up to 1.
        AnzDruSeit = CInt(Math.Ceiling(((a * (xy + 1) * (ZeilMas)) + (a * 10)) / 1840))

        ' The page handler starts at this board and moves cn forward itself.
        cn = TBBoVon.Text
        PrintDocument2.Print()
        TBBoVon.Visible = False
        TBBoBis.Visible = False
        lblBoVon.Visible = False
        lblBoBis.Visible = False
        BtmStartDruck.Visible = False
    End Sub

    ''' <summary>
    ''' Fills one page with pairs of boards side by side, the second one 370 units to the right. It
    ''' stops when the range ends or when the next pair would pass y 1095.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim settings As Printing.PageSettings = e.PageSettings

        Dim stdDruck As New System.Drawing.Font("arial", 11, System.Drawing.FontStyle.Regular)
        Dim Drucken As New Font("Arial", 16, FontStyle.Bold)
        Dim Linie As New System.Drawing.Font("arial", 11, System.Drawing.FontStyle.Regular)

        Dim PosXPruf As Single = 50
        Dim PosYPruf As Single = 60

        Dim Sf As New StringFormat
        Dim myGraphics As Graphics = e.Graphics

        Dim myPrinterSettings As Printing.PrinterSettings = PrintDocument2.PrinterSettings
        ' With more than one estimated page, the printer settings' range is set to SomePages
        ' before drawing.
        If AnzDruSeit > 1 Then
            myPrinterSettings.PrintRange = Printing.PrintRange.SomePages
        End If

        myGraphics.DrawString(Clubeintrag, stdDruck, Brushes.Black, 50, 30)
        myGraphics.DrawString(TurNam, stdDruck, Brushes.Black, 300, 30)
        ' This local holds the left board's number for its header and hides the field of the same
        ' name.
        Dim ddru As Integer


        Do
            ' The left board always goes into DGVBoard1, and cn is advanced at once so the right
            ' board is the next number.
            BNr = "Board" & cn
            ddru = cn
            DGVScoZet = DGVBoard1
            BoardAuslesenAusDatei()
            cn = cn + 1


            ' Odd board at the end of the range: it is printed alone on the left, and leaving the
            ' loop leaves HasMorePages false, which ends the job.
            If cn > CInt(TBBoBis.Text) Then
                myGraphics.DrawString("B-Nr  MPNS   N    S   ScoreNS    O    W     MPOW", stdDruck, Brushes.Black, PosXPruf, PosYPruf)
                myGraphics.DrawString("___________________________________", Linie, Brushes.Black, PosXPruf + 40, PosYPruf)
                myGraphics.DrawString(ddru, Drucken, Brushes.Black, PosXPruf + 3, PosYPruf + 20)
                For Z = 0 To xy - 1

                    Sf = New StringFormat
                    Sf.Alignment = StringAlignment.Center
                    myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(0).Value, Linie, Brushes.Red, PosXPruf + 50, PosYPruf + 25)
                    myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(1).Value, Linie, Brushes.Black, PosXPruf + 96, PosYPruf + 25)
                    myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(2).Value, Linie, Brushes.Black, PosXPruf + 123, PosYPruf + 25)
                    ' "leer" cells are blanked just before drawing; BoardAuslesenAusDatei has
                    ' already replaced "leer" in cells 0, 3 and 6.
                    If DGVBoard1.Rows(Z).Cells(3).Value = "leer" Then
                        DGVBoard1.Rows(Z).Cells(3).Value = ""
                    End If
                    myGraphics.DrawString(Trim(DGVBoard1.Rows(Z).Cells(3).Value), Linie, Brushes.Black, PosXPruf + 162, PosYPruf + 25)
                    myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(4).Value, Linie, Brushes.Black, PosXPruf + 228, PosYPruf + 25)
                    myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(5).Value, Linie, Brushes.Black, PosXPruf + 258, PosYPruf + 25)
                    myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(6).Value, Linie, Brushes.Red, PosXPruf + 305, PosYPruf + 25)
                    Sf.Dispose()
                    PosYPruf = PosYPruf + 20

                Next

                Exit Do
            End If

            ' The right board is read into DGVBoard2, and xy now holds its row count, which both
            ' columns below use.
            BNr = "Board" & cn
            Dim cdru As Integer = cn
            DGVScoZet = DGVBoard2
            BoardAuslesenAusDatei()

            myGraphics.DrawString("B-Nr  MPNS   N    S   ScoreNS    O    W    MPOW", stdDruck, Brushes.Black, PosXPruf, PosYPruf)
            myGraphics.DrawString("B-Nr  MPNS   N    S   ScoreNS    O    W    MPOW", stdDruck, Brushes.Black, PosXPruf + 370, PosYPruf)
            myGraphics.DrawString("____________________________________", Linie, Brushes.Black, PosXPruf + 40, PosYPruf)
            myGraphics.DrawString("____________________________________", Linie, Brushes.Black, PosXPruf + 410, PosYPruf)
            myGraphics.DrawString(ddru, Drucken, Brushes.Black, PosXPruf + 3, PosYPruf + 20)
            myGraphics.DrawString(cdru, Drucken, Brushes.Black, PosXPruf + 375, PosYPruf + 20)
            ' Each row draws the same cell from both grids at matching offsets, left then right,
            ' so the two tables stay aligned.
            For Z = 0 To xy - 1
                Sf = New StringFormat
                Sf.Alignment = StringAlignment.Center
                If DGVBoard1.Rows(Z).Cells(0).Value = "leer" Then
                    DGVBoard1.Rows(Z).Cells(0).Value = ""
                End If
                myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(0).Value, Linie, Brushes.Red, PosXPruf + 50, PosYPruf + 25)
                If DGVBoard2.Rows(Z).Cells(0).Value = "leer" Then
                    DGVBoard2.Rows(Z).Cells(0).Value = ""
                End If
                myGraphics.DrawString(DGVBoard2.Rows(Z).Cells(0).Value, Linie, Brushes.Red, PosXPruf + 420, PosYPruf + 25)
                myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(1).Value, Linie, Brushes.Black, PosXPruf + 96, PosYPruf + 25)
                myGraphics.DrawString(DGVBoard2.Rows(Z).Cells(1).Value, Linie, Brushes.Black, PosXPruf + 466, PosYPruf + 25)
                myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(2).Value, Linie, Brushes.Black, PosXPruf + 123, PosYPruf + 25)
                myGraphics.DrawString(DGVBoard2.Rows(Z).Cells(2).Value, Linie, Brushes.Black, PosXPruf + 495, PosYPruf + 25)
                If DGVBoard1.Rows(Z).Cells(3).Value = "leer" Then
                    DGVBoard1.Rows(Z).Cells(3).Value = ""
                End If
                myGraphics.DrawString(Trim(DGVBoard1.Rows(Z).Cells(3).Value), Linie, Brushes.Black, PosXPruf + 162, PosYPruf + 25)
                If DGVBoard2.Rows(Z).Cells(3).Value = "leer" Then
                    DGVBoard2.Rows(Z).Cells(3).Value = ""
                End If
                myGraphics.DrawString(Trim(DGVBoard2.Rows(Z).Cells(3).Value), Linie, Brushes.Black, PosXPruf + 535, PosYPruf + 25)
                myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(4).Value, Linie, Brushes.Black, PosXPruf + 228, PosYPruf + 25)
                myGraphics.DrawString(DGVBoard2.Rows(Z).Cells(4).Value, Linie, Brushes.Black, PosXPruf + 597, PosYPruf + 25)
                myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(5).Value, Linie, Brushes.Black, PosXPruf + 258, PosYPruf + 25)
                myGraphics.DrawString(DGVBoard2.Rows(Z).Cells(5).Value, Linie, Brushes.Black, PosXPruf + 628, PosYPruf + 25)
                If DGVBoard1.Rows(Z).Cells(6).Value = "leer" Then
                    DGVBoard1.Rows(Z).Cells(6).Value = ""
                End If
                myGraphics.DrawString(DGVBoard1.Rows(Z).Cells(6).Value, Linie, Brushes.Red, PosXPruf + 305, PosYPruf + 25)
                If DGVBoard2.Rows(Z).Cells(6).Value = "leer" Then
                    DGVBoard2.Rows(Z).Cells(6).Value = ""
                End If
                myGraphics.DrawString(DGVBoard2.Rows(Z).Cells(6).Value, Linie, Brushes.Red, PosXPruf + 670, PosYPruf + 25)
                Sf.Dispose()
                PosYPruf = PosYPruf + 20
            Next
            ' Adds a 30-unit gap between pairs. With xy = 7 each pair moves y by 7 × 20 + 30 =
            ' 170.
            PosYPruf = PosYPruf + 30

            DGVBoard1.Rows.Clear()
            DGVBoard2.Rows.Clear()
            cn = cn + 1
            ' Leaving here after the last pair also leaves HasMorePages false, so printing stops.
            If cn > TBBoBis.Text Then Exit Sub

            ' Page break when the next pair's (xy + 1) × 20 block would pass 1095. With xy = 7,
            ' after five pairs y is 910 (910 + 160 ≤ 1095, so it continues). After six pairs y is
            ' 1080 (1080 + 160 > 1095), so the page holds 12 boards.
            If PosYPruf + ((xy + 1) * ZeilMas) > 1095 Then

                AnzDruSeit = AnzDruSeit - 1

                ' Another page is asked for only while the estimate has pages left, so the
                ' estimate also caps how many pages are printed.
                If AnzDruSeit <= 0 Then
                    e.HasMorePages = False
                Else
                    e.HasMorePages = True
                End If
                Exit Do
            End If
        Loop
    End Sub
    ''' <summary>
    ''' Prints every board: the range is set to 1 to GesBoard and printing starts at board 1.
    ''' </summary>
    Private Sub BtmBoAlle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmBoAlle.Click
        TBBoVon.Text = 1
        TBBoBis.Text = GesBoard
        ZeilMas = 20
        Dim a As Integer = 1
        BNr = "Board" & TBBoVon.Text
        DGVScoZet = DGVBoard1
        BoardAuslesenAusDatei()
        a = CInt(TBBoBis.Text) - CInt(TBBoVon.Text - 1)

        ' This estimate divides by 140, then adds one page when six board blocks exceed 1840. E.g.
        ' 28 boards with xy = 7 give (4480 + 280) / 140 = 34, and 6 × 8 × 20 = 960 adds nothing.
        AnzDruSeit = CInt(Math.Ceiling(((a * (xy + 1) * (ZeilMas)) + (a * 10)) / 140))
        If (6 * (xy + 1) * (ZeilMas)) > 1840 Then
            AnzDruSeit = AnzDruSeit + 1
        End If

        cn = 1
        PrintDocument2.Print()

    End Sub
    ''' <summary>
    ''' Builds a readable title from frmIndividual's tournament name and leaves it in feld.
    ''' </summary>
    Sub TurniernamenUmsetzen()
        feld = frmIndividual.TBIndiTurNam.Text
        Try
            If feld.StartsWith("Indi") Then
                Dim feld1() As String = Split(feld, " ")
                Dim feldu() As String
                ' Applies only when the first word is "Indi" and the fifth starts with "-". The
                ' third word, split on dots as A.B.C, is rewritten as C.B.A and combined with the
                ' seventh word.
                If feld1(0) = "Indi" And feld1(4).StartsWith("-") Then
                    feldu = Split(feld1(2), ".")
                    feld = "Individualturnier am " & feld1(6) & ", den " & feldu(2) & "." & feldu(1) & "." & feldu(0)
                End If
            End If
        Catch Ex As Exception
        End Try

    End Sub
End Class
