' Opens a board on the scoring form: a board button click saves the score sheet shown so far,
' loads the chosen board, colours its button by how far it is filled, colours the pair columns by
' vulnerability and puts the cursor on the next row to enter. The steps share form-level state:
' SichBo names the board being saved or loaded, BoFarb holds the open board number for the button
' colouring, and Nrx passes it to the vulnerability table. A separate routine fills columns 10 to
' 13 of the ranking grid from a per-tournament binary file.
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Color
Imports System.Drawing.Font

Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    Sub SiegerlisteSpaltenAuslesen()
        Try
            Dim Ind, AnzZeil As Integer
            ' The file holds an Int32 record count followed by five BinaryReader strings per
            ' record, with "leer" standing for an empty value. Any exception, such as a missing
            ' file, is swallowed, and rows updated before it keep their new values.
            st = New FileStream(LW & "Alles Bridge 2.0" & "\Turnier\" & Turnam & "\SpaltSiegerlist.bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            AnzZeil = Br.ReadInt32
            For z = 0 To AnzZeil - 1
                Dim Werte(4) As String
                Werte(0) = Br.ReadString
                Werte(1) = Br.ReadString
                Werte(2) = Br.ReadString
                Werte(3) = Br.ReadString
                Werte(4) = Br.ReadString
                If Werte(0) = "leer" Then Werte(0) = Nothing
                If Werte(1) = "leer" Then Werte(1) = Nothing
                If Werte(2) = "leer" Then Werte(2) = Nothing
                If Werte(3) = "leer" Then Werte(3) = Nothing
                If Werte(4) = "leer" Then Werte(4) = Nothing
                ' Each record is matched on column 1 of every ranking row; every matching row gets
                ' the four values, and a record that matches no row is skipped.
                For x = 0 To DGVSiegliste.RowCount - 1
                    If DGVSiegliste.Rows(x).Cells(1).Value = Werte(0) Then
                        DGVSiegliste.Rows(x).Cells(10).Value = Werte(1)
                        DGVSiegliste.Rows(x).Cells(11).Value = Werte(2)
                        DGVSiegliste.Rows(x).Cells(12).Value = Werte(3)
                        DGVSiegliste.Rows(x).Cells(13).Value = Werte(4)
                    End If
                Next
            Next
            Br.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Empties the score grid after ending its cell edit: a finished board opened again leaves a cell in
    ''' edit, and Mono then fails to clear the rows of the shown grid.
    ''' </summary>
    Sub ScoreZettelLeeren()
        DGVScoreZet.CancelEdit()
        DGVScoreZet.Rows.Clear()
    End Sub

    Sub Button_click(sender As Object, e As System.EventArgs)
        BoNr.Text = sender.Text
        ' The grid keeps a final placeholder row, so more than one row means a board is loaded.
        ' Its number is still in lblBoardNr and goes to SichBo before the save, because the label
        ' is overwritten right after.
        If DGVScoreZet.RowCount > 1 Then
            ' es paar Nummern sind vorhanden
            SichBo = lblBoardNr.Text
            BoardGemNrSichern()
        End If
        ScoreZettelLeeren()
        lblBoardNr.Text = BoNr.Text
        lblBoNrEing.Text = BoNr.Text
        SichBo = BoNr.Text
        BoardEinlesen()
        ' The placeholder row is shrunk to one pixel; the row loops below stop at RowCount - 2 to
        ' leave it out.
        DGVScoreZet.Rows(DGVScoreZet.RowCount - 1).Height = 1
        BoFarb = lblBoardNr.Text
        If lblBoardNr.Text = Nothing Then MsgBox("Es ist kein Board offen", vbCritical) : Exit Sub
        DasBoardJeNachVollzEinfaerben()
        ' Nrx must be set here, before Gefahrenlagen reads it.
        Nrx = BoFarb
        Gefahrenlagen()
        EingabeZeileÜberprüfen()
        BtmBoAbLeg.BackColor = LightSkyBlue
        BtmBoAbLeg.ForeColor = Black
        TBScoNS.Focus()
    End Sub
    Sub Gefahrenlagen()
        Dim BoNr As Integer
        Dim FaNSNur, FaOWNur, VaNSNur, VaOWNur As Drawing.Color
        ' Board numbers fold into 1 to 16, e.g. board 20 becomes 4, so both columns turn red.
        ' Numbers outside 1 to 80 leave BoNr at 0, no branch matches, and the colours stay
        ' Color.Empty.
        If Nrx >= 1 And Nrx <= 16 Then BoNr = Nrx
        If Nrx >= 17 And Nrx <= 32 Then BoNr = Nrx - 16
        If Nrx >= 33 And Nrx <= 48 Then BoNr = Nrx - 32
        If Nrx >= 49 And Nrx <= 64 Then BoNr = Nrx - 48
        If Nrx >= 65 And Nrx <= 80 Then BoNr = Nrx - 64
        ' The table follows the standard 16-board duplicate bridge vulnerability cycle, with red
        ' and white text marking the vulnerable side; column 1 holds North-South, column 3
        ' East-West.
        If BoNr = 1 Then
            FaNSNur = Drawing.Color.White : VaNSNur = Black : FaOWNur = Drawing.Color.White : VaOWNur = Black
        ElseIf BoNr = 2 Then
            FaNSNur = Drawing.Color.Red : VaNSNur = White : FaOWNur = Drawing.Color.White : VaOWNur = Black
        ElseIf BoNr = 3 Then
            FaNSNur = Drawing.Color.White : VaNSNur = Black : FaOWNur = Drawing.Color.Red : VaOWNur = White
        ElseIf BoNr = 4 Then
            FaNSNur = Drawing.Color.Red : VaNSNur = White : FaOWNur = Drawing.Color.Red : VaOWNur = White
        ElseIf BoNr = 5 Then
            FaNSNur = Drawing.Color.Red : VaNSNur = White : FaOWNur = Drawing.Color.White : VaOWNur = Black
        ElseIf BoNr = 6 Then
            FaNSNur = Drawing.Color.White : VaNSNur = Black : FaOWNur = Drawing.Color.Red : VaOWNur = White
        ElseIf BoNr = 7 Then
            FaNSNur = Drawing.Color.Red : VaNSNur = White : FaOWNur = Drawing.Color.Red : VaOWNur = White
        ElseIf BoNr = 8 Then
            FaNSNur = Drawing.Color.White : VaNSNur = Black : FaOWNur = Drawing.Color.White : VaOWNur = Black
        ElseIf BoNr = 9 Then
            FaNSNur = Drawing.Color.White : VaNSNur = Black : FaOWNur = Drawing.Color.Red : VaOWNur = White
        ElseIf BoNr = 10 Then
            FaNSNur = Drawing.Color.Red : VaNSNur = White : FaOWNur = Drawing.Color.Red : VaOWNur = White
        ElseIf BoNr = 11 Then
            FaNSNur = Drawing.Color.White : VaNSNur = Black : FaOWNur = Drawing.Color.White : VaOWNur = Black
        ElseIf BoNr = 12 Then
            FaNSNur = Drawing.Color.Red : VaNSNur = White : FaOWNur = Drawing.Color.White : VaOWNur = Black
        ElseIf BoNr = 13 Then
            FaNSNur = Drawing.Color.Red : VaNSNur = White : FaOWNur = Drawing.Color.Red : VaOWNur = White
        ElseIf BoNr = 14 Then
            FaNSNur = Drawing.Color.White : VaNSNur = Black : FaOWNur = Drawing.Color.White : VaOWNur = Black
        ElseIf BoNr = 15 Then
            FaNSNur = Drawing.Color.Red : VaNSNur = White : FaOWNur = Drawing.Color.White : VaOWNur = Black
        ElseIf BoNr = 16 Then
            FaNSNur = Drawing.Color.White : VaNSNur = Black : FaOWNur = Drawing.Color.Red : VaOWNur = White
        End If
        ' Column default styles are set, so every pass writes the same values; an empty grid
        ' leaves the styles unchanged.
        For x = 0 To DGVScoreZet.RowCount - 1
            DGVScoreZet.Columns(1).DefaultCellStyle.BackColor = FaNSNur
            DGVScoreZet.Columns(1).DefaultCellStyle.ForeColor = VaNSNur
            DGVScoreZet.Columns(3).DefaultCellStyle.BackColor = FaOWNur
            DGVScoreZet.Columns(3).DefaultCellStyle.ForeColor = VaOWNur
        Next
    End Sub
    Sub EingabeZeileÜberprüfen()
        Dim x, y As Integer
        ' Rows with "Paar fehlt" or a score are passed over; the first row with an empty score
        ' jumps to LeereZeile with x still pointing at it.
        For x = 0 To DGVScoreZet.RowCount - 2
            'Fehlenden klammern
            If InStr(DGVScoreZet.Rows(x).Cells(2).Value, "Paar fehlt") Then
                DGVScoreZet.Rows(x).Selected = False
            ElseIf DGVScoreZet.Rows(x).Cells(2).Value <> Nothing Then
            ElseIf DGVScoreZet.Rows(x).Cells(2).Value = Nothing Then
                GoTo LeereZeile
            End If
        Next
        ' Reached only when every real row is filled; the last real row is then selected with a
        ' beep.
        x = DGVScoreZet.RowCount - 2
        Beep()
        DGVScoreZet.Rows(x).Selected = True
        TBPNS.Text = DGVScoreZet.Rows(x).Cells(1).Value
        TBPOW.Text = DGVScoreZet.Rows(x).Cells(3).Value
        TBScoNS.Text = DGVScoreZet.Rows(x).Cells(2).Value
        lblZeilNr.Text = x + 1
        ZN = x
        TBScoNS.Focus()
        Exit Sub
LeereZeile:
        ' Rows above the found one are deselected, then it is selected and loaded. Example: scores
        ' "420", "Paar fehlt", empty gives x = 2, rows 0 and 1 deselected, row 2 selected,
        ' lblZeilNr shows 3, ZN = 2.
        For y = 0 To DGVScoreZet.RowCount - 2
            If x = y Then
                lblZeilNr.Text = y + 1
                TBPNS.Text = DGVScoreZet.Rows(y).Cells(1).Value
                TBPOW.Text = DGVScoreZet.Rows(y).Cells(3).Value
                TBScoNS.Text = DGVScoreZet.Rows(y).Cells(2).Value
                DGVScoreZet.Rows(y).Selected = True
                TBScoNS.Focus()
                ZN = y
                Exit Sub
            End If
            DGVScoreZet.Rows(y).Selected = False
        Next
    End Sub


    Sub DasBoardJeNachVollzEinfaerben()
        Dim FehSum As Integer
        Dim NS As Integer
        FehSum = 0
        NS = 0
        ' Only an exact "Paar fehlt" counts as missing here, unlike the InStr test above; empty or
        ' "leer" rows are ignored and anything else counts as scored.
        For Fe = 0 To DGVScoreZet.RowCount - 2
            If CStr(DGVScoreZet.Rows(Fe).Cells(2).Value) = "Paar fehlt" Then
                FehSum = FehSum + 1
            ElseIf CStr(DGVScoreZet.Rows(Fe).Cells(2).Value) = Nothing Or CStr(DGVScoreZet.Rows(Fe).Cells(2).Value) = "leer" Then
                GoTo NächsteZeil
            Else
                NS = NS + 1
            End If
NächsteZeil:
        Next
        ' And binds tighter than Or, so the board is orange when nothing is entered, or when one
        ' row is entered and frmPaarturnier.TBFehlPaar has text. Board n's button is
        ' PanBoards.Controls(n - 1).
        If NS + FehSum = 0 Or NS + FehSum = 1 And frmPaarturnier.TBFehlPaar.Text <> Nothing Then
            PanBoards.Controls(CInt(BoFarb - 1)).BackColor = DarkOrange
            For x = 0 To DGVSiegliste.RowCount - 1
                DGVSiegliste.Rows(x).Cells(6).Value = Nothing : DGVSiegliste.Rows(x).Cells(7).Value = Nothing
            Next
        ElseIf NS > 0 And NS + FehSum < DGVScoreZet.RowCount - 1 Then
            PanBoards.Controls(CInt(BoFarb - 1)).BackColor = LightSkyBlue
            For x = 0 To DGVSiegliste.RowCount - 1
                DGVSiegliste.Rows(x).Cells(6).Value = Nothing : DGVSiegliste.Rows(x).Cells(7).Value = Nothing
            Next


        Else
            PanBoards.Controls(CInt(BoFarb - 1)).BackColor = White
        End If
    End Sub

End Class
