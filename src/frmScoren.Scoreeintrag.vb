' Writes the score typed into TBScoNS into row ZN of the score grid DGVScoreZet, together with
' TBPNS and TBPOW, and aligns and pads the score by its content. Unless the score is "0" or
' contains &, § or %, its trimmed text is compared with lists chosen by the background colours of
' grid columns 1 and 3, and a match asks the user whether to keep it. After that it needs an open
' board (lblBoardNr). If every score cell except the last row's is filled, it calls Boardscoren,
' stores the board number in SichBo and calls BoardGemNrSichern. Every path that gets past the
' board check ends by rebuilding and sorting the winner list.
Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form


    Sub ScoreEintrag()

        'SICHERHEITSABFRAGE 1
        If DGVScoreZet.RowCount <= 1 Then
            MsgBox("Es ist kein Scorezettel geöffnet", MsgBoxStyle.Critical)
            TBScoNS.Text = Nothing
            Exit Sub
        End If

        'INS DGV EINTRAGEN UND BLATT OBEN
        If InStr(TBScoNS.Text, "&") Or
            InStr(TBScoNS.Text, "§") Or
            InStr(TBScoNS.Text, "%") Or
            TBScoNS.Text = "0" Then
            ' InStr returns a position, and Or joins those positions bitwise, so any match is
            ' nonzero and true. These entries are centred, stored without padding and jump past
            ' the plausibility check.
            DGVScoreZet.Rows(ZN).Cells(2).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            TBScoNS.Text = Trim(TBScoNS.Text)
            DGVScoreZet.Rows(ZN).Cells(2).Value = TBScoNS.Text
            DGVScoreZet.Rows(ZN).Cells(1).Value = TBPNS.Text
            DGVScoreZet.Rows(ZN).Cells(3).Value = TBPOW.Text
            GoTo KEINEWARNUNG
        ElseIf InStr(TBScoNS.Text, "-") Then
            ' Any minus sign gives right alignment with four trailing spaces, for example "-420"
            ' becomes "-420    ".
            DGVScoreZet.Rows(ZN).Cells(2).Style.Alignment = DataGridViewContentAlignment.MiddleRight
            TBScoNS.Text = Trim(TBScoNS.Text)
            TBScoNS.Text = TBScoNS.Text + Space(4)
            DGVScoreZet.Rows(ZN).Cells(2).Value = TBScoNS.Text
            DGVScoreZet.Rows(ZN).Cells(1).Value = TBPNS.Text
            DGVScoreZet.Rows(ZN).Cells(3).Value = TBPOW.Text
        Else
            ' All other scores are left-aligned with four leading spaces, for example "420"
            ' becomes "    420".
            DGVScoreZet.Rows(ZN).Cells(2).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            TBScoNS.Text = Trim(TBScoNS.Text)
            TBScoNS.Text = Space(4) + TBScoNS.Text
            DGVScoreZet.Rows(ZN).Cells(2).Value = TBScoNS.Text
            DGVScoreZet.Rows(ZN).Cells(1).Value = TBPNS.Text
            DGVScoreZet.Rows(ZN).Cells(3).Value = TBPOW.Text
        End If

        Dim i As Integer

        'SICHERHEITSABFRAGE 2
        Dim ScoreneintragPOS() As String = {10, 20, 30, 40, -50,
                                           420, 430, 440, 450, 460, 470, 480, 490, _
                                           510, 520, 530, 540, _
                                           560, 570, 580, 590, _
                                           920, 940, 960, 980, 990, _
                                           1010, 1020}

        ' The arrays are String, so the integer literals become strings and the checks below
        ' compare text, not numbers.
        Dim ScoreneintragNEG() As String = {10, 20, 30, 40, 50,
                                           -420, -430, -440, -450, -460, -470, -480, -490, _
                                           -510, -520, -530, -540, _
                                           -560, -570, -580, -590, _
                                           -920, -940, -960, -980, -990, _
                                           -1010, -1020}

        '1 NT-Isz, 1 NT, 2 NT, 3 NT
        Dim ScoreneintragNTPOS() As String = {10, 20, 30, 40,
                                              620, 630, 640, 660, _
                                              680, 690, 710, 720, _
                                              730, 740, 760, _
                                              1430, 1460, 1470, _
                                              2210, 2220}

        Dim ScoreneintragNTNEG() As String = {10, 20, 30, 40,
                                             -620, -630, -640, -660, _
                                             -680, -690, -710, -720, _
                                             -730, -740, -760, _
                                             -1430, -1460, -1470, _
                                             -2210, -2220}

        'Meldung, wenn ein Score kein sinnvoller Score ist
        If DGVScoreZet.Columns(1).DefaultCellStyle.BackColor = Color.Red And DGVScoreZet.Columns(3).DefaultCellStyle.BackColor = Color.Red Then
            ' When both columns are red, the 28-entry POS and NEG lists are checked, and the bound
            ' 27 matches their size. Trim strips the padding, so "    420" matches "420".
            For i = 0 To 27
                If Trim(TBScoNS.Text) = ScoreneintragPOS(i) Then
                    GoTo WARNUNG
                End If
            Next i
            For i = 0 To 27
                If Trim(TBScoNS.Text) = ScoreneintragNEG(i) Then
                    GoTo WARNUNG
                End If
            Next i
        ElseIf DGVScoreZet.Columns(1).DefaultCellStyle.BackColor = Color.White And DGVScoreZet.Columns(3).DefaultCellStyle.BackColor = Color.White Then
            ' When both columns are white, the 20-entry NT lists are checked. Any other colour
            ' combination skips the check.
            For i = 0 To 19
                If Trim(TBScoNS.Text) = ScoreneintragNTPOS(i) Then
                    GoTo WARNUNG
                End If
            Next i
            For i = 0 To 19
                If Trim(TBScoNS.Text) = ScoreneintragNTNEG(i) Then
                    GoTo WARNUNG
                End If
            Next i
        ElseIf DGVScoreZet.Columns(1).DefaultCellStyle.BackColor = Color.Red And DGVScoreZet.Columns(3).DefaultCellStyle.BackColor = Color.White Then
            ' Column 1 red with column 3 white pairs the POS list with NTNEG.
            For i = 0 To 27
                If Trim(TBScoNS.Text) = ScoreneintragPOS(i) Then
                    GoTo WARNUNG
                End If
            Next i
            For i = 0 To 19
                If Trim(TBScoNS.Text) = ScoreneintragNTNEG(i) Then
                    GoTo WARNUNG
                End If
            Next i
        ElseIf DGVScoreZet.Columns(1).DefaultCellStyle.BackColor = Color.White And DGVScoreZet.Columns(3).DefaultCellStyle.BackColor = Color.Red Then
            ' Column 1 white with column 3 red pairs NTPOS with the NEG list.
            For i = 0 To 19
                If Trim(TBScoNS.Text) = ScoreneintragNTPOS(i) Then
                    GoTo WARNUNG
                End If
            Next i
            For i = 0 To 27
                If Trim(TBScoNS.Text) = ScoreneintragNEG(i) Then
                    GoTo WARNUNG
                End If
            Next i
        End If

        GoTo KEINEWARNUNG

WARNUNG:
        ' No and Cancel act the same: the text box and the grid cell are cleared and the method
        ' ends before the board is scored. Yes keeps the padded text and goes on.
        antwort = MsgBox("Ungewöhnlicher Score oder Score stimmt nicht mit der Gefahrenlage überein," & vbCrLf & "soll der Score trotzdem bestehen bleiben?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Critical)
        If antwort = MsgBoxResult.No Or antwort = MsgBoxResult.Cancel Then
            TBScoNS.Text = ""
            DGVScoreZet.Rows(ZN).Cells(2).Value = Nothing
            TBScoNS.Focus()
            Exit Sub
        Else
            DGVScoreZet.Rows(ZN).Cells(2).Value = TBScoNS.Text
            TBScoNS.Focus()
        End If

KEINEWARNUNG:
        ' In VB an empty string equals Nothing, so an empty label stops here, after the score has
        ' already been written to the grid.
        If lblBoardNr.Text = Nothing Then
            MsgBox("Es ist kein Board offen", MsgBoxStyle.Critical)
            Exit Sub
        End If

        DasBoardJeNachVollzEinfaerben()

        ' Each row but the last is scanned. The first empty score cell sends control to
        ' EingabeZeileÜberprüfen and skips the board scoring.
        For i = 0 To DGVScoreZet.RowCount - 2
            If DGVScoreZet.Rows(i).Cells(2).Value = Nothing Then
                EingabeZeileÜberprüfen()
                TBScoNS.Focus()
                GoTo SIEGERLISTE
            End If
        Next

        ' This is reached only when every scanned row has a score. SichBo gets the board number
        ' before BoardGemNrSichern is called.
        Boardscoren()
        SichBo = lblBoardNr.Text
        BoardGemNrSichern()

SIEGERLISTE:
        ' Both the complete and the incomplete path arrive here, so the winner list is rebuilt and
        ' then sorted after each entry that passes the board check.
        SiegerlisteMitFertigenBoardsErstellen()
        SiegerlisteSortMitRang()

    End Sub
End Class
