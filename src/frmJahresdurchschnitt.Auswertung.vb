' Builds and keeps two yearly rankings in grids. DGVMitGliNam holds one row per member under a
' date row, with event results from column 6, the average in column 4 and the event count in
' column 5. DGVPlätze holds event dates from column 4 and a count of them in column 3. Both grids
' are ranked with shared places for ties and saved per year as binary files through the shared
' fields st and Bw. Menu handlers list, open and delete the saved files, filter members by a
' minimum number of events into DGVLimit, and delete one event from both grids before saving
' again.
Imports System.IO
Partial Public Class frmJahresdurchschnitt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works on every row except the last, which stays as a trailing empty row. Tied counts share a
    ''' place: counts 5, 3, 3, 1 give the places "1.", "2.", "2.", "4.".
    ''' </summary>
    Public Sub SiegeZaehlenUndEintragen()
        Dim am, bm As Integer

        For am = 0 To DGVPlätze.RowCount - 2
            ' Column 3 is set back to zero first, so each call counts from scratch rather than
            ' adding to an earlier count.
            DGVPlätze.Rows(am).Cells(3).Value = 0
            For bm = 4 To DGVPlätze.Columns.Count - 1
                If DGVPlätze.Rows(am).Cells(bm).Value <> Nothing Then DGVPlätze.Rows(am).Cells(3).Value += 1
            Next
        Next
        ' The sort has to come before the numbering, because the places are taken from row order.
        DGVPlätze.Sort(DGVPlätze.Columns(3), System.ComponentModel.ListSortDirection.Descending)
        For am = 0 To DGVPlätze.RowCount - 2
            DGVPlätze.Rows(am).Cells(0).Value = CStr(am + 1) & "."
            If am > 0 Then
                ' Rows with the same count as the row above take that row's place label instead of
                ' their own position.
                If DGVPlätze.Rows(am).Cells(3).Value = DGVPlätze.Rows(am - 1).Cells(3).Value Then DGVPlätze.Rows(am).Cells(0).Value = DGVPlätze.Rows(am - 1).Cells(0).Value
            End If
            DGVPlätze.Rows(am).Selected = False
        Next
        ' The trailing row is shrunk to one pixel so it hardly shows under the ranking.
        DGVPlätze.Rows(DGVPlätze.RowCount - 1).Height = 1
    End Sub

    ''' <summary>
    ''' Row 0 holds the event dates, so the main loop starts at row 1. Each member's results in
    ''' columns 6 and up are summed and counted, then divided and rounded: 52.5 and 61.0 give 113.5
    ''' / 2 = 56.75.
    ''' </summary>
    Public Sub DurchschnittErmitteln()
        Dim am, bm As Integer

        ' am is still 0 here, so this resets the count cell of the date row.
        DGVMitGliNam.Rows(am).Cells(5).Value = 0
        For am = 1 To DGVMitGliNam.RowCount - 1
            DGVMitGliNam.Rows(am).Cells(5).Value = 0
            ' The average cell is emptied so the following additions build a fresh sum.
            DGVMitGliNam.Rows(am).Cells(4).Value = Nothing
            For bm = 6 To DGVMitGliNam.Columns.Count - 1
                ' An empty cell means the member did not play that event, so it adds nothing to
                ' the sum or the count.
                If DGVMitGliNam.Rows(am).Cells(bm).Value = Nothing Then Continue For
                DGVMitGliNam.Rows(am).Cells(4).Value += CDbl(DGVMitGliNam.Rows(am).Cells(bm).Value) : DGVMitGliNam.Rows(am).Cells(5).Value += 1
            Next
            DGVMitGliNam.Rows(am).Cells(4).Value = Math.Round(DGVMitGliNam.Rows(am).Cells(4).Value / DGVMitGliNam.Rows(am).Cells(5).Value, 2)
        Next
    End Sub

    Public Sub ProzentlisteSichern()

        ' Writes the year text, the row and column counts each reduced by one, and then every cell
        ' row by row with "leer" in place of empty cells. A reader must therefore read one row and
        ' one column more than the stored numbers.
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Prozent" & TBJahr.Text & ".bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        Bw.Write(TBJahr.Text)
        Bw.Write(DGVMitGliNam.RowCount - 1)
        Bw.Write(DGVMitGliNam.Columns.Count - 1)
        For x = 0 To DGVMitGliNam.RowCount - 1
            For y = 0 To DGVMitGliNam.Columns.Count - 1
                pruf = DGVMitGliNam.Rows(x).Cells(y).Value
                If pruf = Nothing Then pruf = "leer"
                Bw.Write(pruf)
            Next
        Next
        ' Closing the writer also closes the stream it wraps.
        Bw.Close()
    End Sub

    Public Sub PlaetzelisteSichern()
        ' Same layout as the percentage file, but with the prefix "Platz". Both files share the
        ' suffix after their prefix, which is how the open and delete handlers find the matching
        ' file.
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Platz" & TBJahr.Text & ".bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        Bw.Write(TBJahr.Text)
        Bw.Write(DGVPlätze.RowCount - 1)
        Bw.Write(DGVPlätze.Columns.Count - 1)
        For x = 0 To DGVPlätze.RowCount - 1
            For y = 0 To DGVPlätze.Columns.Count - 1
                pruf = DGVPlätze.Rows(x).Cells(y).Value
                If pruf = Nothing Then pruf = "leer"
                Bw.Write(pruf)
            Next
        Next
        Bw.Close()
    End Sub

    ''' <summary>
    ''' Switches to the place view and hides the filtered view and its input.
    ''' </summary>
    Private Sub BtmPlaeAns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmPlaeAns.Click
        DGVMitGliNam.Visible = False
        DGVPlätze.Visible = True
        DGVLimit.Visible = False
        BtmPlaeAns.Visible = False
        BtmProzAns.Visible = True
        lblMinTur.Visible = False
        TBMinTur.Visible = False
    End Sub

    Private Sub BtmProzAns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmProzAns.Click
        DGVMitGliNam.Visible = True
        DGVPlätze.Visible = False
        DGVLimit.Visible = False
        BtmPlaeAns.Visible = True
        BtmProzAns.Visible = False
        lblMinTur.Visible = False
        TBMinTur.Visible = False
    End Sub

    ''' <summary>
    ''' Only shows the input box; the filtering itself runs when Enter is pressed in TBMinTur.
    ''' </summary>
    Private Sub FilterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterToolStripMenuItem.Click
        DGVMitGliNam.Visible = True
        DGVPlätze.Visible = False
        DGVLimit.Visible = False
        lblMinTur.Visible = True
        TBMinTur.Visible = True
        TBMinTur.Focus()
    End Sub

    Private Sub TBMinTur_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBMinTur.KeyDown
        Dim zm, am, bm, cm, dm, em As Integer
        If e.KeyCode = Keys.Enter Then
            If TBMinTur.Text = "" Then
                MsgBox("Bitte geben Sie eine Turniermindestzahl ein", MsgBoxStyle.Critical)
                TBMinTur.Focus()
                Exit Sub
            End If
            If IsNumeric(TBMinTur.Text) Then
                ' The allowed range is the number of event columns. With 10 columns, 4 events
                ' remain after the six fixed columns, so 1 to 4 is accepted.
                If CInt(TBMinTur.Text) < 1 Or CInt(TBMinTur.Text) > DGVMitGliNam.Columns.Count - 6 Then
                    MsgBox("Bitte geben Sie eine Zahl zwischen 1 und " & DGVMitGliNam.ColumnCount - 6 & " ein.", MsgBoxStyle.Critical)
                    TBMinTur.Focus()
                    Exit Sub
                End If
            End If
            ' Runs after the range check, which is skipped for text that is not numeric.
            If Not IsNumeric(TBMinTur.Text) Then
                MsgBox("Es sind nur Zahlen zulässig", MsgBoxStyle.Critical)
                TBMinTur.Focus()
                Exit Sub
            End If
            ' Keeps columns 0 to 4 and rebuilds the rest, so the filter grid gets the same column
            ' count as the percentage grid.
            If DGVLimit.Columns.Count - 1 > 4 Then
                ' Removes columns from the right until columns 0 to 4 remain.
                For zm = DGVLimit.ColumnCount - 1 To 5 Step -1
                    DGVLimit.Columns.RemoveAt(DGVLimit.ColumnCount - 1)
                Next
            End If
            DGVLimit.Rows.Clear()
            ' am is the last column index of the percentage grid. Column 5 and one column per
            ' event from 6 to am are added, so both grids end with am + 1 columns.
            am = DGVMitGliNam.ColumnCount - 1
            DGVLimit.Columns.Add("", "Anz Tur- niere")
            DGVLimit.Columns(DGVLimit.ColumnCount - 1).Width = 38
            DGVLimit.Columns(DGVLimit.ColumnCount - 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DGVLimit.Columns(DGVLimit.ColumnCount - 1).SortMode = DataGridViewColumnSortMode.NotSortable
            For bm = 6 To am
                DGVLimit.Columns.Add("", "Datum")
                DGVLimit.Columns(DGVLimit.ColumnCount - 1).Width = 38
                DGVLimit.Columns(DGVLimit.ColumnCount - 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DGVLimit.Columns(DGVLimit.ColumnCount - 1).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            DGVLimit.Rows.Add()
            ' Copies the date row whole, so the column headings of the filtered view show the same
            ' events.
            For cm = 0 To am
                DGVLimit.Rows(0).Cells(cm).Value = DGVMitGliNam.Rows(0).Cells(cm).Value
            Next
            For dm = 1 To DGVMitGliNam.RowCount - 1
                ' Keeps only members whose event count reaches the minimum. With a minimum of 3, a
                ' member with 2 results is left out.
                If DGVMitGliNam.Rows(dm).Cells(5).Value < CInt(TBMinTur.Text) Then Continue For
                DGVLimit.Rows.Add()
                For em = 1 To am
                    ' The row just added sits just above the trailing new row, hence RowCount - 2.
                    ' Column 0 is skipped because the places are renumbered below.
                    DGVLimit.Rows(DGVLimit.RowCount - 2).Cells(em).Value = DGVMitGliNam.Rows(dm).Cells(em).Value
                Next
            Next
            ' Rows keep the order of the percentage grid, so the places follow the averages in
            ' column 4. Equal averages share a place.
            For dm = 1 To DGVLimit.RowCount - 1
                DGVLimit.Rows(dm).Cells(0).Value = CStr(dm) & "."
                If dm > 1 Then If DGVLimit.Rows(dm).Cells(4).Value = DGVLimit.Rows(dm - 1).Cells(4).Value Then DGVLimit.Rows(dm).Cells(0).Value = DGVLimit.Rows(dm - 1).Cells(0).Value
            Next
            DGVLimit.Rows(DGVLimit.RowCount - 1).Height = 1
            DGVMitGliNam.Visible = False
            DGVPlätze.Visible = False
            ' Marks the average and count columns.
            DGVLimit.Columns(4).DefaultCellStyle.BackColor = Color.Azure
            DGVLimit.Columns(5).DefaultCellStyle.BackColor = Color.LightYellow
            DGVLimit.Visible = True
        End If
    End Sub

    Private Sub DGVMitGliNam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGVMitGliNam.Click
        ' X is the clicked column and Y the clicked row.
        Dim am As Integer = DGVMitGliNam.CurrentCellAddress.X
        Dim bm As Integer = DGVMitGliNam.CurrentCellAddress.Y
        Dim cm, dm As Integer

        ' A click on the top row (the event dates) in column 6 or later offers to delete that
        ' event.
        If bm = 0 And am >= 6 Then
            pruf1 = DGVMitGliNam.Rows(0).Cells(am).Value
            antwort = MsgBox("Soll das Turnier vom " & pruf1 & " gelöscht werden", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore)
            ' Only No or Cancel stop the deletion; any other answer goes on to remove the event.
            If (antwort = MsgBoxResult.No Or antwort = MsgBoxResult.Cancel) Then Exit Sub
            DGVMitGliNam.Columns.Remove(DGVMitGliNam.Columns(am))
            ' Recomputes the averages without the removed column. Members whose only result was in
            ' that event end with a count of 0 and are removed next.
            DurchschnittErmitteln()
            ' Runs backwards so that removing a row does not shift rows that are still to be
            ' checked. Row 0 and the last row are left alone.
            For am = DGVMitGliNam.RowCount - 2 To 1 Step -1
                If DGVMitGliNam.Rows(am).Cells(5).Value = 0 Then DGVMitGliNam.Rows.Remove(DGVMitGliNam.Rows(am))
            Next
            ' The date row gets 99.99 so that it stays at the top of the descending sort while the
            ' averages are below that value. It is cleared again after the sort.
            DGVMitGliNam.Rows(0).Cells(4).Value = 99.99
            DGVMitGliNam.Sort(New ZahlenspalteAbsteigend(4))
            DGVMitGliNam.Rows(0).Cells(4).Value = Nothing
            DGVMitGliNam.Rows(0).Cells(5).Value = Nothing
            For am = 1 To DGVMitGliNam.RowCount - 1
                DGVMitGliNam.Rows(am).Cells(0).Value = CStr(am) & "."
                If am > 1 Then If DGVMitGliNam.Rows(am).Cells(4).Value = DGVMitGliNam.Rows(am - 1).Cells(4).Value Then DGVMitGliNam.Rows(am).Cells(0).Value = DGVMitGliNam.Rows(am - 1).Cells(0).Value
            Next
            ' Saves the percentage grid before the place grid is changed.
            ProzentlisteSichern()
            For dm = 4 To DGVPlätze.Columns.Count - 1
                For cm = 0 To DGVPlätze.RowCount - 1
                    ' Place cells hold event dates, so every cell equal to the deleted event's
                    ' date is emptied, in all rows.
                    If DGVPlätze.Rows(cm).Cells(dm).Value = pruf1 Then DGVPlätze.Rows(cm).Cells(dm).Value = Nothing
                Next
            Next
            ' Then, from right to left, each event column with no value left is removed. The jump
            ' skips the removal as soon as one filled cell is found.
            For dm = DGVPlätze.Columns.Count - 1 To 4 Step -1
                For cm = DGVPlätze.RowCount - 2 To 0 Step -1
                    If DGVPlätze.Rows(cm).Cells(dm).Value <> Nothing Then GoTo NaechsteSpalte
                Next
                DGVPlätze.Columns.Remove(DGVPlätze.Columns(dm))
NaechsteSpalte:
            Next
            SiegeZaehlenUndEintragen()
            ' After the recount, members with no counted event left are removed, again working
            ' backwards.
            For am = DGVPlätze.RowCount - 2 To 0 Step -1
                If DGVPlätze.Rows(am).Cells(3).Value = 0 Or DGVPlätze.Rows(am).Cells(3).Value = Nothing Then DGVPlätze.Rows.Remove(DGVPlätze.Rows(am))
            Next
            PlaetzelisteSichern()
        End If
    End Sub

    ''' <summary>
    ''' Empties both grids and the year box, then puts focus on the year box for a new year.
    ''' </summary>
    Private Sub NeueJahreslisteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeueJahreslisteToolStripMenuItem.Click
        TBJahr.Text = ""
        ProzentelisteLeeren()
        PlaetzelisteLeeren()

        TBJahr.Text = Nothing
        TBJahr.Focus()
    End Sub

    ''' <summary>Keeps the fixed columns 0 to 5 of the percentage grid and removes its event columns and rows.</summary>
    Sub ProzentelisteLeeren()
        If DGVMitGliNam.ColumnCount > 5 Then
            ' Columns are removed from the right so that the indices still to be visited stay
            ' valid.
            For xm = DGVMitGliNam.ColumnCount - 1 To 6 Step -1
                DGVMitGliNam.Columns.Remove(DGVMitGliNam.Columns(xm))
            Next
        End If
        DGVMitGliNam.Rows.Clear()
    End Sub

    ''' <summary>Keeps the fixed columns 0 to 3 of the place grid and removes its event columns and rows.</summary>
    Sub PlaetzelisteLeeren()
        If DGVPlätze.ColumnCount > 4 Then
            For am = DGVPlätze.ColumnCount - 1 To 4 Step -1
                DGVPlätze.Columns.Remove(DGVPlätze.Columns(am))
            Next
        End If
        DGVPlätze.Rows.Clear()
    End Sub

    Private Sub VorhandeneListeÖffnenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VorhandeneListeÖffnenToolStripMenuItem.Click
        LiBoVorhList.Items.Clear()
        ' Only files starting with "Prozent" are offered. The place files are found from them.
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\")
        If Diro.Exists = False Then Exit Sub
        Dim Dat As FileInfo
        Dim xm As Integer
        Dim datei As FileInfo() = Diro.GetFiles
        For xm = 0 To datei.Length - 1
            Dat = datei(xm)
            If Dat.Name.StartsWith("Prozent") Then LiBoVorhList.Items.Add(Dat.Name)
        Next
        ' Allows 15 pixels per entry, limited to 80..600: three files give 45, which is raised to
        ' 80.
        LiBoVorhList.Height = LiBoVorhList.Items.Count * 15
        If LiBoVorhList.Height < 80 Then LiBoVorhList.Height = 80
        If LiBoVorhList.Height > 600 Then LiBoVorhList.Height = 600
        LiBoVorhList.Visible = True
        ' Hides the delete list so that only one picker is shown at a time.
        LiBoLoeList.Visible = False
    End Sub

    Private Sub LiBoVorhList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiBoVorhList.Click
        ' A click with nothing selected just closes the list.
        If LiBoVorhList.SelectedIndex < 0 Then
            LiBoVorhList.Visible = False
            Exit Sub
        End If

        ProzentelisteLeeren()
        PlaetzelisteLeeren()

        DGVMitGliNam.Visible = False
        ' Mid from position 8 drops the seven-character "Prozent" prefix, leaving the year and
        ' extension. The year box takes the first four characters of that.
        pruf = Mid(LiBoVorhList.SelectedItem, 8)
        TBJahr.Text = Mid(pruf, 1, 4)
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Prozent" & pruf)
        ' Each file is loaded only if it exists, so a year with just one of the two files still
        ' opens.
        If Dat.Exists Then ProzentelisteEinlesen()
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Platz" & pruf)
        If Dat.Exists Then PlaetzelisteEinlesen()
        ListeDerTurniereErstellenUndEinblenden()
        If DGVMitGliNam.Columns.Count > 5 Then
            BtmPlaeAns.Visible = True
            BtmProzAns.Visible = False
        End If
        ' Aktuell.bri stores only the year text of the list that was opened.
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Aktuell.bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        Bw.Write(TBJahr.Text)
        Bw.Close()
        LiBoVorhList.Visible = False
        DGVMitGliNam.Visible = True
    End Sub

    Private Sub EineStatistikLöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EineStatistikLöschenToolStripMenuItem.Click
        LiBoLoeList.Items.Clear()
        ' Builds the delete picker the same way as the open picker, with the same height rule.
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\")
        If Diro.Exists = False Then Exit Sub
        Dim Dat As FileInfo
        Dim am As Integer
        Dim datei As FileInfo() = Diro.GetFiles
        For am = 0 To datei.Length - 1
            Dat = datei(am)
            If Dat.Name.StartsWith("Prozent") Then LiBoLoeList.Items.Add(Dat.Name)
        Next
        LiBoLoeList.Height = LiBoLoeList.Items.Count * 15
        If LiBoLoeList.Height < 80 Then LiBoLoeList.Height = 80
        If LiBoLoeList.Height > 600 Then LiBoLoeList.Height = 600
        LiBoLoeList.Visible = True
        LiBoVorhList.Visible = False
    End Sub

    Private Sub LiBoLoeList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiBoLoeList.Click
        If LiBoLoeList.SelectedIndex < 0 Then
            LiBoLoeList.Visible = False
            Exit Sub
        End If
        LiBoLoeList.Visible = False
        antwort = MsgBox("Soll die %-Liste > " & LiBoLoeList.SelectedItem & " < wirklich gelöscht werden?", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore)
        If antwort = MsgBoxResult.No Or antwort = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        ' Only a Yes answer deletes the files. File.Delete throws no error when a file does not
        ' exist, so a missing place file is passed over.
        If antwort = MsgBoxResult.Yes Then
            File.Delete(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\" & LiBoLoeList.SelectedItem)
            ' The place file name is the selected name with "Prozent" replaced by "Platz", using
            ' the shared suffix.
            File.Delete(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Platz" & Mid(LiBoLoeList.SelectedItem, 8))
        End If
        MsgBox("Die Jahresliste > " & LiBoLoeList.SelectedItem & " < wurde gelöscht")
    End Sub

End Class
