' Drives score entry on the form through the DGVScoreZet grid and the TBScoNS box. A row click or
' the Up and Down arrows load a row's two pairs and stored score into the text boxes. Enter stores
' the typed score in that row and hands on to ScoreEintrag. The form field ZN holds the current
' row for every handler, and Enter reads Rows(ZN), so a row must be chosen first. Percent entries
' also mark the matching pairs in DGVSiegliste. The arrows step over rows whose score holds "Paar
' fehlt".
Imports System.Data.OleDb
Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks every row of DGVSiegliste and then of DGVGetrSiLI, including the last row; an empty
    ''' grid runs no loop.
    ''' </summary>
    Public Sub SiegerlisteSelektierungLöschen()

        Dim i As Integer
        Dim ROWCOUNT As Integer
        ROWCOUNT = DGVSiegliste.RowCount - 1
        For i = 0 To ROWCOUNT
            DGVSiegliste.Rows(i).Selected() = False
        Next

        Dim ROWCOUNTG As Integer
        ROWCOUNTG = DGVGetrSiLI.RowCount - 1
        For i = 0 To ROWCOUNTG
            DGVGetrSiLI.Rows(i).Selected() = False
        Next
    End Sub
    Private Sub DGVScoreZet_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVScoreZet.CellMouseClick
        ' A header click gives row index -1, which Rows(ZN) could not take, so it is ignored and
        ' ZN keeps its old row.
        If e.RowIndex < 0 Then Exit Sub
        ' ZN is the current row that the key handler below reads and moves, so this click decides
        ' which row Enter writes to.
        ZN = e.RowIndex
        Dim i As Integer
        For i = 0 To DGVScoreZet.RowCount - 1
            DGVScoreZet.Rows(i).Selected() = False
        Next
        ' Clearing every row first leaves the clicked row as the only one this handler selects.
        DGVScoreZet.Rows(ZN).Selected() = True

        ' Cells 1 and 3 go to the two pair boxes and cell 2, the stored score, to the entry box.
        ' The label counts from 1, so row index 0 shows as 1.
        TBPNS.Text = DGVScoreZet.Rows(ZN).Cells(1).Value
        TBPOW.Text = DGVScoreZet.Rows(ZN).Cells(3).Value
        TBScoNS.Text = DGVScoreZet.Rows(ZN).Cells(2).Value

        lblZeilNr.Text = ZN + 1

        TBScoNS.Focus()
    End Sub
    Private Sub TBScoNS_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBScoNS.KeyDown

        Dim c As Integer
        Dim c2 As Integer
        Dim c3 As Integer
        Dim c4 As Integer
        Dim ROWCOUNT As Integer
        Dim ROWCOUNT2 As Integer
        Dim ROWCOUNT3 As Integer
        Dim ROWCOUNT4 As Integer


        ' A grid with at most one row counts as no open board, so every key is refused here, not
        ' just Enter.
        If DGVScoreZet.RowCount <= 1 Then
            MsgBox("Es ist kein Board geöffnet!", MsgBoxStyle.Critical)
            TBScoNS.Focus()
            Exit Sub
        End If
        If e.KeyCode = Keys.Enter Then
            ' Percent input such as "60%40" has two parts: the first is for the pair in cell 1 and
            ' the second for the pair in cell 3. Only 60 and 40 mark anything, and parts after a
            ' second "%" are ignored.
            If InStr(TBScoNS.Text, "%") Then
                Dim a() As String
                a = Split(TBScoNS.Text, "%")
                ' A part that is not a number is refused with a beep, before anything is marked.
                If Not IsNumeric(a(0)) Or Not IsNumeric(a(1)) Then
                    Beep()
                    TBScoNS.Focus()
                    Exit Sub
                End If
                ProzentFlagsZuruecksetzen()
                ' For "60%40", a(0) is 60, so the DGVSiegliste row whose cell 1 equals this row's
                ' cell 1 gets "1" in cell 12. a(1) is 40, so the row matching cell 3 gets "1" in
                ' cell 13. Each search stops at the first match and leaves out the grid's last
                ' row.
                If (a(0)) = 60 Then
                    ROWCOUNT = DGVSiegliste.RowCount - 2
                    For c = 0 To ROWCOUNT

                        If DGVScoreZet.Rows(ZN).Cells(1).Value = DGVSiegliste.Rows(c).Cells(1).Value Then
                            DGVSiegliste.Rows(c).Cells(12).Value = "1"
                            Exit For
                        End If

                    Next
                End If

                If (a(0)) = 40 Then
                    ROWCOUNT2 = DGVSiegliste.RowCount - 2
                    For c2 = 0 To ROWCOUNT2
                        If DGVScoreZet.Rows(ZN).Cells(1).Value = DGVSiegliste.Rows(c2).Cells(1).Value Then
                            DGVSiegliste.Rows(c2).Cells(13).Value = "1"
                            Exit For
                        End If
                    Next

                End If

                If (a(1)) = 60 Then
                    ROWCOUNT3 = DGVSiegliste.RowCount - 2
                    For c3 = 0 To ROWCOUNT3
                        If DGVScoreZet.Rows(ZN).Cells(3).Value = DGVSiegliste.Rows(c3).Cells(1).Value Then
                            DGVSiegliste.Rows(c3).Cells(12).Value = "1"
                            Exit For
                        End If
                    Next

                End If
                If (a(1)) = 40 Then
                    ROWCOUNT4 = DGVSiegliste.RowCount - 2
                    For c4 = 0 To ROWCOUNT4
                        If DGVScoreZet.Rows(ZN).Cells(3).Value = DGVSiegliste.Rows(c4).Cells(1).Value Then
                            DGVSiegliste.Rows(c4).Cells(13).Value = "1"
                            Exit For
                        End If
                    Next

                End If

                ' ScoreEintrag runs even when neither part is 60 or 40, and on this path the typed
                ' text is not written into the score cell.
                ScoreEintrag()
                TBScoNS.Focus()
                Exit Sub
            End If


            ' Text holding "&" or "§" anywhere goes to ScoreEintrag unchanged. It is not stored in
            ' the cell and gets no appended zero.
            If InStr(TBScoNS.Text, "&") Then
                ScoreEintrag()
                TBScoNS.Focus()
                Exit Sub
            End If

            If InStr(TBScoNS.Text, "§") Then
                ScoreEintrag()
                TBScoNS.Focus()
                Exit Sub
            End If

            ' A typed "0" on a row with no stored score is passed on as it stands, so the step
            ' further down does not turn it into "00".
            If (DGVScoreZet.Rows(ZN).Cells(2).Value = Nothing) And (TBScoNS.Text = "0") Then
                ScoreEintrag()
                TBScoNS.Focus()
                Exit Sub
            End If

            ' Enter on an empty box fills an empty row with the previous row's score. ZN > 0 keeps
            ' Rows(ZN - 1) in range, and the grid's last row is excluded. On row 0, Enter with an
            ' empty box does nothing.
            If (TBScoNS.Text = "") And ((ZN > 0) And (ZN < DGVScoreZet.RowCount - 1)) And (DGVScoreZet.Rows(ZN).Cells(2).Value = "") Then

                TBScoNS.Text = Trim(DGVScoreZet.Rows(ZN - 1).Cells(2).Value)
                ' A previous row marked "Paar fehlt" has no score to copy, so the box is cleared
                ' and nothing is entered.
                If TBScoNS.Text = "Paar fehlt" Then
                    Beep()
                    TBScoNS.Text = ""
                    TBScoNS.Focus()
                    Exit Sub
                End If

                ' The cell receives the untrimmed previous value, while the box shows the trimmed
                ' one.
                DGVScoreZet.Rows(ZN).Cells(2).Value = DGVScoreZet.Rows(ZN - 1).Cells(2).Value
                ScoreEintrag()
                TBScoNS.Focus()
                Exit Sub

            End If

            If Not TBScoNS.Text = Nothing Then
                ' Scores are typed without their last zero, so "42" is stored and passed on as
                ' "420". The row's own stored score, which a click or the arrow keys put into the
                ' box, is taken as it stands.
                If Trim(TBScoNS.Text) <> Trim(DGVScoreZet.Rows(ZN).Cells(2).Value) Then TBScoNS.Text = TBScoNS.Text & "0"
                DGVScoreZet.Rows(ZN).Cells(2).Value = TBScoNS.Text
                ScoreEintrag()
                TBScoNS.Focus()
                Exit Sub

            End If

        End If

        If e.KeyCode = Keys.Down Then

            ' Suppressing the key press keeps the text box from acting on the arrow, so only the
            ' row change below happens.
            e.SuppressKeyPress = True


            DGVScoreZet.Rows(ZN).Selected() = False

            ZN = ZN + 1
            ' RowCount - 2 is the last row the arrows reach, so pressing Down there leaves ZN
            ' where it was.
            If ZN > DGVScoreZet.RowCount - 2 Then
                ZN = ZN - 1
                TBScoNS.Focus()

            Else

                ' A "Paar fehlt" row is stepped over by one more row. With RowCount 6, so that row
                ' 4 is the last reachable: from row 2 with row 3 marked, ZN becomes 4 and row 4 is
                ' shown. From row 3 with row 4 marked, ZN returns to 3 and the jump shows row 3
                ' again.
                If InStr(DGVScoreZet.Rows(ZN).Cells(2).Value, "Paar fehlt") Then
                    DGVScoreZet.Rows(ZN).Selected() = False
                    If ZN >= DGVScoreZet.RowCount - 2 Then
                        ZN = ZN - 1

                        GoTo Überspringen
                    Else

                        ZN = ZN + 1
                    End If

                End If


                ' This branch shows the score untrimmed; the Else branch trims it.
                If ZN >= DGVScoreZet.RowCount - 2 Then
                    ZN = DGVScoreZet.RowCount - 2
Überspringen:

                    TBPNS.Text = DGVScoreZet.Rows(ZN).Cells(1).Value
                    TBPOW.Text = DGVScoreZet.Rows(ZN).Cells(3).Value
                    TBScoNS.Text = DGVScoreZet.Rows(ZN).Cells(2).Value
                    DGVScoreZet.Rows(ZN).Selected() = True

                    lblZeilNr.Text = ZN + 1

                    TBScoNS.Focus()
                    Exit Sub

                Else

                    lblZeilNr.Text = ZN + 1

                    TBPNS.Text = DGVScoreZet.Rows(ZN).Cells(1).Value
                    TBPOW.Text = DGVScoreZet.Rows(ZN).Cells(3).Value
                    TBScoNS.Text = Trim(DGVScoreZet.Rows(ZN).Cells(2).Value)

                    DGVScoreZet.Rows(ZN).Selected() = True


                    TBScoNS.Focus()
                    Exit Sub

                End If

            End If

        End If


        ' Up mirrors Down, with row 0 as the limit.
        If e.KeyCode = Keys.Up Then
            e.SuppressKeyPress = True
            DGVScoreZet.Rows(ZN).Selected() = False
            ZN = ZN - 1

            ' AndAlso skips the lookup when ZN is -1, which Rows(-1) could not take.
            If ZN >= 0 AndAlso InStr(DGVScoreZet.Rows(ZN).Cells(2).Value, "Paar fehlt") Then
                DGVScoreZet.Rows(ZN).Selected() = False


                ' A marked row 0 leaves nowhere further up to go. ZN returns to row 1, where it
                ' came from, and Überspringen2 only reselects it, so the boxes still show that
                ' row.
                If ZN <= 0 Then
                    Beep()
                    ZN = ZN + 1
                    GoTo Überspringen2

                Else

                    ZN = ZN - 1

                    If ZN < 0 Then ZN = 0

                End If

            End If
            ' A ZN below 0 means Up was pressed on row 0, so it beeps and reloads row 0.
            If ZN < 0 Then

                Beep()
                ZN = 0
                lblZeilNr.Text = ZN + 1

                TBPNS.Text = DGVScoreZet.Rows(ZN).Cells(1).Value
                TBPOW.Text = DGVScoreZet.Rows(ZN).Cells(3).Value
                TBScoNS.Text = DGVScoreZet.Rows(ZN).Cells(2).Value

Überspringen2:
                DGVScoreZet.Rows(ZN).Selected() = True

                TBScoNS.Focus()
                Exit Sub
            Else
                lblZeilNr.Text = ZN + 1

                TBPNS.Text = DGVScoreZet.Rows(ZN).Cells(1).Value
                TBPOW.Text = DGVScoreZet.Rows(ZN).Cells(3).Value
                TBScoNS.Text = Trim(DGVScoreZet.Rows(ZN).Cells(2).Value)
                ' An empty stored score leaves the box blank.
                If DGVScoreZet.Rows(ZN).Cells(2).Value <> Nothing Then

                Else
                    TBScoNS.Text = ""
                End If

                TBScoNS.Focus()
                DGVScoreZet.Rows(ZN).Selected() = True
                Exit Sub
            End If
        End If
    End Sub

End Class
