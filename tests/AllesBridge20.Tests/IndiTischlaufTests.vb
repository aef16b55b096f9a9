Imports System.Reflection

''' <summary>Individual movement: the movement of every offered combination, sit-outs and guide cards.</summary>
Public Class IndiTischlaufTests
    ''' <summary>
    ''' Reads the private SpiNum grid. There is one row per round and table: column 0 is the round,
    ''' 1 the table, 2–5 the players at Nord, Süd, Ost and West, and 6 the board set.
    ''' </summary>
    Private Shared Function SpiNum(f As frmIndiLaufkarten) As Integer(,)
        Return f.GetType().GetField("SpiNum", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
    End Function

    <Fact>
    Sub Jede_angebotene_Kombination_haelt_die_Regeln_und_die_Aussetzerlisten()
        Using f As New frmIndiLaufkarten(), s As New frmIndiScoren()
            f.Show()
            ' Every entry in the drop-down is checked. Eintrag is passed as the assert message so
            ' that a failure names the combination.
            For Each Eintrag As String In f.CBTurAuswahl.Items
                f.CBTurAuswahl.SelectedItem = Eintrag
                Aufrufen(f, "CBTurAuswahl_DropDownClosed", f.CBTurAuswahl, EventArgs.Empty)
                f.TischLaufNachRundenSortiertIndi()
                ' Ti = Spi \ 4 tables. When Spi is not a multiple of 4, the remainder sit out each
                ' round.
                Dim L = SpiNum(f), Spi = CInt(f.lblAnzSpieler.Text), Ru = CInt(f.lblAnzRunden.Text), Ti = Spi \ 4
                ' The arrays are sized Spi and Ru so that 1-based player and round numbers index
                ' them directly; slot 0 stays unused. Pa counts partners, Ge opponents, Bo
                ' player-by-set meetings, Satz tables per set, and Aus sit-outs.
                Dim Pa(Spi, Spi), Ge(Spi, Spi), Bo(Spi, Ru), Satz(Ru), Aus(Spi) As Integer
                Assert.Equal(Ru * Ti, L.GetLength(0))
                For z = 0 To Ru * Ti - 1
                    ' Rows are ordered by round, then table. With Ti = 2, row z = 3 is round 2,
                    ' table 2.
                    Assert.Equal({z \ Ti + 1, z Mod Ti + 1}, {L(z, 0), L(z, 1)})
                    ' Partners sit in columns 2/3 and 4/5, and each pair is counted in both
                    ' directions.
                    Pa(L(z, 2), L(z, 3)) += 1 : Pa(L(z, 3), L(z, 2)) += 1 : Pa(L(z, 4), L(z, 5)) += 1 : Pa(L(z, 5), L(z, 4)) += 1
                    For Each x In {L(z, 2), L(z, 3)}
                        For Each y In {L(z, 4), L(z, 5)}
                            Ge(x, y) += 1 : Ge(y, x) += 1
                        Next
                    Next
                    For j = 2 To 5
                        Bo(L(z, j), L(z, 6)) += 1
                    Next
                    Satz(L(z, 6)) += 1
                Next
                For r = 1 To Ru
                    ' The players of round r come from rows (r-1)*Ti onward. All 4*Ti of them must
                    ' be distinct and lie within 1..Spi.
                    Dim Sitzend = Enumerable.Range((r - 1) * Ti, Ti).SelectMany(Function(z) {L(z, 2), L(z, 3), L(z, 4), L(z, 5)}).ToList()
                    Assert.Equal(4 * Ti, Sitzend.Distinct().Count())
                    Assert.True(Sitzend.All(Function(p) p >= 1 And p <= Spi))
                    For p = 1 To Spi
                        If Not Sitzend.Contains(p) Then Aus(p) += 1
                    Next
                    ' In the first round of an uneven field, the private te array must list
                    ' exactly the unseated players, and both hint labels must show.
                    If r = 1 And Spi Mod 4 <> 0 Then
                        Dim te() As Integer = f.GetType().GetField("te", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
                        Assert.Equal(Enumerable.Range(1, Spi).Where(Function(p) Not Sitzend.Contains(p)), te)
                        Assert.True(f.lblLaukartHinw.Visible And f.lblLaufkartHinw2.Visible)
                    End If
                Next
                ' Sätze 1 bis Runden, jeder gleich oft, keiner zweimal für einen Spieler.
                Assert.All(Enumerable.Range(1, Ru), Sub(b) Assert.Equal(Ti, Satz(b)))
                Assert.Equal(Ru * Ti, Satz.Sum())
                Assert.True(Bo.Cast(Of Integer).Max() <= 1, Eintrag)
                ' Höchstens zwei Tische einer Runde teilen einen Satz (12 Spieler: alle drei).
                Assert.True(Enumerable.Range(0, Ru * Ti).GroupBy(Function(z) L(z, 0) * 100 + L(z, 6)).Max(Function(g) g.Count()) <= If(Spi = 12, 3, 2), Eintrag)
                ' Partner und Gegner so gleich wie möglich: höchstens der aufgerundete Durchschnitt
                ' (21 und 26 Spieler: der Lauf läßt als Gegner nur zweimal zu).
                Dim Paare As Double = Spi * (Spi - 1) / 2
                ' Each table gives 2 partnerships, spread over Spi*(Spi-1)/2 possible pairs. With
                ' 8 players and 7 rounds, 14 tables give 28 partnerships over 28 pairs, so the
                ' maximum is 1.
                Assert.True(Pa.Cast(Of Integer).Max() <= Math.Ceiling(Ru * Ti * 2 / Paare), Eintrag)
                ' Each table gives 4 opponent pairings. One extra is allowed for 21 and 26
                ' players.
                Assert.True(Ge.Cast(Of Integer).Max() <= Math.Ceiling(Ru * Ti * 4 / Paare) + If(Spi = 21 Or Spi = 26, 1, 0), Eintrag)
                ' Wer aussetzt, wie frmIndiScoren ihn markiert; ohne Liste alle gleich oft.
                Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual.TBAnzSpi.Text = Spi
                s.DGVSiegliste.Rows.Clear()
                For p = 1 To Spi
                    s.DGVSiegliste.Rows.Add({Nothing, p, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
                Next
                s.AussetzspielerEintragen()
                Dim Markiert = Enumerable.Range(1, Spi).Where(Function(p) s.DGVSiegliste.Rows(p - 1).Cells(9).Value = "1").ToList()
                If Markiert.Count > 0 Then
                    Assert.Equal(Markiert, Enumerable.Range(1, Spi).Where(Function(p) Aus(p) = 1))
                    ' Aus(0) is never used and stays 0, hence the -1.
                    Assert.Equal(Spi - Markiert.Count, Aus.Count(Function(a) a = 0) - 1)
                Else
                    ' Without marks, every player must sit out equally often as player 1.
                    Assert.True(Aus.Skip(1).All(Function(a) a = Aus(1)), Eintrag)
                End If
            Next
        End Using
    End Sub

    <Fact>
    Sub Laufkarte_eines_Spielers_zeigt_Runden_Tische_Plaetze_Partner_Gegner_und_Boards()
        Using f As New frmIndiLaufkarten()
            f.CBTurAuswahl.SelectedItem = "9 Spieler, 9 Runden"
            Aufrufen(f, "CBTurAuswahl_DropDownClosed", f.CBTurAuswahl, EventArgs.Empty)
            ' A button with text "4" stands for player 4's card.
            f.Button_click(New Button With {.Text = "4"}, EventArgs.Empty)
            Dim L = SpiNum(f)
            Assert.Equal("4", f.lblNummer.Text)
            Assert.Equal(10, f.DGVLaufkart.RowCount)
            Dim Pausen = 0
            For r = 1 To 9
                Dim Zeile = f.DGVLaufkart.Rows(r - 1)
                If CStr(Zeile.Cells(1).Value) = "P" Then Pausen += 1 : Continue For
                ' With 9 players there are 2 tables, so round r at table t is SpiNum row (r-1)*2 +
                ' t - 1.
                Dim z = (r - 1) * 2 + Zeile.Cells(1).Value - 1
                ' Platz runs 0–3 for Nord, Süd, Ost, West, matching SpiNum columns 2–5. Platz Xor
                ' 1 swaps Nord with Süd and Ost with West, which gives the partner.
                Dim Platz = Array.IndexOf({"Nord", "Süd", "Ost", "West"}, Zeile.Cells(2).Value)
                Assert.Equal(4, L(z, 2 + Platz))
                Assert.Equal(L(z, 2 + (Platz Xor 1)), Zeile.Cells(3).Value)
                Assert.Equal(L(z, If(Platz < 2, 4, 2)) & "+" & L(z, If(Platz < 2, 5, 3)), Zeile.Cells(4).Value)
                ' There are three boards per set, so set k covers boards 3k-2 to 3k. For example,
                ' set 2 gives "4-6".
                Assert.Equal((L(z, 6) * 3 - 2) & "-" & (L(z, 6) * 3), Zeile.Cells(5).Value)
            Next
            ' Eight of the nine players are seated each round, and player 4 pauses exactly once.
            Assert.Equal(1, Pausen)
        End Using
    End Sub

    <Fact>
    Sub Knoepfe_der_Laufkarten_bei_zweitem_Enter_nicht_doppelt()
        Using f As New frmIndiLaufkarten()
            f.Show()
            f.CBTurAuswahl.SelectedItem = "9 Spieler, 9 Runden"
            Aufrufen(f, "CBTurAuswahl_DropDownClosed", f.CBTurAuswahl, EventArgs.Empty)
            ' Pressing Enter a second time must rebuild rather than add, leaving one button per
            ' player.
            Aufrufen(f, "TBAnzBoRu_KeyDown", f.TBAnzBoRu, New KeyEventArgs(Keys.Enter))
            Aufrufen(f, "TBAnzBoRu_KeyDown", f.TBAnzBoRu, New KeyEventArgs(Keys.Enter))
            Assert.Equal(9, f.PanLauKa.Controls.Count)
        End Using
    End Sub
End Class
