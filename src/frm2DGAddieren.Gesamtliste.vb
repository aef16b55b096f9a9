Partial Public Class frm2DGAddieren
    Inherits System.Windows.Forms.Form

    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub SchließenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Btmzurück_Click(sender As Object, e As EventArgs) Handles Btmzurück.Click
        Me.Close()
    End Sub

    Private Sub ClubpunkteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClubpunkteToolStripMenuItem.Click
        frmClubpunktsammler.Show()
    End Sub

    Private Sub HilfeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HilfeToolStripMenuItem1.Click
        lblHilfe.Visible = True
    End Sub

    Private Sub lblHilfe_Click(sender As Object, e As EventArgs) Handles lblHilfe.Click
        lblHilfe.Visible = False
    End Sub

    ''' <summary>
    ''' Lists the tournaments (folders under Turnier) in both list boxes.
    ''' </summary>
    Private Sub frm2DGAddieren_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every path in this window is built as LW & "Alles Bridge 2.0\...", with no separator
        ' added, so LW must already end with one.
        LW = frmStart.LW
        Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier")
        LiBoTurn1.Items.Clear()
        LiBoTur2.Items.Clear()
        ' Each subfolder of Turnier counts as one tournament, and both list boxes get the same
        ' names so either session can be any tournament.
        For Each Tur As IO.DirectoryInfo In Diro.GetDirectories()
            LiBoTurn1.Items.Add(Tur.Name)
            LiBoTur2.Items.Add(Tur.Name)
        Next
        ' Setting Sorted after the items are added still sorts them alphabetically.
        LiBoTurn1.Sorted = True
        LiBoTur2.Sorted = True
        LiBoTurn1.Visible = True
        LiBoTur2.Visible = True
    End Sub

    Private Sub LiBoTurn1_Click(sender As Object, e As EventArgs) Handles LiBoTurn1.Click
        ' A click on the empty area of the list leaves nothing selected, and without this guard
        ' SiegerlisteEinlesen would open a path with an empty tournament name.
        If LiBoTurn1.SelectedItem = Nothing Then Exit Sub
        ' The returned mark is (results per board - 1) x boards, e.g. 5 results and 24 boards give
        ' 96. Proz501 gets a fresh copy, and the grid is reread, so picking a tournament again
        ' drops any earlier weighting of this session.
        Proz501neu = SiegerlisteEinlesen(LW, LiBoTurn1, DGV1Duga, lblList1Info, lbl50Pro1)
        Proz501 = Proz501neu
    End Sub

    Private Sub LiBoTur2_Click(sender As Object, e As EventArgs) Handles LiBoTur2.Click
        If LiBoTur2.SelectedItem = Nothing Then Exit Sub
        proz502neu = SiegerlisteEinlesen(LW, LiBoTur2, DGV2Duga, lblList2Info, lbl50Pro2)
        Proz502 = proz502neu
    End Sub

    ''' <summary>
    ''' Only shows the list again; the loaded grid stays until another tournament is clicked.
    ''' </summary>
    Private Sub ListeNeuAufrufenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListeNeuAufrufenToolStripMenuItem.Click
        LiBoTurn1.Visible = True
    End Sub

    Private Sub ListeNeuAufrufenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ListeNeuAufrufenToolStripMenuItem1.Click
        LiBoTur2.Visible = True
    End Sub

    ''' <summary>
    ''' The panel takes the weight a : b for session 1; focus goes to a so typing can start at once.
    ''' </summary>
    Private Sub Btm1PktAufAb_Click(sender As Object, e As EventArgs) Handles Btm1PktAufAb.Click
        PanAufAb1.Visible = True
        TBa1Mul.Focus()
    End Sub

    Private Sub Btm2AufAb_Click(sender As Object, e As EventArgs) Handles Btm2AufAb.Click
        PanAufAb2.Visible = True
        TBa2Mul.Focus()
    End Sub

    ''' <summary>
    ''' Enter moves from a to b to the OK button, so the weighting can be entered by keyboard alone.
    ''' </summary>
    Private Sub TBa1Mul_KeyDown(sender As Object, e As KeyEventArgs) Handles TBa1Mul.KeyDown
        If e.KeyCode = Keys.Enter Then TBb1Div.Focus()
    End Sub

    Private Sub TBb1Div_KeyDown(sender As Object, e As KeyEventArgs) Handles TBb1Div.KeyDown
        If e.KeyCode = Keys.Enter Then Btmok1.Focus()
    End Sub

    Private Sub TBa2Mul_KeyDown(sender As Object, e As KeyEventArgs) Handles TBa2Mul.KeyDown
        If e.KeyCode = Keys.Enter Then TBb2Div.Focus()
    End Sub

    Private Sub TBb2Div_KeyDown(sender As Object, e As KeyEventArgs) Handles TBb2Div.KeyDown
        If e.KeyCode = Keys.Enter Then Btmok2.Focus()
    End Sub

    ''' <summary>
    ''' A weight box takes whole numbers only; anything else is refused and the box is emptied.
    ''' </summary>
    Private Sub TBMulDiv_Leave(sender As Object, e As EventArgs) Handles TBa1Mul.Leave, TBb1Div.Leave, TBa2Mul.Leave, TBb2Div.Leave
        ' An empty box is let through so the user can leave it without typing; the box gets the
        ' focus back so it cannot be skipped while it holds text.
        If sender.Text <> "" And Not IsNumeric(sender.Text) Then
            MsgBox("Bitte nur ganze Zahlen eingeben", MsgBoxStyle.Critical)
            sender.Text = ""
            sender.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Weights a session: its total points and its 50% mark times a : b.
    ''' </summary>
    Sub DurchgangGewichten(DGV As DataGridView, TBa As TextBox, TBb As TextBox, ByRef Proz50 As String, lbl50 As Label)
        ' The OrElse keeps CInt from running on text that is not numeric, and b = 0 is refused
        ' because the Decimal division below would fail.
        If Not IsNumeric(TBa.Text) Or Not IsNumeric(TBb.Text) OrElse CInt(TBb.Text) = 0 Then
            MsgBox("Bitte für a und b ganze Zahlen eingeben", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Multi = CInt(TBa.Text)
        Divi = CInt(TBb.Text)
        ' RowCount - 2 stops before the grid's empty new-row line. Column 5 holds the session
        ' points: 130 points with a : b = 3 : 2 give 195.0, and a mark of 96 becomes 144. Each OK
        ' scales the values as they stand; rereading the tournament restores them.
        For i = 0 To DGV.RowCount - 2
            DGV.Rows(i).Cells(5).Value = Math.Round(CDec(DGV.Rows(i).Cells(5).Value) * Multi / Divi, 1)
        Next
        Proz50 = Math.Round(CDec(Proz50) * Multi / Divi, 1)
        lbl50.Text = Proz50 & " Punkte = 50%"
        ' Hides the panel holding both boxes, the one shown by the Aufab button.
        TBa.Parent.Visible = False
    End Sub

    Private Sub Btmok1_Click(sender As Object, e As EventArgs) Handles Btmok1.Click
        DurchgangGewichten(DGV1Duga, TBa1Mul, TBb1Div, Proz501, lbl50Pro1)
    End Sub

    Private Sub Btmok2_Click(sender As Object, e As EventArgs) Handles Btmok2.Click
        DurchgangGewichten(DGV2Duga, TBa2Mul, TBb2Div, Proz502, lbl50Pro2)
    End Sub

    ''' <summary>
    ''' Adds both sessions by pair number into DGVGesList: points of each session, total, percentage
    ''' of the summed 50% marks, ranking (equal totals share a place) and club points.
    ''' </summary>
    Private Sub BtmGesList_Click(sender As Object, e As EventArgs) Handles BtmGesList.Click
        ' A grid with only its new-row line has no tournament loaded.
        If DGV1Duga.RowCount <= 1 Or DGV2Duga.RowCount <= 1 Then
            MsgBox("Bitte zuerst beide Turniere auswählen", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim z As Integer
        DGVGesList.Rows.Clear()
        ' Rows are matched by pair number (column 1) as text. When no row matches, the For loop
        ' leaves z one past the last row, so a new row is added, and Rows.Add returns its index.
        ' Names and columns 8 to 13 come from the first session that has the pair. Column 5 starts
        ' at 0D so both sessions can be added onto it.
        For Each DGV As DataGridView In {DGV1Duga, DGV2Duga}
            For i = 0 To DGV.RowCount - 2
                For z = 0 To DGVGesList.RowCount - 2
                    If CStr(DGVGesList.Rows(z).Cells(1).Value) = CStr(DGV.Rows(i).Cells(1).Value) Then Exit For
                Next
                If z > DGVGesList.RowCount - 2 Then
                    z = DGVGesList.Rows.Add(Nothing, DGV.Rows(i).Cells(1).Value, DGV.Rows(i).Cells(2).Value, Nothing, Nothing, 0D, Nothing, Nothing,
                                            DGV.Rows(i).Cells(8).Value, DGV.Rows(i).Cells(9).Value, DGV.Rows(i).Cells(10).Value, DGV.Rows(i).Cells(11).Value, DGV.Rows(i).Cells(12).Value, DGV.Rows(i).Cells(13).Value)
                End If
                ' A pair found in only one session keeps the other session's cell empty.
                DGVGesList.Rows(z).Cells(If(DGV Is DGV1Duga, 3, 4)).Value = CDec(DGV.Rows(i).Cells(5).Value)
                DGVGesList.Rows(z).Cells(5).Value += CDec(DGV.Rows(i).Cells(5).Value)
            Next
        Next
        ' Both marks may already be weighted. Percentage = total x 50 / sum of marks: a total of
        ' 250 against 96 + 144 = 240 gives 52.08.
        FünfzigProz = CDec(Proz501) + CDec(Proz502)
        For z = 0 To DGVGesList.RowCount - 2
            DGVGesList.Rows(z).Cells(6).Value = Math.Round(DGVGesList.Rows(z).Cells(5).Value * 50 / CDec(FünfzigProz), 2)
        Next
        lblProz50ges.Text = FünfzigProz & " Punkte = 50%"
        lblProz50ges.Visible = True

        ' Sorts highest total first; a row with an empty total goes last.
        DGVGesList.Sort(New ZahlenspalteAbsteigend(5))
        ' Equal totals share a place and the next one skips ahead: totals 250, 240, 240 and 230
        ' are ranked 1., 2., 2. and 4.
        For z = 0 To DGVGesList.RowCount - 2
            DGVGesList.Rows(z).Cells(0).Value = CStr(z + 1) & "."
            If z > 0 AndAlso DGVGesList.Rows(z - 1).Cells(5).Value = DGVGesList.Rows(z).Cells(5).Value Then
                DGVGesList.Rows(z).Cells(0).Value = DGVGesList.Rows(z - 1).Cells(0).Value
            End If
            ' Clears the selection that sorting and filling leave, so no row shows highlighted.
            DGVGesList.Rows(z).Selected = False
        Next
        bf = 1
        NurTurnierdatenAuslesen()
        If pruf3 IsNot Nothing Then CPEinfügen()
    End Sub

    Private Sub DruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DruckenToolStripMenuItem.Click
        ' Only the grid's new-row line is present, so there is nothing to print.
        If DGVGesList.RowCount <= 1 Then
            MsgBox("Die Gesamtliste ist nicht vorhanden", MsgBoxStyle.Critical)
            Exit Sub
        End If
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' e.HasMorePages is never set, so the whole list is drawn on one page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim fontB As New Font("arial", 20, FontStyle.Bold)
        Dim fontR As New Font("arial", 12, FontStyle.Regular)
        Dim fontBeNN As New Font("arial", 16, FontStyle.Bold)
        Dim x As Single = 50
        Dim y As Single = 130
        Dim stringformat As New StringFormat()
        Dim g As Graphics = e.Graphics
        ' The organiser name is the first string in Einstellungen.bri and heads the page.
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Einstellungen.bri", IO.FileMode.Open, IO.FileAccess.Read)
        Br = New IO.BinaryReader(st)
        Dim OrgNam As String = Br.ReadString
        Br.Close()

        g.DrawString(OrgNam, fontB, Brushes.Black, 155, 30)
        g.DrawString("Gesamtliste", fontBeNN, Brushes.Black, 50, 80)
        g.DrawString(lblList1Info.Text & " + " & lblList2Info.Text & "     " & lblProz50ges.Text, fontR, Brushes.Black, 50, 105)
        ' Die Spalten passen auch auf eine in Punkten gemessene Seite
        stringformat.Alignment = StringAlignment.Far
        ' With StringAlignment.Far the given x is the right edge of each column, so the headers at
        ' 300, 360 and 420 line up with the values drawn at 300 + (s - 3) x 60.
        g.DrawString("Platz P-Nr     Namen", fontR, Brushes.Black, x, y)
        For s = 0 To 4
            g.DrawString({"1. DG", "2. DG", "Ges.", "%", "CP"}(s), fontR, Brushes.Black, x + {300, 360, 420, 475, 515}(s), y, stringformat)
        Next
        ' Drawn at the same y as the headers, so the underscores underline them.
        g.DrawString("_______________________________________________________", fontR, Brushes.Black, x, y)
        For l As Integer = 0 To DGVGesList.RowCount - 2
            g.DrawString(CStr(DGVGesList.Rows(l).Cells(0).Value), fontR, Brushes.Black, x + 5, y + 30)
            g.DrawString(CStr(DGVGesList.Rows(l).Cells(1).Value), fontR, Brushes.Black, x + 45, y + 30)
            g.DrawString(CStr(DGVGesList.Rows(l).Cells(2).Value), fontR, Brushes.Black, x + 90, y + 30)
            For s = 3 To 5
                ' Cells left empty for a pair missing from one session are skipped, not printed.
                If DGVGesList.Rows(l).Cells(s).Value <> Nothing Then g.DrawString(FormatNumber(DGVGesList.Rows(l).Cells(s).Value, 1), fontR, Brushes.Black, x + 300 + (s - 3) * 60, y + 30, stringformat)
            Next
            g.DrawString(FormatNumber(DGVGesList.Rows(l).Cells(6).Value, 2), fontR, Brushes.Black, x + 475, y + 30, stringformat)
            g.DrawString(CStr(DGVGesList.Rows(l).Cells(7).Value), fontR, Brushes.Black, x + 515, y + 30, stringformat)
            y = y + 30
            ' RowCount - 1 is the number of pairs; from 30 pairs on, rows are 20 points apart
            ' instead of 30, so 30 pairs need 600 points rather than 900.
            If DGVGesList.RowCount - 1 > 29 Then
                y = y - 10
            End If
        Next
        stringformat.Dispose()
    End Sub
End Class
