Partial Public Class frmJahresdurchschnitt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the clicked tournament's Siegerliste.bri into the year's lists: a new "Datum %" column
    ''' with each player's percentage (both names of a pair, matched by Anrede and Name), and the
    ''' date in the places list for every pair ranked "1.". Both lists are then recounted, sorted
    ''' and saved.
    ''' </summary>
    Private Sub LiBoSiegL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiBoSiegL.Click
        If LiBoSiegL.SelectedIndex < 0 Then Exit Sub
        pruf = LW & "Alles Bridge 2.0\Turnier\" & LiBoSiegL.SelectedItem & "\Siegerliste.bri"
        If IO.File.Exists(pruf) = False Then
            MsgBox("Für das Turnier ist keine Siegerliste vorhanden", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The folder name "Paar 2026.03.12. - Do" gives the column date "12.03.".
        Dim Datum() As String = Split(Trim(Mid(LiBoSiegL.SelectedItem, 5)), ".")
        TBSiLiDat.Text = Datum(2) & "." & Datum(1) & "."
        lblSpaltendatum.Visible = True
        TBSiLiDat.Visible = True
        ' Row 0 holds the dates of the tournaments.
        If DGVMitGliNam.RowCount < 2 Then DGVMitGliNam.Rows.Add()
        For bm = 6 To DGVMitGliNam.ColumnCount - 1
            If DGVMitGliNam.Rows(0).Cells(bm).Value = TBSiLiDat.Text Then
                MsgBox("Das Turnier vom " & TBSiLiDat.Text & " ist bereits übernommen", MsgBoxStyle.Critical)
                Exit Sub
            End If
        Next
        ' Layout as frmScoren reads it: an Int32 row count, then 14 strings per row; the first 10
        ' (up to DBVID2) are kept.
        DGVSiegList.Rows.Clear()
        st = New IO.FileStream(pruf, IO.FileMode.Open, IO.FileAccess.Read)
        Br = New IO.BinaryReader(st)
        Dim Anz = Br.ReadInt32()
        For i = 0 To Anz - 1
            DGVSiegList.Rows.Add()
            For j = 0 To 13
                pruf = Br.ReadString()
                If pruf <> "leer" And j < 10 Then DGVSiegList.Rows(i).Cells(j).Value = pruf
            Next j
        Next i
        Br.Close()
        DGVMitGliNam.Columns.Add("", "Datum %")
        DGVMitGliNam.Columns(DGVMitGliNam.ColumnCount - 1).Width = 38
        DGVMitGliNam.Columns(DGVMitGliNam.ColumnCount - 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVMitGliNam.Columns(DGVMitGliNam.ColumnCount - 1).SortMode = DataGridViewColumnSortMode.NotSortable
        Dim sp As Integer = DGVMitGliNam.ColumnCount - 1
        DGVMitGliNam.Rows(0).Cells(sp).Value = TBSiLiDat.Text
        For i = 0 To DGVSiegList.RowCount - 2
            ' A pair without a percentage did not play.
            If DGVSiegList.Rows(i).Cells(6).Value = Nothing Then Continue For
            Dim Namen() As String = Split(DGVSiegList.Rows(i).Cells(2).Value, " - ")
            For k = 0 To UBound(Namen)
                ' "Herr Müller" gives Anrede "Herr" and Name "Müller"; a name without a space has
                ' no Anrede.
                Dim Teile() As String = Split(Trim(Namen(k)), " ", 2)
                If Teile.Length = 1 Then Teile = {Nothing, Teile(0)}
                Dim zeile As Integer = ZeileSuchenOderAnfuegen(DGVMitGliNam, Teile)
                DGVMitGliNam.Rows(zeile).Cells(3).Value = DGVSiegList.Rows(i).Cells(8 + k).Value
                DGVMitGliNam.Rows(zeile).Cells(sp).Value = DGVSiegList.Rows(i).Cells(6).Value
                If DGVSiegList.Rows(i).Cells(0).Value = "1." Then
                    zeile = ZeileSuchenOderAnfuegen(DGVPlätze, Teile)
                    ' The date goes into the row's first free date cell, into a new column only
                    ' when all are filled.
                    For bm = 4 To DGVPlätze.ColumnCount
                        If bm = DGVPlätze.ColumnCount Then
                            DGVPlätze.Columns.Add("", "Datum")
                            DGVPlätze.Columns(DGVPlätze.ColumnCount - 1).Width = 38
                            DGVPlätze.Columns(DGVPlätze.ColumnCount - 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                            DGVPlätze.Columns(DGVPlätze.ColumnCount - 1).SortMode = DataGridViewColumnSortMode.NotSortable
                        End If
                        If DGVPlätze.Rows(zeile).Cells(bm).Value = Nothing Then
                            DGVPlätze.Rows(zeile).Cells(bm).Value = TBSiLiDat.Text
                            Exit For
                        End If
                    Next
                End If
            Next k
        Next i
        DurchschnittErmitteln()
        ' As after deleting a tournament: 99.99 keeps the date row on top of the sort by average.
        DGVMitGliNam.Rows(0).Cells(4).Value = 99.99
        DGVMitGliNam.Sort(New ZahlenspalteAbsteigend(4))
        DGVMitGliNam.Rows(0).Cells(4).Value = Nothing
        DGVMitGliNam.Rows(0).Cells(5).Value = Nothing
        For am = 1 To DGVMitGliNam.RowCount - 1
            DGVMitGliNam.Rows(am).Cells(0).Value = CStr(am) & "."
            If am > 1 Then If DGVMitGliNam.Rows(am).Cells(4).Value = DGVMitGliNam.Rows(am - 1).Cells(4).Value Then DGVMitGliNam.Rows(am).Cells(0).Value = DGVMitGliNam.Rows(am - 1).Cells(0).Value
        Next
        ProzentlisteSichern()
        SiegeZaehlenUndEintragen()
        PlaetzelisteSichern()
        DGVMitGliNam.Rows(DGVMitGliNam.RowCount - 1).Height = 1
        DGVMitGliNam.Visible = True
        DGVPlätze.Visible = False
        DGVLimit.Visible = False
        BtmPlaeAns.Visible = True
        BtmProzAns.Visible = False
    End Sub

    ''' <summary>
    ''' The index of the row with this Anrede and Name (Teile(0), Teile(1)); a row is added when
    ''' there is none. The date row of the percentage list holds no name and never matches.
    ''' </summary>
    Function ZeileSuchenOderAnfuegen(ByVal DGV As DataGridView, ByVal Teile() As String) As Integer
        For z = 0 To DGV.RowCount - 2
            If DGV.Rows(z).Cells(1).Value = Teile(0) And DGV.Rows(z).Cells(2).Value = Teile(1) Then Return z
        Next
        Return DGV.Rows.Add(Nothing, Teile(0), Teile(1))
    End Function

    ''' <summary>
    ''' Fills DGVJaDru from the list on show: the one limited to a minimum of tournaments while it
    ''' is shown, else the whole percentage list. Returns the title for print and HTML.
    ''' </summary>
    Public Function JahresabschlusslisteErstellen() As String
        Dim DGV As DataGridView = DGVMitGliNam
        If DGVLimit.Visible = True Then DGV = DGVLimit
        DGVJaDru.Rows.Clear()
        For am = 1 To DGV.RowCount - 2
            Dim Siege As Object = Nothing
            For bm = 0 To DGVPlätze.RowCount - 2
                If DGVPlätze.Rows(bm).Cells(1).Value = DGV.Rows(am).Cells(1).Value And DGVPlätze.Rows(bm).Cells(2).Value = DGV.Rows(am).Cells(2).Value Then Siege = DGVPlätze.Rows(bm).Cells(3).Value
            Next
            DGVJaDru.Rows.Add(DGV.Rows(am).Cells(0).Value, Siege, Trim(DGV.Rows(am).Cells(1).Value & " " & DGV.Rows(am).Cells(2).Value), DGV.Rows(am).Cells(5).Value, FormatNumber(DGV.Rows(am).Cells(4).Value, 2), DGV.Rows(am).Cells(2).Value)
        Next
        If DGV Is DGVLimit Then Return "Jahresabschlussliste " & TBJahr.Text & " - mindestens " & TBMinTur.Text & " Turniere"
        Return "Jahresabschlussliste " & TBJahr.Text
    End Function

    Private Sub JahresabschlusslisteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JahresabschlusslisteToolStripMenuItem.Click
        pruf1 = JahresabschlusslisteErstellen()
        ' dz counts the printed rows across the pages.
        dz = 0
        PrintDocument5.Print()
    End Sub

    Private Sub PrintDocument5_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles PrintDocument5.PrintPage
        Dim Font As New Font("Arial", 10, FontStyle.Regular)
        Dim FontHead As New Font("Arial", 14, FontStyle.Bold)
        Dim f As Graphics = e.Graphics
        Dim xSp() As Single = {60, 120, 220, 380, 500}
        ypos = 40
        ' Only the first page carries the club name (the first string in Einstellungen.bri) and the
        ' title.
        If dz = 0 Then
            st = New IO.FileStream(LW & "Alles Bridge 2.0\Einstellungen.bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New IO.BinaryReader(st)
            f.DrawString(Br.ReadString(), FontHead, Brushes.Black, 60, ypos)
            Br.Close()
            f.DrawString(pruf1, FontHead, Brushes.Black, 60, ypos + 25)
            ypos = 110
        End If
        For sp = 0 To 4
            f.DrawString(DGVJaDru.Columns(sp).HeaderText, Font, Brushes.Black, xSp(sp), ypos)
        Next
        f.DrawLine(Pens.Black, 60, ypos + 18, 560, ypos + 18)
        ypos += 25
        Do While dz < DGVJaDru.RowCount - 1
            For sp = 0 To 4
                f.DrawString(CStr(DGVJaDru.Rows(dz).Cells(sp).Value), Font, Brushes.Black, xSp(sp), ypos)
            Next
            ypos += 20
            dz += 1
            ' PrintPage runs again for the next page and goes on at row dz.
            If ypos > 1080 And dz < DGVJaDru.RowCount - 1 Then
                e.HasMorePages = True
                Exit Sub
            End If
        Loop
    End Sub

    Private Sub JahresabschlusslisteInHTMLKonvertierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JahresabschlusslisteInHTMLKonvertierenToolStripMenuItem.Click
        RTBJaAbHTML.Text = "<head><meta charset=""utf-8""></head><body>"
        RTBJaAbHTML.Text &= "<h2>" & JahresabschlusslisteErstellen() & "</h2>"
        RTBJaAbHTML.Text &= "<table border=""1"" bgcolor=""azure""><tr>"
        For sp = 0 To 4
            RTBJaAbHTML.Text &= "<th>" & DGVJaDru.Columns(sp).HeaderText & "</th>"
        Next
        RTBJaAbHTML.Text &= "</tr>"
        For am = 0 To DGVJaDru.RowCount - 2
            RTBJaAbHTML.Text &= "<tr>"
            For sp = 0 To 4
                RTBJaAbHTML.Text &= "<td align=""center"">" & DGVJaDru.Rows(am).Cells(sp).Value & "</td>"
            Next
            RTBJaAbHTML.Text &= "</tr>"
        Next
        RTBJaAbHTML.Text &= "</table></body>"
        pruf = LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Jahresabschluss" & TBJahr.Text & ".html"
        IO.File.WriteAllText(pruf, RTBJaAbHTML.Text)
        MsgBox("Die Jahresabschlussliste wurde unter >" & pruf & "< gesichert")
    End Sub
End Class
