' Checks a generated individual seating plan for a chosen player count and number of rounds.
' Picking an entry in CBTurAuswahl fills the two text boxes. Pressing Enter in the round box
' builds the key LK, loads the plan into the shared array SpiNum and fills three grids from it.
' DGVTiLaufIndi shows the raw plan, DGVAussetz has one column per round listing players in table
' order, and DGVPruefBoard groups them by SpiNum column 6. The sort buttons and BtmWerSetzAus read
' DGVAussetz, so they only give results after Enter has filled it.
Option Explicit On
Partial Public Class frmIndiPruef
    Inherits System.Windows.Forms.Form

    Private Sub CBTurAuswahl_DropDownClosed(sender As Object, e As EventArgs) Handles CBTurAuswahl.DropDownClosed
        pruf = CBTurAuswahl.SelectedItem
        ' The first part supplies the player count from its first two characters; the second part
        ' skips one leading character and takes the next two as the round count.
        pru1 = Split(pruf, ",")

        TBTiLau.Text = Mid(pru1(0), 1, 2)
        TBRundAusIndi.Text = Mid(pru1(1), 2, 2)
        TBRundAusIndi.Focus()
    End Sub

    Private Sub TBRundAusIndi_KeyDown(sender As Object, e As KeyEventArgs) Handles TBRundAusIndi.KeyDown
        Dim i As Integer
        Dim j As Integer
        Dim tilau As Integer
        Dim tide As Integer
        Dim runa As Integer


        Dim RA As Integer
        Dim sz As Integer
        Dim k, z As Integer

        If e.KeyCode = Keys.Enter Then
            ' LK selects the plan that TischlaufErstellen returns, so it must be set before the
            ' next call.
            LK = "I" & Trim(TBTiLau.Text) & Trim(TBRundAusIndi.Text)
            If LK = "I8 7 " Then LK = "I87"
            If LK = "I9 9 " Then LK = "I99"

            TischLaufNachRundenSortiertIndi()




            DGVTiLaufIndi.Rows.Clear()

            tilau = CInt(TBTiLau.Text)
            ' Four players per table, so 10 players give 2 tables per round and a remainder of 2.
            sz = tilau \ 4
            tide = tilau Mod 4

            runa = CInt(TBRundAusIndi.Text)
            ' Each SpiNum row holds round, table, four players and a further value in column 6.
            For i = 0 To sz * runa - 1
                DGVTiLaufIndi.Rows.Add(SpiNum(i, 0), SpiNum(i, 1), SpiNum(i, 2), SpiNum(i, 3), SpiNum(i, 4), SpiNum(i, 5), SpiNum(i, 6))
            Next

            'Aussetzanalyse
            DGVAussetz.Rows.Clear()
            DGVPruefBoard.Rows.Clear()

            ' After Clear only a new-row placeholder may remain, so one row per player is added
            ' here.
            If DGVAussetz.RowCount <= 1 Then
                For i = 0 To tilau - 1
                    DGVAussetz.Rows.Add()
                Next
            End If

            For RA = 1 To runa
                z = 1
                k = 0
                ' Tables are taken only in ascending order within a round, and a row whose table
                ' is not the next expected one is skipped. With 10 players, 8 rows per column are
                ' filled and the last 2 stay empty for players not seated.
                For i = 0 To sz * runa - 1 Step 1
                    If SpiNum(i, 0) = RA And SpiNum(i, 1) = z Then
                        DGVAussetz.Rows(k).Cells(RA - 1).Value = SpiNum(i, 2)
                        k = k + 1
                        DGVAussetz.Rows(k).Cells(RA - 1).Value = SpiNum(i, 3)
                        k = k + 1
                        DGVAussetz.Rows(k).Cells(RA - 1).Value = SpiNum(i, 4)
                        k = k + 1
                        DGVAussetz.Rows(k).Cells(RA - 1).Value = SpiNum(i, 5)
                        k = k + 1
                        z = z + 1
                    End If
                Next
            Next

            If DGVPruefBoard.RowCount <= 1 Then
                For i = 0 To tilau - 1
                    DGVPruefBoard.Rows.Add()
                Next
            End If

            k = 0
            j = 0
            ' Column RA-1 stacks, in round order, every plan row whose column 6 equals RA; k
            ' restarts at the top for each column.
            For RA = 1 To runa
                For z = 1 To runa
                    For i = 0 To sz * runa - 1
                        If SpiNum(i, 0) = z And SpiNum(i, 6) = RA Then
                            DGVPruefBoard.Rows(k).Cells(j).Value = SpiNum(i, 2)
                            k = k + 1
                            DGVPruefBoard.Rows(k).Cells(j).Value = SpiNum(i, 3)
                            k = k + 1
                            DGVPruefBoard.Rows(k).Cells(j).Value = SpiNum(i, 4)
                            k = k + 1
                            DGVPruefBoard.Rows(k).Cells(j).Value = SpiNum(i, 5)
                            k = k + 1
                        End If
                    Next
                Next

                k = 0
                j = j + 1
            Next

        End If
    End Sub

    Private Sub BtmErstRund_Click(sender As Object, e As EventArgs) Handles BtmErstRund.Click
        DGVAussetz.Sort(DGVAussetz.Columns.Item(0), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub BtmLetztRunde_Click(sender As Object, e As EventArgs) Handles BtmLetztRunde.Click
        ' The round count minus one is the index of the last round's column.
        DGVAussetz.Sort(DGVAussetz.Columns.Item(CInt(CDbl(TBRundAusIndi.Text) - 1)), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub BtmWerSetzAus_Click(sender As Object, e As EventArgs) Handles BtmWerSetzAus.Click
        Dim i As Integer
        Dim zz As String = vbNullString
        Dim pru As Integer
        ' This local array hides the class-level pru1 used by the drop-down handler.
        Dim pru1() As String

        DGVAusza.Rows.Clear()
        For pru = 0 To CInt(TBRundAusIndi.Text) - 1
            For i = 1 To CInt(TBTiLau.Text)
                ' RowCount-2 leaves out the placeholder row.
                For tn = 0 To DGVAussetz.RowCount - 2
                    If DGVAussetz.Rows(tn).Cells(pru).Value = i Then
                        GoTo NaechsterSpieler
                    End If
                Next tn
                zz = zz + CStr(i) + ","
NaechsterSpieler:
            Next i
            ' The trailing comma adds an empty element, so missing players 9 and 10 give length 3
            ' and a row of round, 9, 10.
            pru1 = Split(zz, ",")
            ' With no missing player the length is 1 and no row is added; more than three missing
            ' players also add none.
            If pru1.Length = 2 Then
                DGVAusza.Rows.Add(pru + 1, pru1(0))
            ElseIf pru1.Length = 3 Then
                DGVAusza.Rows.Add(pru + 1, pru1(0), pru1(1))
            ElseIf pru1.Length = 4 Then
                DGVAusza.Rows.Add(pru + 1, pru1(0), pru1(1), pru1(2))
            End If

            pru1 = Nothing
            zz = Nothing
        Next pru
    End Sub

    Sub TischLaufNachRundenSortiertIndi()
        ' Replaces SpiNum wholesale, so the grids must be cleared and refilled afterwards.
        SpiNum = IndiTischlauf.TischlaufErstellen(LK)
    End Sub

End Class
