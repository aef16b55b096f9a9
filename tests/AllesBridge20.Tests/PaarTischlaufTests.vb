''' <summary>Pair movements (TischlaufNachTischenSortiert) as the guide-card form builds them from its table of tournaments.</summary>
Public Class PaarTischlaufTests
    ''' <summary>Row 5 of DGVMöglTur: 5 tables, 9 rounds (Howell "BS591"); row 23: 9 tables, 9 rounds (Mitchell "BS991").</summary>
    <Theory>
    <InlineData(5, 5, 9)>
    <InlineData(23, 9, 9)>
    Sub Tischlauf_jedes_Paar_einmal_je_Runde_kein_Gegner_und_kein_Satz_doppelt(zeile As Integer, tische As Integer, runden As Integer)
        Using f As New frmLaufkartenPaar()
            f.Show()
            Aufrufen(f, "frmLaufkartenPaar_Load", f, EventArgs.Empty)
            f.DGVMöglTur.CurrentCell = f.DGVMöglTur.Rows(zeile).Cells(0)
            Aufrufen(f, "DGVMöglTur_CellClick", f.DGVMöglTur, New DataGridViewCellEventArgs(0, zeile))
            ' Tisch has five columns, so Length \ 5 is its row count: one row per table and round,
            ' 45 for row 5 and 81 for row 23.
            Assert.Equal(tische * runden, f.Tisch.Length \ 5)
            ' The grid has one row more than Tisch has entries, and that row is left out.
            Assert.Equal(tische * runden, f.DGVTiLauf.RowCount - 1)
            Dim rundePaar As New HashSet(Of String), gegner As New HashSet(Of String), satz As New HashSet(Of String), rundeSatz As New HashSet(Of String)
            For i = 0 To f.Tisch.Length \ 5 - 1
                ' Column 0 is the round, columns 2 and 3 are the North-South and East-West pairs,
                ' and column 4 is the board set. HashSet.Add returns False on a repeat, which
                ' fails the assertion.
                Dim ns = f.Tisch(i, 2), ow = f.Tisch(i, 3)
                Assert.InRange(f.Tisch(i, 4), 1, runden)
                ' And, unlike AndAlso, runs both Adds, so both pairs of the row are recorded.
                Assert.True(rundePaar.Add(f.Tisch(i, 0) & ":" & ns) And rundePaar.Add(f.Tisch(i, 0) & ":" & ow))
                Assert.True(gegner.Add(Math.Min(ns, ow) & "-" & Math.Max(ns, ow)))
                Assert.True(satz.Add(ns & ":" & f.Tisch(i, 4)) And satz.Add(ow & ":" & f.Tisch(i, 4)))
                Assert.True(rundeSatz.Add(f.Tisch(i, 0) & ":" & f.Tisch(i, 4)))
            Next
            ' Each row adds two round:pair keys, so 2 × tables × rounds distinct keys means no
            ' pair appears in two rows of one round.
            Assert.Equal(2 * tische * runden, rundePaar.Count)
        End Using
    End Sub
End Class
