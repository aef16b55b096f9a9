' The click handler builds the standings from the scored boards. It counts finished boards and
' reads a leading Int32 from Board1.bri in the tournament folder. When all boards are done, it
' recomputes each row's total in the standings grid, sorts the rows, assigns ranks with ties
' shared, then saves the list and writes the HTML output. Otherwise it shows an interim heading
' and recolours the open board.
Imports System.Data.OleDb
Imports System.IO
Imports System.Math
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.FileIO.FileSystem

Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

#Region "Punkte auswerten und Siegerliste erstellen"
    Private Sub BtmBoAbLeg_Click(sender As System.Object, e As System.EventArgs) Handles BtmBoAbLeg.Click
        ' Runs before Bozaehl is compared with GesBoard below.
        FertigeBoardsZaehlen()

        '''''''''''''' Boardanzahl  '''''''''''

        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\Board1.bri", FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        ' The first Int32 of Board1.bri is kept as AnzPacBo; (AnzPacBo - 1) times the counted
        ' boards is the 50% mark, e.g. 7 and 20 boards give 120 points.
        Dim AnzPacBo As Integer = Br.ReadInt32
        Br.Close()

#Region "Score gesammt  Boards"
        If Bozaehl = GesBoard Then          ' wenn alle Boards gespielt sind
            lblSiegStand.Text = "Siegerliste Endstand"
            lbl50Proz.Text = CStr((AnzPacBo - 1) * Bozaehl) & " Punkte = 50%"
            lbl50Proz.Visible = True

            BtmBoAbLeg.BackColor = Color.DarkSlateGray
            BtmBoAbLeg.ForeColor = Color.White
            lblBoNrEing.Text = Nothing
            TBSpN.Text = Nothing
            TBSpS.Text = Nothing
            TBSpO.Text = Nothing
            TBSpW.Text = Nothing
            TBScoNS.Text = Nothing

            Dim y As Integer

            ' The loop stops one short of RowCount, so the last grid row is left out.
            For y = 0 To DGVSiegliste.RowCount - 2
                ' Column 5 starts as a copy of column 3, and every adjustment below works on it.
                DGVSiegliste.Rows(y).Cells(5).Value = DGVSiegliste.Rows(y).Cells(3).Value
                If DGVSiegliste.Rows(y).Cells(10).Value <> Nothing Then
                    DGVSiegliste.Columns(10).Visible = True
                End If
                If DGVSiegliste.Rows(y).Cells(9).Value <> Nothing Then        'Spiel big2
                    DGVSiegliste.Columns(4).Visible = True
                    DGVSiegliste.Columns(5).Visible = True

                    ' Scales column 5 by Bozaehl / (Bozaehl - TBAnzBoRu), e.g. 20 boards and 2
                    ' give 20/18, so 90 becomes 100; column 4 then holds the amount added.
                    DGVSiegliste.Rows(y).Cells(5).Value = Round(DGVSiegliste.Rows(y).Cells(5).Value * (Bozaehl / (Bozaehl - CInt(frmIndividual.TBAnzBoRu.Text))), 1)
                    DGVSiegliste.Rows(y).Cells(4).Value = Round(DGVSiegliste.Rows(y).Cells(5).Value - DGVSiegliste.Rows(y).Cells(3).Value, 1)
                End If
                If DGVSiegliste.Rows(y).Cells(11).Value <> Nothing Then
                    ' Percentage is points times 50 over the 50% mark, e.g. 150 of 120 gives 62.5.
                    DGVSiegliste.Rows(y).Cells(6).Value = Round((DGVSiegliste.Rows(y).Cells(5).Value * 50) / ((AnzPacBo - 1) * Bozaehl), 2)
                End If
                ' Above 60%, adds (percent - 60) * (AnzPacBo - 1) * column 12 / 100 to the total.
                If DGVSiegliste.Rows(y).Cells(11).Value <> Nothing AndAlso DGVSiegliste.Rows(y).Cells(6).Value > "60" Then
                    DGVSiegliste.Rows(y).Cells(5).Value += Round(CDec(((DGVSiegliste.Rows(y).Cells(6).Value - 60) * (AnzPacBo - 1) * CInt(DGVSiegliste.Rows(y).Cells(12).Value)) / 100), 1)
                ElseIf DGVSiegliste.Rows(y).Cells(12).Value <> Nothing Then
                    DGVSiegliste.Rows(y).Cells(6).Value = Round((DGVSiegliste.Rows(y).Cells(5).Value * 50) / ((AnzPacBo - 1) * Bozaehl), 2)
                    If DGVSiegliste.Rows(y).Cells(6).Value < "40" Then
                        DGVSiegliste.Rows(y).Cells(5).Value -= Round(CDec(((40 - DGVSiegliste.Rows(y).Cells(6).Value) * (AnzPacBo - 1) * CInt(DGVSiegliste.Rows(y).Cells(13).Value)) / 50), 1)
                    End If
                End If
                ' Column 10 is added to the total as a fixed amount.
                If DGVSiegliste.Rows(y).Cells(10).Value <> Nothing Then
                    DGVSiegliste.Rows(y).Cells(5).Value += CDec(DGVSiegliste.Rows(y).Cells(10).Value)
                End If
                If DGVSiegliste.Rows(y).Cells(10).Value <> Nothing Then
                    DGVSiegliste.Columns(10).Visible = True
                End If
                DGVSiegliste.Rows(y).Cells(5).Value = CDec(DGVSiegliste.Rows(y).Cells(5).Value)
                ' The percentage is recomputed from the final column 5, so it matches the total
                ' used for sorting.
                DGVSiegliste.Rows(y).Cells(6).Value = Round((DGVSiegliste.Rows(y).Cells(5).Value * 50) / ((AnzPacBo - 1) * Bozaehl), 2)
            Next

            ' Orders the rows by the final totals in column 5 using ZahlenspalteAbsteigend.
            DGVSiegliste.Sort(New ZahlenspalteAbsteigend(5))

            Dim x As Integer
            For x = 0 To DGVSiegliste.RowCount - 2
                DGVSiegliste.Rows(x).Cells(0).Value = CStr(x + 1) & "."
                If x > 0 Then
                    ' Equal totals copy the previous rank, so ranks run 1., 2., 2., 4.
                    If DGVSiegliste.Rows(x - 1).Cells(5).Value = DGVSiegliste.Rows(x).Cells(5).Value Then
                        DGVSiegliste.Rows(x).Cells(0).Value = DGVSiegliste.Rows(x - 1).Cells(0).Value
                    End If
                End If
            Next

            ' With RBNurTurdat checked, only the CP steps are skipped; the clearing, saving and
            ' HTML calls run either way.
            If frmIndividual.RBNurTurdat.Checked Then

            Else
                CPEinfügen()
                GleichePunkte()
                CPSiegerlisteSichern()
            End If

            SiegerlisteSelektierungLöschen()
            SiegerlisteSichern()
            SiegListHTML()
            BoardsHTML()
            PrivatscoresHTML()
        Else                                'Zwischenstand nach ein paar Boards
            lblSiegStand.Text = "Siegerliste nach  " & Bozaehl & "  Boards"
            lbl50Proz.Visible = False

            ' With no open board, only the message is shown and the button keeps its colours.
            If lblBoardNr.Text = Nothing Then
                MsgBox("Es ist kein Board offen", MsgBoxStyle.Critical)
            Else
                DasBoardJeNachVollzEinfaerben()

                BtmBoAbLeg.BackColor = Color.DarkSlateGray
                BtmBoAbLeg.ForeColor = Color.White
            End If
        End If

        ' Runs on both branches, so the next board starts with an empty score grid.
        DGVScoreZet.Rows.Clear()                  'Score der letzten Ablage löschen
#End Region

        'Endstand bei Spielen für die Big 2 -Meisterschaft 
        '----  % von oben auf 50% rechnen und dann die Prozente dazuzählen und dann wird auf das Siegerlisten Total umgerechnet
        'zuerst müssen die Punkte der verschiedenen Boards um die zusätzlichen %punkte bereinigt werden mit der formel:   punktewerteZufügen/Anz.PäcBo-1)/GespieltesBoard

    End Sub


#End Region

End Class
