' Fills, adjusts and saves the ranking grid DGVSiegliste of this form, reading the player count, a
' multiplier and the tournament name from text boxes on frmIndividual. CPEinfügen writes a fixed
' points scale times the multiplier into column 7 of the leading rows. GleichePunkte merges rows
' tied on column 5 so they share one rank and one averaged column 7 value, and it only acts on
' column 7 cells that already hold numbers. CPSiegerlisteSichern and SiegerlisteSichern write the
' grid into two .bri files in the tournament folder, each opening the shared stream st and writer
' Bw anew and closing them when done.
Imports System.IO
Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks a points scale by the number of whole groups of four players and writes multiplier
    ''' times each scale value into column 7, with row 0 getting the largest. The remainder is
    ''' dropped, so 22 players give Div 5 just as 20 do. With Div 5 and a multiplier of 2, rows 0 to
    ''' 7 get 36, 24, 16, 10, 8, 6, 4, 2. Any Div outside 2 to 14 leaves the grid untouched.
    ''' </summary>
    Sub CPEinfügen()

        Dim rest As Integer
        Dim Div As Integer
        ' CInt throws InvalidCastException if the multiplier box is empty or not numeric, and the
        ' same holds for the player count on the next line.
        Dim txtFach As Integer = CInt(frmIndividual.TBxFach.Text)
        ' Math.DivRem returns the whole quotient and puts the remainder in rest, which this method
        ' does not use further.
        Div = Math.DivRem(CInt(frmIndividual.TBAnzSpi.Text), 4, rest)
        ' Each larger Div fills more rows, up to 20 rows for Div 14; indexing a row the grid lacks
        ' throws ArgumentOutOfRangeException, so the grid must already hold that many rows.
        Select Case Div
            Case = 2
                ' Text instead of a number here, so GleichePunkte's IsNumeric check will not start
                ' a tie group on this row.
                Me.DGVSiegliste.Rows(0).Cells(7).Value = "keine"
            Case = 3
                ' txtFach is an Integer, so each product is already whole and Math.Ceiling leaves
                ' its value unchanged.
                Me.DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(10 * txtFach)
                Me.DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(7 * txtFach)
                Me.DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(4 * txtFach)
                Me.DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(1 * txtFach)
            Case = 4
                Me.DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(14 * txtFach)
                Me.DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(9 * txtFach)
                Me.DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(6 * txtFach)
                Me.DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(4 * txtFach)
                Me.DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(3 * txtFach)
                Me.DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(1 * txtFach)
            Case = 5
                Me.DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(18 * txtFach)
                Me.DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(12 * txtFach)
                Me.DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(8 * txtFach)
                Me.DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(5 * txtFach)
                Me.DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(4 * txtFach)
                Me.DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(3 * txtFach)
                Me.DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(1 * txtFach)
            Case = 6
                Me.DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(21 * txtFach)
                Me.DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(14 * txtFach)
                Me.DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(9 * txtFach)
                Me.DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(6 * txtFach)
                Me.DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(4 * txtFach)
                Me.DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(3 * txtFach)
                Me.DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(1 * txtFach)
            Case = 7
                Me.DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(24 * txtFach)
                Me.DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(16 * txtFach)
                Me.DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(11 * txtFach)
                Me.DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(7 * txtFach)
                Me.DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(5 * txtFach)
                Me.DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(3 * txtFach)
                Me.DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(1 * txtFach)
            Case = 8
                Me.DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(27 * txtFach)
                Me.DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(18 * txtFach)
                Me.DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(12 * txtFach)
                Me.DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(8 * txtFach)
                Me.DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(5 * txtFach)
                Me.DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(4 * txtFach)
                Me.DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(1 * txtFach)
            Case = 9
                Me.DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(30 * txtFach)
                Me.DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(20 * txtFach)
                Me.DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(13 * txtFach)
                Me.DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(9 * txtFach)
                Me.DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(6 * txtFach)
                Me.DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(4 * txtFach)
                Me.DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(3 * txtFach)
                Me.DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(1 * txtFach)
            Case = 10
                Me.DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(33 * txtFach)
                Me.DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(22 * txtFach)
                Me.DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(15 * txtFach)
                Me.DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(10 * txtFach)
                Me.DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(6 * txtFach)
                Me.DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(4 * txtFach)
                Me.DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(3 * txtFach)
                Me.DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(1 * txtFach)
            Case = 11
                Me.DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(36 * txtFach)
                Me.DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(24 * txtFach)
                Me.DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(16 * txtFach)
                Me.DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(11 * txtFach)
                Me.DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(7 * txtFach)
                Me.DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(5 * txtFach)
                Me.DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(3 * txtFach)
                Me.DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(1 * txtFach)
            Case = 12
                Me.DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(39 * txtFach)
                Me.DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(26 * txtFach)
                Me.DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(17 * txtFach)
                Me.DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(12 * txtFach)
                Me.DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(8 * txtFach)
                Me.DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(5 * txtFach)
                Me.DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(3 * txtFach)
                Me.DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(1 * txtFach)
            Case = 13
                Me.DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(42 * txtFach)
                Me.DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(28 * txtFach)
                Me.DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(19 * txtFach)
                Me.DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(12 * txtFach)
                Me.DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(8 * txtFach)
                Me.DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(6 * txtFach)
                Me.DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(4 * txtFach)
                Me.DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(3 * txtFach)
                Me.DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(1 * txtFach)
            Case = 14
                Me.DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(45 * txtFach)
                Me.DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(30 * txtFach)
                Me.DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(20 * txtFach)
                Me.DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(13 * txtFach)
                Me.DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(9 * txtFach)
                Me.DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(6 * txtFach)
                Me.DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(4 * txtFach)
                Me.DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(4 * txtFach)
                Me.DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(3 * txtFach)
                Me.DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(3 * txtFach)
                Me.DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(2 * txtFach)
                Me.DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(1 * txtFach)
                Me.DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(1 * txtFach)
        End Select
    End Sub

    ''' <summary>
    ''' Writes the multiplier, a rounded-up group count and each row that carries a column 7 value
    ''' to CPListe.bri in the tournament folder.
    ''' </summary>
    Sub CPSiegerlisteSichern()

        Dim c As Integer
        Dim Rest As Integer
        Dim Div As Integer
        Dim txtFach As Integer = CInt(frmIndividual.TBxFach.Text)
        ' Here a backslash is placed between LW and the folder path. OpenOrCreate with Write
        ' starts writing at the beginning of an existing file without shortening it.
        st = New FileStream(LW & "\" & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\" & "CPListe.bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        ' The multiplier is stored as its raw text, length-prefixed as BinaryWriter does for every
        ' string.
        Bw.Write(frmIndividual.TBxFach.Text)
        Div = Math.DivRem(CInt(frmIndividual.TBAnzSpi.Text), 4, Rest)
        ' Unlike CPEinfügen, a remainder rounds the count up: 22 players give 5 remainder 2, so
        ' Div becomes 6 and "I 6" is written.
        If (Rest <> 0) Then
            Div = Div + 1
        End If
        Bw.Write("I " & Div)
        c = 0
        ' This counting loop stops at RowCount - 2, so the last grid row never adds to c, while
        ' the write loop below runs up to RowCount - 1.
        For b = 0 To Me.DGVSiegliste.RowCount - 2
            If Me.DGVSiegliste.Rows(b).Cells(7).Value <> Nothing Then
                c += 1
            End If
        Next
        ' The count is written as a 4-byte integer ahead of the records so a reader knows how many
        ' records follow.
        Bw.Write(c)
        For b = 0 To Me.DGVSiegliste.RowCount - 1
            If Me.DGVSiegliste.Rows(b).Cells(7).Value <> Nothing Then
                ' Cells 0 and 8 are passed as Object, so late binding picks the BinaryWriter.Write
                ' overload from each value's runtime type, and the record layout depends on what
                ' those cells hold; column 7 goes through CStr and is always a string.
                Bw.Write(Me.DGVSiegliste.Rows(b).Cells(0).Value)
                Bw.Write(Me.DGVSiegliste.Rows(b).Cells(8).Value)
                Bw.Write(CStr(Me.DGVSiegliste.Rows(b).Cells(7).Value))
            End If
        Next
        ' Closing the writer also closes st, flushing everything written.
        Bw.Close()
    End Sub

    ''' <summary>
    ''' Gives rows with equal column 5 values the rank of the first row of the run in column 0 and
    ''' replaces their column 7 values with the rounded-up average of the run. Only each row and the
    ''' next are compared, so ties count only when the rows are adjacent. Example: rows 2 to 4 tie
    ''' holding 6, 4 and 3; the sum is 13, punkteiler ends at 2, Ceiling(13 / 3) is 5, and all three
    ''' rows get 5 and row 2's rank.
    ''' </summary>
    Sub GleichePunkte()
        Dim a As Integer
        Dim j As Integer
        Dim i As Integer
        Dim v As String
        Dim w As String
        ' zwischerspeicher sums the run's column 7 values, stelle keeps the run's first row, and
        ' punkteiler counts the rows after that first one, so the run has punkteiler + 1 rows.
        Dim zwischerspeicher As Integer = 0
        Dim stelle As Integer = 0
        Dim punkteiler As Integer
        For i = 0 To Me.DGVSiegliste.RowCount - 1
            ' CDec converts the cell, but the result lands in a String, so the tie test below
            ' compares the decimals as text.
            v = CDec(Me.DGVSiegliste.Rows(i).Cells(5).Value)
            ' The last row has no successor, so the comparison is skipped and control falls
            ' through to the flush, closing any run that reaches the end of the grid.
            If i = Me.DGVSiegliste.RowCount - 1 Then

            Else
                w = CDec(Me.DGVSiegliste.Rows(i + 1).Cells(5).Value)
                If v = w Then
                    ' Copying the upper row's rank down makes every row of a chain of ties carry
                    ' the rank of its first row.
                    Me.DGVSiegliste.Rows(i + 1).Cells(0).Value = Me.DGVSiegliste.Rows(i).Cells(0).Value
                    If punkteiler = 0 Then
                        ' A run starts only when its first row holds a number in column 7; for
                        ' "keine" or an empty cell punkteiler stays 0, so the next tied pair is
                        ' tried as a fresh start.
                        If Me.DGVSiegliste.Rows(i).Cells(7).Value <> Nothing AndAlso IsNumeric(Me.DGVSiegliste.Rows(i).Cells(7).Value) Then
                            stelle = i
                            zwischerspeicher = Me.DGVSiegliste.Rows(i).Cells(7).Value
                            zwischerspeicher = zwischerspeicher + Me.DGVSiegliste.Rows(i + 1).Cells(7).Value
                            punkteiler = punkteiler + 1
                        End If
                    Else
                        zwischerspeicher = zwischerspeicher + Me.DGVSiegliste.Rows(i + 1).Cells(7).Value
                        punkteiler = punkteiler + 1
                    End If
                    ' Jumping to the loop end skips the flush while the run of equal values is
                    ' still growing.
                    GoTo weiter
                End If
            End If
            If punkteiler <> 0 Then
                ' Integer sum divided by the row count gives a Double that Math.Ceiling rounds up
                ' before it goes back into the Integer, so 13 over 3 rows becomes 5.
                zwischerspeicher = Math.Ceiling(zwischerspeicher / (punkteiler + 1))
                a = punkteiler 'a=punkteAnzahl
                j = stelle
                ' Writes the average into punkteiler + 1 rows starting at stelle, with a counting
                ' down the rows still left after the current one.
                Do
                    If zwischerspeicher = 0 Then
                        ' An average of zero is shown as an empty cell instead of 0.
                        Me.DGVSiegliste.Rows(j).Cells(7).Value = ""
                    Else
                        Me.DGVSiegliste.Rows(j).Cells(7).Value = zwischerspeicher
                    End If
                    ' After the last row of the run the shared state is reset so the next run
                    ' starts from zero.
                    If a = 0 Then
                        punkteiler = 0
                        stelle = 0
                        zwischerspeicher = 0
                        Exit Do
                    End If
                    a = a - 1
                    ' Copies the rank down once more, matching what the comparison step already
                    ' set.
                    Me.DGVSiegliste.Rows(j + 1).Cells(0).Value = Me.DGVSiegliste.Rows(j).Cells(0).Value
                    j = j + 1
                Loop
            End If
weiter:
        Next

    End Sub

    ''' <summary>
    ''' Saves the whole grid to Siegerliste.bri: first RowCount - 1, then the text of lbl50Proz,
    ''' then columns 0 to 12 of each row from row 0 to RowCount - 1, row by row.
    ''' </summary>
    Sub SiegerlisteSichern()

        ' LW is joined directly to the folder path here, with no separator placed between them.
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\" & "Siegerliste.bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        Bw.Write(Me.DGVSiegliste.RowCount - 1)
        Bw.Write(Me.lbl50Proz.Text)
        For i = 0 To Me.DGVSiegliste.RowCount - 1
            ' The column range is fixed, so the grid must have at least 13 columns or the cell
            ' access throws.
            For z = 0 To 12
                pruf = Me.DGVSiegliste.Rows(i).Cells(z).Value
                ' Empty cells are written as "leer", so each of the 13 cells in a row produces one
                ' written value and a reader can read rows with a fixed count.
                If pruf = Nothing Then pruf = "leer"
                Bw.Write(pruf)
            Next
        Next
        Bw.Close()
    End Sub

    ''' <summary>
    ''' Unselects every row of the grid and leaves its contents unchanged.
    ''' </summary>
    Sub SiegerlisteSelektierungLöschen()
        For i = 0 To Me.DGVSiegliste.RowCount - 1
            Me.DGVSiegliste.Rows(i).Selected = False
        Next
    End Sub


End Class
