' Takes the score typed into TBScoNS and writes it, with the player entries from TBSpN, TBSpS,
' TBSpO and TBSpW, into row ZN of the score grid, aligning the score cell according to the form of
' the entry. Scores other than the marker entries are then compared with fixed lists of unusual
' results. The red or white colouring of columns 1 and 4 decides which lists are used, and a match
' asks the user whether to keep or discard the entry. Once the score stands and a board number is
' shown, every row is checked for a score. Only when no score cell is empty is the board processed
' through Boardscoren and BoardSichern.
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Drawing.Font
Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    Sub ScoreEintrag()
        ' A RowCount of 1 or less leaves no sheet row beside the grid's last row, so the input is
        ' cleared and nothing is stored.
        If DGVScoreZet.RowCount <= 1 Then
            MsgBox("Es ist kein Scorezettel geöffnet", MsgBoxStyle.Critical)
            TBScoNS.Text = Nothing
            Exit Sub
        End If
        ' Entries containing &, § or %, and the plain score 0, are centred and jump straight to
        ' BoardPrüfen, so they never reach the unusual-score query.
        If InStr(TBScoNS.Text, "&") Or InStr(TBScoNS.Text, "§") Or InStr(TBScoNS.Text, "%") Or TBScoNS.Text = "0" Then
            TBScoNS.Text = Trim(TBScoNS.Text)
            DGVScoreZet.Rows(ZN).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            DGVScoreZet.Rows(ZN).Cells(3).Value = TBScoNS.Text
            DGVScoreZet.Rows(ZN).Cells(1).Value = TBSpN.Text
            DGVScoreZet.Rows(ZN).Cells(2).Value = TBSpS.Text
            DGVScoreZet.Rows(ZN).Cells(4).Value = TBSpO.Text
            DGVScoreZet.Rows(ZN).Cells(5).Value = TBSpW.Text
            GoTo BoardPrüfen
        ElseIf InStr(TBScoNS.Text, "-") Then
            DGVScoreZet.Rows(ZN).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight
            TBScoNS.Text = Trim(TBScoNS.Text)
            TBScoNS.Text = TBScoNS.Text & Space(4)
            DGVScoreZet.Rows(ZN).Cells(3).Value = TBScoNS.Text
            DGVScoreZet.Rows(ZN).Cells(1).Value = TBSpN.Text
            DGVScoreZet.Rows(ZN).Cells(2).Value = TBSpS.Text
            DGVScoreZet.Rows(ZN).Cells(4).Value = TBSpO.Text
            DGVScoreZet.Rows(ZN).Cells(5).Value = TBSpW.Text
        Else
            DGVScoreZet.Rows(ZN).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            TBScoNS.Text = Trim(TBScoNS.Text)
            TBScoNS.Text = Space(4) & TBScoNS.Text
            DGVScoreZet.Rows(ZN).Cells(3).Value = TBScoNS.Text
            DGVScoreZet.Rows(ZN).Cells(1).Value = TBSpN.Text
            DGVScoreZet.Rows(ZN).Cells(2).Value = TBSpS.Text
            DGVScoreZet.Rows(ZN).Cells(4).Value = TBSpO.Text
            DGVScoreZet.Rows(ZN).Cells(5).Value = TBSpW.Text
        End If
        'Rückfrage bei ungewöhnlichem Score
        Dim ScoSpNS() As String = {10, 20, 30, 40, -50, 420, 430, 440, 450, 460, 470,
                                      480, 490, 510, 520, 530, 540, 560, 570, 580, 590,
                                      920, 940, 960, 980, 990, 1010, 1020}
        ' These String arrays hold the numbers converted to text, so the checks compare strings.
        ' For example, an entry of -50 becomes "-50    ", Trim gives "-50", and that equals
        ' ScoSpNS(4).
        Dim ScoSpNSpass() As String = {10, 20, 30, 40, 50, -420, -430, -440, -450,
                                      -460, -470, -480, -490, -510, -520, -530, -540,
                                      -560, -570, -580, -590, -920, -940, -960, -980, -990,
                                      -1010, -1020}
        Dim ScoSpONV() As String = {10, 20, 30, 40, 620, 630, 640, 660, 680, 690,
                                    710, 720, 730, 740, 760, 1430, 1460, 1470, 2210, 2220}
        Dim ScoSpONpass() As String = {10, 20, 30, 40, -620, -630, -640, -660,
                                    -680, -690, -710, -720, -730, -740, -760, -1430,
                                    -1460, -1470, -2210, -2220}

        ' Only these four red/white combinations of the default back colours of columns 1 and 4
        ' are checked, and each one searches two of the four lists. Any other colouring skips the
        ' query and goes on to BoardPrüfen.
        If DGVScoreZet.Columns(1).DefaultCellStyle.BackColor = Color.Red And _
            DGVScoreZet.Columns(4).DefaultCellStyle.BackColor = Color.Red Then

            ' This ZN is local to the For loop and leaves the row index ZN used for the cell
            ' writes untouched. The bounds 27 and 19 are the last indices of the 28-entry and
            ' 20-entry lists.
            For ZN As Integer = 0 To 27 'Anzahl der Scores anpassen
                If Trim(TBScoNS.Text) = ScoSpNS(ZN) Then GoTo Rückfrage
            Next
            For ZN As Integer = 0 To 27
                If Trim(TBScoNS.Text) = ScoSpNSpass(ZN) Then GoTo Rückfrage
            Next
        ElseIf DGVScoreZet.Columns(1).DefaultCellStyle.BackColor = Color.White And _
            DGVScoreZet.Columns(4).DefaultCellStyle.BackColor = Color.White Then

            For ZN As Integer = 0 To 19 'Anzahl der Scores anpassen
                If Trim(TBScoNS.Text) = ScoSpONV(ZN) Then GoTo Rückfrage
            Next
            For ZN As Integer = 0 To 19 'Anzahl der Scores anpassen
                If Trim(TBScoNS.Text) = ScoSpONpass(ZN) Then GoTo Rückfrage
            Next
        ElseIf DGVScoreZet.Columns(1).DefaultCellStyle.BackColor = Color.Red And _
            DGVScoreZet.Columns(4).DefaultCellStyle.BackColor = Color.White Then
            For ZN As Integer = 0 To 27 'Anzahl der Scores anpassen
                If Trim(TBScoNS.Text) = ScoSpNS(ZN) Then GoTo Rückfrage
            Next
            For ZN As Integer = 0 To 19 'Anzahl der Scores anpassen
                If Trim(TBScoNS.Text) = ScoSpONpass(ZN) Then GoTo Rückfrage
            Next
        ElseIf DGVScoreZet.Columns(1).DefaultCellStyle.BackColor = Color.White And _
        DGVScoreZet.Columns(4).DefaultCellStyle.BackColor = Color.Red Then
            For ZN As Integer = 0 To 19 'Anzahl der Scores anpassen
                If Trim(TBScoNS.Text) = ScoSpONV(ZN) Then GoTo Rückfrage
            Next
            For ZN As Integer = 0 To 27 'Anzahl der Scores anpassen
                If Trim(TBScoNS.Text) = ScoSpNSpass(ZN) Then GoTo Rückfrage
            Next
        End If
        GoTo BoardPrüfen
Rückfrage:
        ' Yes keeps the entry and continues to the board check, while No and Cancel both empty the
        ' input and the grid cell and leave without saving.
        antwort = MsgBox("Ungewöhnlicher Score oder Score stimmt nicht mit der Gefahrenlage überein," & vbCrLf & _
           "soll der Score trotzdem bestehen bleiben?", MsgBoxStyle.Critical + vbYesNoCancel)
        If antwort = vbNo Or antwort = vbCancel Then
            TBScoNS.Text = ""
            DGVScoreZet.Rows(ZN).Cells(3).Value = Nothing
            TBScoNS.Focus()
            Exit Sub
        End If
        DGVScoreZet.Rows(ZN).Cells(3).Value = TBScoNS.Text
        TBScoNS.Focus()
BoardPrüfen:
        ' The grid row is already filled at this point, so with no board open the entry stays in
        ' the grid but is neither scored nor saved.
        If lblBoardNr.Text = Nothing Then
            MsgBox("Es ist kein Board offen", MsgBoxStyle.Critical)
            Exit Sub
        End If
        DasBoardJeNachVollzEinfaerben()
        ' RowCount - 2 leaves out the grid's last row. Any row with an empty score cell stops the
        ' method and hands over to EingabeZeileÜberprüfen, so scoring happens only when every row
        ' has a score.
        For ZN As Integer = 0 To DGVScoreZet.RowCount - 2

            If DGVScoreZet.Rows(ZN).Cells(3).Value = Nothing Then 'Eingabe in Zeile ZN hat gefehlt
                EingabeZeileÜberprüfen()
                TBScoNS.Focus()
                Exit Sub
            End If
        Next
        'Feld Score speichern
        Boardscoren()
        ' BNr is set from the board label after Boardscoren has run and right before BoardSichern.
        BNr = lblBoardNr.Text
        BoardSichern()
    End Sub
End Class
