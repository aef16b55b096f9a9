' Marks rows of the DGVSiegliste grid and builds a key for a table run, both driven by the player
' count typed into frmIndividual's TBAnzSpi box. AussetzspielerEintragen picks a fixed set of
' column-1 values for the current count and writes "1" into column 9 of every other row. The marks
' depend only on that count and on each row's own column-1 value. TischLaufNachRundenSortiertIndi
' joins the player and round counts into LK, passes it to IndiTischlauf.TischlaufErstellen and
' keeps the result in SpiNum. The two methods share no state of their own, and each reads the
' form's text boxes afresh when called.
Imports System.Xml.Serialization
Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Writes "1" into column 9 of each visited row whose column-1 value is outside the set kept
    ''' for the current player count. Rows inside the set are left exactly as they were. Column 9 is
    ''' never cleared here, so marks from an earlier call remain, and a repeat call with the same
    ''' count changes nothing further. Player counts not listed in the chain below match no branch
    ''' and leave the grid untouched.
    ''' </summary>
    Public Sub AussetzspielerEintragen()

        ' The text box is parsed with CDbl again in each condition until one matches. Text that
        ' cannot be read as a number makes CDbl throw an InvalidCastException before any row is
        ' touched. For 35 players only the column-1 values 13 and 26 are kept.
        If CDbl(frmIndividual.TBAnzSpi.Text) = 35 Then
            ' The loop stops at RowCount - 2, so the grid's last row is never read or marked. With
            ' two rows only row 0 is visited, and with one row or none the loop body does not run.
            For i = 0 To DGVSiegliste.RowCount - 2
                ' The empty Then branch is the keep case, and only the Else writes. Cells(1).Value
                ' is an Object, so each comparison is late-bound, and Or evaluates every operand
                ' rather than stopping at the first true one. Example: a row holding 26 is kept,
                ' while a row holding 25 gets "1".
                If DGVSiegliste.Rows(i).Cells(1).Value = 13 Or DGVSiegliste.Rows(i).Cells(1).Value = 26 Then
                Else
                    ' The mark is written as the string "1", not as a number.
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 39 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' For 39 players values of 37 and up are kept, so a row with 36 gets "1" and a row
                ' with 37 does not.
                If DGVSiegliste.Rows(i).Cells(1).Value >= 37 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 43 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                If DGVSiegliste.Rows(i).Cells(1).Value >= 40 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 47 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' Fourteen single values are kept for 47 players. For example, 2 is marked, while
                ' 3 and 4 are not.
                If DGVSiegliste.Rows(i).Cells(1).Value = 1 Or DGVSiegliste.Rows(i).Cells(1).Value = 3 Or DGVSiegliste.Rows(i).Cells(1).Value = 4 Or DGVSiegliste.Rows(i).Cells(1).Value = 11 Or DGVSiegliste.Rows(i).Cells(1).Value = 12 Or DGVSiegliste.Rows(i).Cells(1).Value = 14 Or DGVSiegliste.Rows(i).Cells(1).Value = 15 Or DGVSiegliste.Rows(i).Cells(1).Value = 18 Or DGVSiegliste.Rows(i).Cells(1).Value = 20 Or DGVSiegliste.Rows(i).Cells(1).Value = 22 Or DGVSiegliste.Rows(i).Cells(1).Value = 23 Or DGVSiegliste.Rows(i).Cells(1).Value = 32 Or DGVSiegliste.Rows(i).Cells(1).Value = 35 Or DGVSiegliste.Rows(i).Cells(1).Value = 42 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 51 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' Kept are 1, 20, 34 and the closed range 37 to 48. So 36 gets "1", 37 and 48 do
                ' not, and 49 does.
                If DGVSiegliste.Rows(i).Cells(1).Value = 1 Or DGVSiegliste.Rows(i).Cells(1).Value = 20 Or DGVSiegliste.Rows(i).Cells(1).Value = 34 Or (DGVSiegliste.Rows(i).Cells(1).Value >= 37 And DGVSiegliste.Rows(i).Cells(1).Value <= 48) Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 55 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' Sixteen single values are kept for 55 players. For example, 9 and 10 get "1",
                ' while 11 and 12 do not.
                If DGVSiegliste.Rows(i).Cells(1).Value = 7 Or DGVSiegliste.Rows(i).Cells(1).Value = 8 Or DGVSiegliste.Rows(i).Cells(1).Value = 11 Or DGVSiegliste.Rows(i).Cells(1).Value = 12 Or DGVSiegliste.Rows(i).Cells(1).Value = 16 Or DGVSiegliste.Rows(i).Cells(1).Value = 20 Or DGVSiegliste.Rows(i).Cells(1).Value = 21 Or DGVSiegliste.Rows(i).Cells(1).Value = 26 Or DGVSiegliste.Rows(i).Cells(1).Value = 27 Or DGVSiegliste.Rows(i).Cells(1).Value = 28 Or DGVSiegliste.Rows(i).Cells(1).Value = 29 Or DGVSiegliste.Rows(i).Cells(1).Value = 33 Or DGVSiegliste.Rows(i).Cells(1).Value = 34 Or DGVSiegliste.Rows(i).Cells(1).Value = 37 Or DGVSiegliste.Rows(i).Cells(1).Value = 39 Or DGVSiegliste.Rows(i).Cells(1).Value = 41 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 30 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' For 30 players values of 21 and up are kept, so 1 to 20 are marked.
                If DGVSiegliste.Rows(i).Cells(1).Value >= 21 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 34 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' Kept are 1, 12 through 20, 23 and 26. For example, 2 to 11 get "1", and so do 21
                ' and 22.
                If DGVSiegliste.Rows(i).Cells(1).Value = 1 Or (DGVSiegliste.Rows(i).Cells(1).Value >= 12 And DGVSiegliste.Rows(i).Cells(1).Value <= 20) Or DGVSiegliste.Rows(i).Cells(1).Value = 23 Or DGVSiegliste.Rows(i).Cells(1).Value = 26 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 38 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' For 38 players every value below 25 is marked.
                If DGVSiegliste.Rows(i).Cells(1).Value >= 25 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 42 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' For 42 players every value below 27 is marked.
                If DGVSiegliste.Rows(i).Cells(1).Value >= 27 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 46 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' Twenty-four single values are kept for 46 players. Among the marked values are
                ' 5, 9 and 13.
                If DGVSiegliste.Rows(i).Cells(1).Value = 1 Or DGVSiegliste.Rows(i).Cells(1).Value = 2 Or DGVSiegliste.Rows(i).Cells(1).Value = 3 Or DGVSiegliste.Rows(i).Cells(1).Value = 4 Or DGVSiegliste.Rows(i).Cells(1).Value = 6 Or DGVSiegliste.Rows(i).Cells(1).Value = 7 Or DGVSiegliste.Rows(i).Cells(1).Value = 8 Or DGVSiegliste.Rows(i).Cells(1).Value = 10 Or DGVSiegliste.Rows(i).Cells(1).Value = 11 Or DGVSiegliste.Rows(i).Cells(1).Value = 12 Or DGVSiegliste.Rows(i).Cells(1).Value = 14 Or DGVSiegliste.Rows(i).Cells(1).Value = 15 Or DGVSiegliste.Rows(i).Cells(1).Value = 18 Or DGVSiegliste.Rows(i).Cells(1).Value = 20 Or DGVSiegliste.Rows(i).Cells(1).Value = 22 Or DGVSiegliste.Rows(i).Cells(1).Value = 23 Or DGVSiegliste.Rows(i).Cells(1).Value = 24 Or DGVSiegliste.Rows(i).Cells(1).Value = 27 Or DGVSiegliste.Rows(i).Cells(1).Value = 32 Or DGVSiegliste.Rows(i).Cells(1).Value = 35 Or DGVSiegliste.Rows(i).Cells(1).Value = 36 Or DGVSiegliste.Rows(i).Cells(1).Value = 39 Or DGVSiegliste.Rows(i).Cells(1).Value = 40 Or DGVSiegliste.Rows(i).Cells(1).Value = 42 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 50 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' Kept are 1, 20 and the range 25 through 48. So 2 to 19 and 21 to 24 are marked.
                If DGVSiegliste.Rows(i).Cells(1).Value = 1 Or DGVSiegliste.Rows(i).Cells(1).Value = 20 Or (DGVSiegliste.Rows(i).Cells(1).Value >= 25 And DGVSiegliste.Rows(i).Cells(1).Value <= 48) Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 54 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' Twenty-eight single values are kept for 54 players. For example, 1, 2, 3, 5, 6,
                ' 14 and 19 get "1".
                If DGVSiegliste.Rows(i).Cells(1).Value = 4 Or DGVSiegliste.Rows(i).Cells(1).Value = 7 Or DGVSiegliste.Rows(i).Cells(1).Value = 8 Or DGVSiegliste.Rows(i).Cells(1).Value = 9 Or DGVSiegliste.Rows(i).Cells(1).Value = 10 Or DGVSiegliste.Rows(i).Cells(1).Value = 11 Or DGVSiegliste.Rows(i).Cells(1).Value = 12 Or DGVSiegliste.Rows(i).Cells(1).Value = 13 Or DGVSiegliste.Rows(i).Cells(1).Value = 15 Or DGVSiegliste.Rows(i).Cells(1).Value = 16 Or DGVSiegliste.Rows(i).Cells(1).Value = 17 Or DGVSiegliste.Rows(i).Cells(1).Value = 18 Or DGVSiegliste.Rows(i).Cells(1).Value = 20 Or DGVSiegliste.Rows(i).Cells(1).Value = 21 Or DGVSiegliste.Rows(i).Cells(1).Value = 24 Or DGVSiegliste.Rows(i).Cells(1).Value = 25 Or DGVSiegliste.Rows(i).Cells(1).Value = 26 Or DGVSiegliste.Rows(i).Cells(1).Value = 27 Or DGVSiegliste.Rows(i).Cells(1).Value = 28 Or DGVSiegliste.Rows(i).Cells(1).Value = 29 Or DGVSiegliste.Rows(i).Cells(1).Value = 33 Or DGVSiegliste.Rows(i).Cells(1).Value = 34 Or DGVSiegliste.Rows(i).Cells(1).Value = 37 Or DGVSiegliste.Rows(i).Cells(1).Value = 39 Or DGVSiegliste.Rows(i).Cells(1).Value = 41 Or DGVSiegliste.Rows(i).Cells(1).Value = 47 Or DGVSiegliste.Rows(i).Cells(1).Value = 48 Or DGVSiegliste.Rows(i).Cells(1).Value = 52 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 17 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' For 17 players values of 14 and up are kept, so 1 to 13 are marked.
                If DGVSiegliste.Rows(i).Cells(1).Value >= 14 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 21 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' The two-step If keeps 3, and then 11 to 20, through separate empty branches, and
                ' only the final Else writes. Example: 3 is kept, 4 to 10 get "1", and 21 also
                ' gets "1".
                If DGVSiegliste.Rows(i).Cells(1).Value = 3 Then
                ElseIf DGVSiegliste.Rows(i).Cells(1).Value >= 11 And DGVSiegliste.Rows(i).Cells(1).Value <= 20 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 25 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' Kept are 6 to 10 and 16 to 25. So 1 to 5 and 11 to 15 are marked.
                If (DGVSiegliste.Rows(i).Cells(1).Value >= 6 And DGVSiegliste.Rows(i).Cells(1).Value <= 10) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 16 And DGVSiegliste.Rows(i).Cells(1).Value <= 25) Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 33 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' For 33 players only values below 12 are marked.
                If DGVSiegliste.Rows(i).Cells(1).Value >= 12 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 37 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' For 37 players only values below 13 are marked.
                If DGVSiegliste.Rows(i).Cells(1).Value >= 13 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 41 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' Only the values 14 through 26 are marked, so 13 and 27 stay untouched.
                If DGVSiegliste.Rows(i).Cells(1).Value <= 13 Or DGVSiegliste.Rows(i).Cells(1).Value >= 27 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 45 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' The kept ranges are blocks of three values (four for 1 to 4), each followed by
                ' one gap value. So 5, 9, 13 and so on, stepping by four up to 41, are marked.
                ' Values above 44 or below 1 are marked as well.
                If (DGVSiegliste.Rows(i).Cells(1).Value >= 1 And DGVSiegliste.Rows(i).Cells(1).Value <= 4) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 6 And DGVSiegliste.Rows(i).Cells(1).Value <= 8) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 10 And DGVSiegliste.Rows(i).Cells(1).Value <= 12) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 14 And DGVSiegliste.Rows(i).Cells(1).Value <= 16) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 18 And DGVSiegliste.Rows(i).Cells(1).Value <= 20) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 22 And DGVSiegliste.Rows(i).Cells(1).Value <= 24) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 26 And DGVSiegliste.Rows(i).Cells(1).Value <= 28) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 30 And DGVSiegliste.Rows(i).Cells(1).Value <= 32) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 34 And DGVSiegliste.Rows(i).Cells(1).Value <= 36) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 38 And DGVSiegliste.Rows(i).Cells(1).Value <= 40) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 42 And DGVSiegliste.Rows(i).Cells(1).Value <= 44) Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 49 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' Kept are 1 and the range 13 through 48, so 2 to 12 get "1".
                If DGVSiegliste.Rows(i).Cells(1).Value = 1 Or (DGVSiegliste.Rows(i).Cells(1).Value >= 13 And DGVSiegliste.Rows(i).Cells(1).Value <= 48) Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next

        ElseIf CDbl(frmIndividual.TBAnzSpi.Text) = 53 Then
            For i = 0 To DGVSiegliste.RowCount - 2
                ' Within 1 to 52 the marked values are 1, 2, 19, 31, 32, 36, 38, 40, 45, 46, 49
                ' and 51. Every value in the listed ranges and single values is kept.
                If (DGVSiegliste.Rows(i).Cells(1).Value >= 3 And DGVSiegliste.Rows(i).Cells(1).Value <= 18) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 20 And DGVSiegliste.Rows(i).Cells(1).Value <= 30) Or (DGVSiegliste.Rows(i).Cells(1).Value >= 33 And DGVSiegliste.Rows(i).Cells(1).Value <= 35) Or DGVSiegliste.Rows(i).Cells(1).Value = 37 Or DGVSiegliste.Rows(i).Cells(1).Value = 39 Or (DGVSiegliste.Rows(i).Cells(1).Value >= 41 And DGVSiegliste.Rows(i).Cells(1).Value <= 44) Or DGVSiegliste.Rows(i).Cells(1).Value = 47 Or DGVSiegliste.Rows(i).Cells(1).Value = 48 Or DGVSiegliste.Rows(i).Cells(1).Value = 50 Or DGVSiegliste.Rows(i).Cells(1).Value = 52 Then
                Else
                    DGVSiegliste.Rows(i).Cells(9).Value = "1"
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Baut LK aus Spielern und Runden von frmIndividual und holt den Tischlauf nach SpiNum.
    ''' </summary>
    Sub TischLaufNachRundenSortiertIndi()
        ' CInt converts both boxes, and the parts are joined with no separator. For example, 35
        ' players and 7 rounds give "I357". CInt rounds fractional text to the nearest whole
        ' number, sending halves to the even neighbour, and throws on non-numeric text.
        LK = "I" & CInt(frmIndividual.TBAnzSpi.Text) & CInt(frmIndividual.TBAnzRu.Text)
        ' The key is the only input passed. Whatever TischlaufErstellen returns replaces SpiNum,
        ' so LK has to be built first, as the line above does.
        SpiNum = IndiTischlauf.TischlaufErstellen(LK)
    End Sub

End Class
