' Enters a score for board row ZN of DGVScoreZet, either as a percentage split picked in CBProzent
' or as a fixed number from a bank of mouse buttons, and hands each entry to ScoreEintrag through
' the text of TBScoNS. A split such as 60%40 also marks the two pairs named in Cells(1) and
' Cells(3) of that row in DGVSiegliste: a 60 share sets "1" in column 12 and a 40 share sets "1"
' in column 13. Before a split is replaced or cleared, ProzentFlagsZuruecksetzen reads the old
' split still stored in Cells(2) and empties the flags it set, so it has to run before Cells(2) is
' overwritten. The clear button resets the text, the split and columns 0 and 4 of the board rows,
' then recolors the board. Each number button writes its value on a left press and the negated
' value on a right press.
Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the split chosen in CBProzent as the score of board row ZN, records it in Cells(2),
    ''' sets the ranking flags of both pairs and passes the text on to ScoreEintrag.
    ''' </summary>
    Private Sub CBProzent_DropDownClosed(sender As Object, e As EventArgs) Handles CBProzent.DropDownClosed

        ' The loops below stop at RowCount - 2 and leave out the grid's last row, so a count of 1
        ' or less leaves no board row that could be scored.
        If DGVScoreZet.RowCount <= 1 Then
            ' Stops here, before ZN is used to index into DGVScoreZet.
            MsgBox("Es ist kein Board vorhanden", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' A selection that is Nothing compares equal to "" in Visual Basic, so closing the list
        ' without a choice leaves the row and the flags as they are.
        If CBProzent.SelectedItem <> "" Then

            ' A split chosen earlier for this row first gives back its ranking flags.
            ProzentFlagsZuruecksetzen()

            ' This cell is written only after ProzentFlagsZuruecksetzen has read the previous
            ' split from it. In the other order, the reset would read the new split and leave the
            ' old split's flags standing in DGVSiegliste.
            DGVScoreZet.Rows(ZN).Cells(2).Value = CBProzent.SelectedItem

            ' TBScoNS carries the split text both into the parsing below and into ScoreEintrag,
            ' which is called at the end with this text still in place.
            TBScoNS.Text = CBProzent.SelectedItem
            Dim i As Integer
            Dim x As Integer
            Dim x1 As Integer
            Dim x2 As Integer
            Dim y1 As Integer
            Dim y2 As Integer

            Dim Zeich() As String
            ' For "60%40", Zeich is {"60", "40"}: the first part belongs to the pair in Cells(1),
            ' the second to the pair in Cells(3). The item has to contain a "%", since Zeich(1) is
            ' read below without a check.
            Zeich = Split(TBScoNS.Text, "%")

            ' The string part is compared as a number, so "60" equals 60. Only the first ranking
            ' row whose Cells(1) matches the pair gets the flag, because the loop exits on that
            ' match. A part other than 60 or 40, such as 50, sets no flag at all.
            If Zeich(0) = 60 Then
                For i = 0 To DGVSiegliste.RowCount - 2
                    If DGVScoreZet.Rows(ZN).Cells(1).Value = DGVSiegliste.Rows(i).Cells(1).Value Then
                        DGVSiegliste.Rows(i).Cells(12).Value = "1"
                        Exit For
                    End If
                Next i
            End If

            ' A 40 share flags column 13 instead of 12, found by the same lookup on the pair in
            ' Cells(1).
            If Zeich(0) = 40 Then
                For x = 0 To DGVSiegliste.RowCount - 2
                    If DGVScoreZet.Rows(ZN).Cells(1).Value = DGVSiegliste.Rows(x).Cells(1).Value Then
                        DGVSiegliste.Rows(x).Cells(13).Value = "1"
                        Exit For
                    End If
                Next x
            End If

            ' The second part repeats the lookup for the pair in Cells(3). With "40%60", that pair
            ' gets column 12 here, while the pair in Cells(1) got column 13 above.
            If Zeich(1) = 60 Then
                For x1 = 0 To DGVSiegliste.RowCount - 2
                    If DGVScoreZet.Rows(ZN).Cells(3).Value = DGVSiegliste.Rows(x1).Cells(1).Value Then
                        DGVSiegliste.Rows(x1).Cells(12).Value = "1"
                        Exit For
                    End If
                Next x1
            End If

            ' A second part of 40 gives the pair in Cells(3) column 13. A split like "50%50"
            ' passes none of the four checks and only stores the score.
            If Zeich(1) = 40 Then
                For x2 = 0 To DGVSiegliste.RowCount - 2
                    If DGVScoreZet.Rows(ZN).Cells(3).Value = DGVSiegliste.Rows(x2).Cells(1).Value Then
                        DGVSiegliste.Rows(x2).Cells(13).Value = "1"
                        Exit For
                    End If
                Next x2
            End If

            ' ScoreEintrag runs only after all four flag checks, with TBScoNS still holding the
            ' split; focus then returns to the text box for the next entry.
            ScoreEintrag()
            TBScoNS.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Clears the entry of the current board: the score text, the split in row ZN with its ranking
    ''' flags, and columns 0 and 4 of every board row, then recolors the board.
    ''' </summary>
    Private Sub BtmLöschEing_Click(sender As Object, e As EventArgs) Handles BtmLöschEing.Click

        ' Both conditions must hold to stop here. With no board rows but BtmBoAbLeg in any other
        ' color, the code goes on and works on row ZN.
        If BtmBoAbLeg.BackColor = Color.DarkSlateGray And DGVScoreZet.RowCount <= 1 Then
            MsgBox("Es ist kein Board vorhanden", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The text box is emptied before the lblBoardNr check, so it is cleared even when the
        ' method leaves early below.
        TBScoNS.Text = ""

        ' This must run while Cells(2) still holds the old split, because that is where it reads
        ' which flags to remove; the next line then empties the cell.
        ProzentFlagsZuruecksetzen()
        DGVScoreZet.Rows(ZN).Cells(2).Value = Nothing
        Dim i As Integer
        ' Cells(2) is cleared for row ZN only, but columns 0 and 4 are emptied in every board row.
        ' RowCount - 2 again leaves the grid's last row alone.
        For i = 0 To DGVScoreZet.RowCount - 2
            DGVScoreZet.Rows(i).Cells(0).Value = Nothing
            DGVScoreZet.Rows(i).Cells(4).Value = Nothing
        Next i

        ' An empty label compares equal to Nothing here, because a String comparison treats
        ' Nothing as "". The check comes after all the clearing, so it only stops the recoloring
        ' and the focus call.
        If lblBoardNr.Text = Nothing Then
            MsgBox("Es ist kein Board offen", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Recolors the board from its now cleared cells, then puts focus back into the text box.
        DasBoardJeNachVollzEinfaerben()
        TBScoNS.Focus()
    End Sub
    ''' <summary>
    ''' Takes back the ranking flags that the split now stored in row ZN set: a 60 in column 12
    ''' and a 40 in column 13, the first part for the pair in Cells(1), the second for Cells(3).
    ''' </summary>
    Private Sub ProzentFlagsZuruecksetzen()
        ' No "%" means the cell holds no split, for example a plain number from a score button or
        ' nothing at all. Then no flags were set and there is nothing to undo, and Alt(1) is never
        ' read on a one-element array.
        If InStr(DGVScoreZet.Rows(ZN).Cells(2).Value, "%") = 0 Then Exit Sub
        ' For a stored "60%40", Alt is {"60", "40"}, indexed by s below.
        Dim Alt() As String = Split(DGVScoreZet.Rows(ZN).Cells(2).Value, "%")
        ' Each ranking row is tested against both pairs: s = 0 reads Cells(1) and s = 1 reads
        ' Cells(1 + 2) = Cells(3), matching the order of the split parts. Unlike the loops that
        ' set the flags, this has no Exit For, so every matching ranking row is cleared.
        For k As Integer = 0 To DGVSiegliste.RowCount - 2
            For s As Integer = 0 To 1
                If DGVScoreZet.Rows(ZN).Cells(1 + 2 * s).Value = DGVSiegliste.Rows(k).Cells(1).Value Then
                    ' Val reads the leading number of the part, so "60" gives 60, and a part like
                    ' "50" clears nothing. A column holds a single "1" per pair rather than a
                    ' count, so this empties it even when another board row gave that pair the
                    ' same share.
                    If Val(Alt(s)) = 60 Then DGVSiegliste.Rows(k).Cells(12).Value = Nothing
                    If Val(Alt(s)) = 40 Then DGVSiegliste.Rows(k).Cells(13).Value = Nothing
                End If
            Next s
        Next k
    End Sub
    'KNÖPFE UNTER DEM TEXTFELD  
    Private Sub Btm0_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm0.MouseDown
        ' MouseDown is handled instead of Click so that the right button, which does not raise a
        ' Button's Click, can enter the negative value. For zero, both buttons write "0", since
        ' there is no sign to add. Any other mouse button does nothing.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "0"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "0"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' The left button writes the value named by the button, and the right button writes the same
    ''' value with a minus sign; ScoreEintrag then takes it from TBScoNS. The same two-branch
    ''' pattern repeats for every button below.
    ''' </summary>
    Private Sub Btm50_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm50.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "50"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-50"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' These handlers, like the ones after them, call ScoreEintrag without the board checks made by
    ''' the two handlers above and do not move focus back to TBScoNS.
    ''' </summary>
    Private Sub Btm100_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm100.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "100"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-100"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Only the written text differs between handlers: 1000 on the left button, -1000 on the right.
    ''' </summary>
    Private Sub Btm1000_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1000.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1000"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1000"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1010_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1010.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1010"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1010"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1020_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1020.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1020"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1020"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1030_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1030.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1030"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1030"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1050_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1050.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1050"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1050"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1070_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1070.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1070"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1070"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1080_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1080.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1080"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1080"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1090_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1090.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1090"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1090"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Handlers are ordered by name as text, so Btm110 writing 110 sits between the 1090 and 1100
    ''' buttons; the order has no effect on behavior.
    ''' </summary>
    Private Sub Btm110_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm110.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "110"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-110"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1100_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1100.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1100"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1100"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1110_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1110.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1110"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1110"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1120_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1120.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The text here begins with five spaces, and the right-button text keeps them before
            ' the minus sign, so ScoreEintrag receives "     -1120" rather than "-1120".
            TBScoNS.Text = "     1120"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "     -1120"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1130_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1130.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1130"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1130"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1140_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1140.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1140"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1140"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1150_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1150.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1150"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1150"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1160_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1160.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1160"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1160"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1170_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1170.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1170"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1170"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1180_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1180.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1180"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1180"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1190_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1190.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1190"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1190"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' The three-digit buttons from 110 to 160 step by ten; this one enters 120, or -120 with the
    ''' right button.
    ''' </summary>
    Private Sub Btm120_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm120.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "120"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-120"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1200_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1200.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1200"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1200"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1210_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1210.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1210"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1210"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1230_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1230.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1230"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1230"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1250_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1250.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1250"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1250"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1270_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1270.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1270"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1270"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1280_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1280.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1280"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1280"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1290_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1290.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1290"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1290"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm130_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm130.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "130"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-130"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1300_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1300.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1300"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1300"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1310_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1310.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1310"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1310"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1330_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1330.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1330"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1330"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1340_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1340.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1340"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1340"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1350_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1350.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1350"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1350"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1360_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1360.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1360"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1360"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1370_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1370.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1370"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1370"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1380_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1380.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1380"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1380"
            ScoreEintrag()
        End If
    End Sub


    Private Sub Btm1390_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1390.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1390"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1390"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm140_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm140.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "140"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-140"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1400_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1400.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1400"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1400"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1410_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1410.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1410"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1410"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1430_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1430.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1430"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1430"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1440_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1440.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1440"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1440"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1450_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1450.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1450"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1450"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1460_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1460.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1460"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1460"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1470_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1470.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1470"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1470"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1480_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1480.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1480"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1480"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1490_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1490.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1490"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1490"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm150_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm150.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "150"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-150"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1500_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1500.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1500"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1500"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1510_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1510.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1510"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1510"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1520_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1520.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1520"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1520"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1530_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1530.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1530"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1530"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1540_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1540.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1540"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1540"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1550_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1550.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1550"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1550"
            ScoreEintrag()
        End If
    End Sub


    ''' <summary>
    ''' The entry path is the same as for the others: TBScoNS receives "1570" or "-1570", and
    ''' ScoreEintrag is called once per press.
    ''' </summary>
    Private Sub Btm1570_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1570.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1570"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1570"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm160_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm160.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "160"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-160"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' This is the last button of the bank: it enters 1600 or -1600 and passes it to ScoreEintrag
    ''' like every value above.
    ''' </summary>
    Private Sub Btm1600_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm1600.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1600"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1600"
            ScoreEintrag()
        End If
    End Sub
End Class
