Partial Public Class frm3DGAddieren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' End stops the whole application at once, not just this form; Schließen and Zurück below
    ''' close only this form.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub SchließenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Btmzurück_Click(sender As Object, e As EventArgs) Handles Btmzurück.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lists the tournaments (folders under Turnier) in the three list boxes.
    ''' </summary>
    Private Sub frm3DGAddieren_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' LW is joined directly to "Alles Bridge 2.0", so it must already end with a path
        ' separator.
        LW = frmStart.LW
        Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier")
        For Each LiBo As ListBox In {LiBoTurn1, LiBoTurn2, LiBoTurn3}
            LiBo.Items.Clear()
            For Each Tur As IO.DirectoryInfo In Diro.GetDirectories()
                LiBo.Items.Add(Tur.Name)
            Next
            ' Sorted is set after the items are added, so each list shows the tournament folders
            ' alphabetically.
            LiBo.Sorted = True
            LiBo.Visible = True
        Next
    End Sub

    Private Sub LiBoTurn1_Click(sender As Object, e As EventArgs) Handles LiBoTurn1.Click
        ' A click that leaves nothing selected exits without reading anything.
        If LiBoTurn1.SelectedItem = Nothing Then Exit Sub
        ' The returned value is this session's 50% mark; BtmGesList_Click adds the three marks
        ' into FünfzigProz.
        Proz501neu = SiegerlisteEinlesen(LW, LiBoTurn1, DGV1Duga, lblTureins, lbl50Pro1)
    End Sub

    Private Sub LiBoTurn2_Click(sender As Object, e As EventArgs) Handles LiBoTurn2.Click
        If LiBoTurn2.SelectedItem = Nothing Then Exit Sub
        proz502neu = SiegerlisteEinlesen(LW, LiBoTurn2, DGV2Duga, lblTurzwei, lbl50Pro2)
    End Sub

    Private Sub LiBoTurn3_Click(sender As Object, e As EventArgs) Handles LiBoTurn3.Click
        If LiBoTurn3.SelectedItem = Nothing Then Exit Sub
        Proz503neu = SiegerlisteEinlesen(LW, LiBoTurn3, DGV3Duga, lblTurdrei, lbl50Pro3)
    End Sub

    ''' <summary>
    ''' Adds the three sessions by pair number into DGVGesList: points of each session, total,
    ''' percentage of the summed 50% marks, ranking (equal totals share a place) and club points.
    ''' </summary>
    Private Sub BtmGesList_Click(sender As Object, e As EventArgs) Handles BtmGesList.Click
        ' The loops below skip each grid's last row, so a RowCount of 1 or less means that session
        ' has no data.
        If DGV1Duga.RowCount <= 1 Or DGV2Duga.RowCount <= 1 Or DGV3Duga.RowCount <= 1 Then
            MsgBox("Bitte zuerst alle drei Turniere auswählen", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim z, Sp As Integer
        DGVGesList.Rows.Clear()
        ' Sp counts the sessions 1 to 3, so a session's points land in column 2 + Sp, which is
        ' column 3, 4 or 5.
        For Each DGV As DataGridView In {DGV1Duga, DGV2Duga, DGV3Duga}
            Sp += 1
            For i = 0 To DGV.RowCount - 2
                ' The search looks for the pair number in column 1. With three pairs already
                ' listed, a miss leaves z at 3, which is above RowCount - 2 = 2, and that triggers
                ' the Add below.
                For z = 0 To DGVGesList.RowCount - 2
                    If CStr(DGVGesList.Rows(z).Cells(1).Value) = CStr(DGV.Rows(i).Cells(1).Value) Then Exit For
                Next
                If z > DGVGesList.RowCount - 2 Then
                    ' Rows.Add returns the new row's index. Column 6 starts at 0D so the sum can
                    ' be added to, and columns 9 to 14 come from the first session that lists the
                    ' pair.
                    z = DGVGesList.Rows.Add(Nothing, DGV.Rows(i).Cells(1).Value, DGV.Rows(i).Cells(2).Value, Nothing, Nothing, Nothing, 0D, Nothing, Nothing,
                                            DGV.Rows(i).Cells(8).Value, DGV.Rows(i).Cells(9).Value, DGV.Rows(i).Cells(10).Value, DGV.Rows(i).Cells(11).Value, DGV.Rows(i).Cells(12).Value, DGV.Rows(i).Cells(13).Value)
                End If
                DGVGesList.Rows(z).Cells(2 + Sp).Value = CDec(DGV.Rows(i).Cells(5).Value)
                DGVGesList.Rows(z).Cells(6).Value += CDec(DGV.Rows(i).Cells(5).Value)
            Next
        Next
        FünfzigProz = Proz501neu + proz502neu + Proz503neu
        For z = 0 To DGVGesList.RowCount - 2
            ' A total of 150 against a summed mark of 120 gives 150 * 50 / 120 = 62.5.
            DGVGesList.Rows(z).Cells(7).Value = Math.Round(DGVGesList.Rows(z).Cells(6).Value * 50 / CDec(FünfzigProz), 2)
        Next

        DGVGesList.Sort(New ZahlenspalteAbsteigend(6))
        For z = 0 To DGVGesList.RowCount - 2
            DGVGesList.Rows(z).Cells(0).Value = CStr(z + 1) & "."
            ' Equal totals sit next to each other after the sort, so totals 150, 140, 140, 130 are
            ' ranked 1., 2., 2., 4.
            If z > 0 AndAlso DGVGesList.Rows(z - 1).Cells(6).Value = DGVGesList.Rows(z).Cells(6).Value Then
                DGVGesList.Rows(z).Cells(0).Value = DGVGesList.Rows(z - 1).Cells(0).Value
            End If
            DGVGesList.Rows(z).Selected = False
        Next
        ' CPEinfügen is called only after the rows are sorted and ranked.
        CPEinfügen()
    End Sub
End Class
