Partial Public Class frmIndiPruef
    Inherits System.Windows.Forms.Form

    Private Sub frmIndiPruef_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opens the tournament list at once so a choice is made before anything else.
        CBTurAuswahl.DroppedDown = True
    End Sub
    Private Sub SeiteSchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeiteSchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, unlike the close item above, which closes only this
    ''' page.
    ''' </summary>
    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub
#Region "Tischlauf und Aussetzer" '___________________________Tischlauf und Aussetzer___________________________________________________
    ''' <summary>
    ''' Reads the table count and row count from the rotation code, rebuilds the round grid from
    ''' SpiNum, then empties the sit-out grid.
    ''' </summary>
    Sub BtmTischlauf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Dim Rest, RestU, LX, Rund, Tische As Integer
        ' Only these two codes carry a single-digit table count; every other code is read with two
        ' digits, which shifts the row count one place right.
        If TBTiLau.Text = "I87" Or TBTiLau.Text = "I99" Then
            ' For "I87" this gives 8 tables, 2 groups, remainder 0 and 7 rows; for "I99" it gives
            ' 9 tables, 2 groups, remainder 1 and 9 rows.
            Tische = Mid(TBTiLau.Text, 2, 1) 'Anzahl der Tische 
            Rund = Tische \ 4  ' Anzahl der Gruppen n y 4 
            RestU = Tische Mod 4                              ' Rest im Tischlauf y 4 Restliche Spalten nach Hinten gefüllt mit 0
            LX = Mid(TBTiLau.Text, 3) 'Anzahl der Zeilen
        Else
            ' A text too short or not numeric at these positions yields a string that cannot
            ' convert to Integer, and the click throws.
            Tische = Mid(TBTiLau.Text, 2, 2) 'Anzahl der Tische 
            Rund = Tische \ 4  ' Anzahl der Gruppen n y 4 
            RestU = Tische Mod 4  ' Rest im Tischlauf y 4 Restliche Spalten nach Hinten gefüllt mit 0
            LX = Mid(TBTiLau.Text, 4) 'Anzahl der Zeilen
        End If

        ' Cleared first so rows from a previously entered code do not stay above the new ones.
        DGVTiLaufIndi.Rows.Clear()
        ' Assigned before the call; moving it after would leave LK holding the previous code while
        ' the call runs.
        LK = TBTiLau.Text 'Tischlauf
        Call TischLaufNachRundenSortiertIndi()
        ' Fewer than four tables makes Rund 0, so no rows are added; tables beyond a multiple of
        ' four add no rows. SpiNum needs at least Rund * LX rows.
        For x As Integer = 0 To Rund * LX - 1
            With DGVTiLaufIndi
                ' The seven values fill the grid's seven columns in order.
                .Rows.Add(SpiNum(x, 0), SpiNum(x, 1), SpiNum(x, 2), SpiNum(x, 3), SpiNum(x, 4), SpiNum(x, 5), SpiNum(x, 6))
            End With
        Next

        ' Emptied after every rebuild so an old sit-out list never stands beside a new rotation.
        DGVAussetz.Rows.Clear()

    End Sub
    Private Sub BtmAussetzer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
#End Region

End Class
