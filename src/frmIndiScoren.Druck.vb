' Handles the percent choice for the current score row and toggles the winner list, and prints
' that list across as many pages as needed. Choosing an entry in CBProzent writes it into score
' row ZN, then marks the matching rows of DGVSiegliste in column 11 or 12, and then calls
' ScoreEintrag. Printing starts only once lblSiegStand shows the final standing. PrintDocument1
' then raises PrintPage once per page, and the field DruckZeile carries the next list row from one
' page to the next.
Imports System.TimeSpan
Imports System.Drawing
Imports System.Drawing.Printing
Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index of the first DGVSiegliste row to draw on the next page; zero means the list starts at
    ''' its top.
    ''' </summary>
    Private DruckZeile As Integer = 0

    Private Sub CBProzent_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBProzent.DropDownClosed
        ' Both grids keep a last row that the loops skip, since they run only to RowCount - 2, so
        ' a count of 1 means no board has been entered.
        If DGVScoreZet.RowCount <= 1 Then
            MsgBox("Es ist kein Board vorhanden", vbCritical)
            Exit Sub
        End If

        ' With no selection the handler leaves without changing anything.
        If CBProzent.SelectedItem <> "" Then
            DGVScoreZet.Rows(ZN).Cells(3).Value = CBProzent.SelectedItem
            TBScoNS.Text = CBProzent.SelectedItem
            Dim Splitter() As String
            ' The item must contain a % sign; an item such as 60%40 gives Splitter(0) = 60 for the
            ' number in score cell 1 and Splitter(1) = 40 for the number in score cell 4.
            Splitter = Split(TBScoNS.Text, "%")

            ' The text part is compared as a number: 60 sets column 11 and 40 sets column 12 of
            ' the first list row whose cell 1 matches; any other value marks nothing.
            If Splitter(0) = 60 Then
                For i = 0 To DGVSiegliste.RowCount - 2
                    If DGVScoreZet.Rows(ZN).Cells(1).Value = DGVSiegliste.Rows(i).Cells(1).Value Then
                        DGVSiegliste.Rows(i).Cells(11).Value = "1"
                        Exit For
                    End If
                Next
            End If
            If Splitter(0) = 40 Then
                For j = 0 To DGVSiegliste.RowCount - 2
                    If DGVScoreZet.Rows(ZN).Cells(1).Value = DGVSiegliste.Rows(j).Cells(1).Value Then
                        DGVSiegliste.Rows(j).Cells(12).Value = "1"
                        Exit For
                    End If
                Next
            End If
            'NS
            If Splitter(1) = 60 Then
                ' This is the same marking again, driven by the part after the % sign and matched
                ' against score cell 4.
                For i = 0 To DGVSiegliste.RowCount - 2
                    If DGVScoreZet.Rows(ZN).Cells(4).Value = DGVSiegliste.Rows(i).Cells(1).Value Then
                        DGVSiegliste.Rows(i).Cells(11).Value = "1"
                        Exit For
                    End If
                Next
            End If
            If Splitter(1) = 40 Then
                For j = 0 To DGVSiegliste.RowCount - 2
                    If DGVScoreZet.Rows(ZN).Cells(4).Value = DGVSiegliste.Rows(j).Cells(1).Value Then
                        DGVSiegliste.Rows(j).Cells(12).Value = "1"
                        Exit For
                    End If
                Next
            End If

            ' ScoreEintrag runs only after the list columns have been marked.
            ScoreEintrag()
            TBScoNS.Focus()
        Else
            Exit Sub
        End If
    End Sub


    Private Sub BtmSiegLEinAus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmSiegLEinAus.Click
        ' Each click flips the winner list between shown and hidden.
        If DGVSiegliste.Visible = True Then
            DGVSiegliste.Visible = False
        ElseIf DGVSiegliste.Visible = False Then
            DGVSiegliste.Visible = True
        End If
    End Sub

    Private Sub ClubpunkteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClubpunkteToolStripMenuItem.Click
        frmClubpunktsammler.Show()
    End Sub

    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        ' Printing needs this exact final-standing caption; any other label text stops here.
        If lblSiegStand.Text <> "Siegerliste Endstand" Then
            MsgBox(" Siegerliste ist unvollständig oder nicht vorhanden", vbCritical)
            TBScoNS.Focus()
            Exit Sub
        Else
            ' Print raises PrintPage repeatedly until a call leaves HasMorePages False.
            PrintDocument1.Print()
            Exit Sub
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Y As Integer
        Dim Turn As String
        Dim f As New Font("arial", 20, FontStyle.Bold)
        Dim f1 As New Font("arial", 12, FontStyle.Regular)
        Dim f0 As New Font("arial", 16, FontStyle.Bold)
        Dim X As Single = 50
        Dim Z As Single = 130
        Dim format As New StringFormat()
        Dim g As Graphics = e.Graphics

        ' The tournament name is the first string in the settings file; it is read again on every
        ' page, so each page repeats the title block.
        st = New IO.FileStream(LW + "Alles Bridge 2.0\Einstellungen.bri", IO.FileMode.Open, IO.FileAccess.Read)
        Br = New IO.BinaryReader(st)
        Turn = Br.ReadString()
        Call TurniernamenUmsetzen()
        Br.Close()

        g.DrawString(Turn, f, Brushes.Black, 155, 30)
        g.DrawString(feld, f0, Brushes.Black, 50, 80)
        g.DrawString(lbl50Proz.Text, f1, Brushes.Black, 310, 109)

        ' The visibility of column 4 chooses the layout: hidden prints cells 0, 1, 2, 5, 6 and 7,
        ' while visible adds cells 3 and 4 and moves the last two columns further right.
        If DGVSiegliste.Columns(4).Visible = False Then
            g.DrawString("Platz Spi-Nr     Name                            Pkte         %       CP", f1, Brushes.Black, X, Z)
            ' The underline is drawn at the same Z as the header text, so it lies over it.
            g.DrawString("______________________________________________", f1, Brushes.Black, X, Z)
            ' Each page restarts at DruckZeile and at Z = 130; each row is drawn at Z + 30 before
            ' Z advances.
            For Y = DruckZeile To DGVSiegliste.RowCount - 2
                g.DrawString(DGVSiegliste.Rows(Y).Cells(0).Value, f1, Brushes.Black, X + 5, Z + 30)
                g.DrawString(DGVSiegliste.Rows(Y).Cells(1).Value, f1, Brushes.Black, X + 45, Z + 30)
                g.DrawString(DGVSiegliste.Rows(Y).Cells(2).Value, f1, Brushes.Black, X + 90, Z + 30)
                format = New StringFormat
                ' Far alignment makes the X value the right edge, so numbers of different widths
                ' line up; for example, cell 5 ends at X + 330 = 380.
                format.Alignment = StringAlignment.Far
                g.DrawString(FormatNumber(DGVSiegliste.Rows(Y).Cells(5).Value, 1), f1, Brushes.Black, X + 330, Z + 30, format)
                format.Dispose()
                ' Cell 6 gets two decimals and is left-aligned, starting just past the right edge
                ' of cell 5.
                g.DrawString(FormatNumber(DGVSiegliste.Rows(Y).Cells(6).Value, 2), f1, Brushes.Black, X + 347, Z + 30)
                format = New StringFormat
                format.Alignment = StringAlignment.Far
                g.DrawString(DGVSiegliste.Rows(Y).Cells(7).Value, f1, Brushes.Black, X + 434, Z + 30, format)
                format.Dispose()

                ' Rows that would pass the bottom margin continue on a further page. Above 29 players
                ' the row step drops from 30 to 20. With 30 players the last row sits at 740,
                ' while 29 players at step 30 end at 1000.
                Z = Z + 30
                If DGVSiegliste.RowCount - 1 > 29 Then
                    Z = Z - 10
                End If
                ' The test checks the bottom of the next row, so with Z at 960 it compares 990
                ' plus the font height with the margin. Y < RowCount - 2 keeps the final row from
                ' requesting an empty page.
                If Y < DGVSiegliste.RowCount - 2 AndAlso Z + 30 + f1.GetHeight(g) > e.MarginBounds.Bottom Then
                    ' The next PrintPage call resumes with the row after the last one drawn.
                    DruckZeile = Y + 1
                    e.HasMorePages = True
                    Exit For
                End If
            Next
            TBScoNS.Focus()
        ElseIf DGVSiegliste.Columns(4).Visible = True Then
            g.DrawString("Platz P-Nr     Namen                         gesp.-MP  Auss.-MP  ges.-MP       %       CP", f1, Brushes.Black, X, Z)
            g.DrawString("__________________________________________________", f1, Brushes.Black, X, Z)
            For Y = DruckZeile To DGVSiegliste.RowCount - 2
                g.DrawString(DGVSiegliste.Rows(Y).Cells(0).Value, f1, Brushes.Black, X + 5, Z + 30)
                g.DrawString(DGVSiegliste.Rows(Y).Cells(1).Value, f1, Brushes.Black, X + 45, Z + 30)
                g.DrawString(DGVSiegliste.Rows(Y).Cells(2).Value, f1, Brushes.Black, X + 90, Z + 30)
                format = New StringFormat
                format.Alignment = StringAlignment.Far
                ' One right-aligned format serves the three number columns, which end at X + 250,
                ' X + 325 and X + 410.
                g.DrawString(FormatNumber(DGVSiegliste.Rows(Y).Cells(3).Value, 1), f1, Brushes.Black, X + 250, Z + 30, format)
                g.DrawString(FormatNumber(DGVSiegliste.Rows(Y).Cells(4).Value, 1), f1, Brushes.Black, X + 325, Z + 30, format)
                g.DrawString(FormatNumber(DGVSiegliste.Rows(Y).Cells(5).Value, 1), f1, Brushes.Black, X + 410, Z + 30, format)
                format.Dispose()
                g.DrawString(FormatNumber(DGVSiegliste.Rows(Y).Cells(6).Value, 2), f1, Brushes.Black, X + 440, Z + 30)
                format = New StringFormat
                format.Alignment = StringAlignment.Far
                g.DrawString(DGVSiegliste.Rows(Y).Cells(7).Value, f1, Brushes.Black, X + 529, Z + 30, format)
                format.Dispose()

                Z = Z + 30
                If DGVSiegliste.RowCount - 1 > 29 Then
                    Z = Z - 10
                End If
                TBScoNS.Focus()
                ' This layout uses the same page-break rule as the narrower one.
                If Y < DGVSiegliste.RowCount - 2 AndAlso Z + 30 + f1.GetHeight(g) > e.MarginBounds.Bottom Then
                    DruckZeile = Y + 1
                    e.HasMorePages = True
                    Exit For
                End If
            Next
        End If
        ' After the last page DruckZeile returns to 0, so the next print job starts at the first
        ' row again.
        If Not e.HasMorePages Then DruckZeile = 0
        ' The fonts are created for each page and released here, while each StringFormat was
        ' released right after its use.
        f.Dispose()
        f1.Dispose()
        f0.Dispose()
    End Sub
End Class
