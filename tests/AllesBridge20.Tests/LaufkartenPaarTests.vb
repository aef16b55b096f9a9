''' <summary>Guide cards for pair tournaments (frmLaufkartenPaar): choose a tournament, confirm, click a card.</summary>
Public Class LaufkartenPaarTests
    ''' <summary>
    ''' Loads the form, picks a tournament row, sets 3 boards per round, confirms with OK and clicks
    ''' the card button with the given text.
    ''' </summary>
    Private Function KarteAnklicken(f As frmLaufkartenPaar, zeile As Integer, karte As String) As frmLaufkartenPaar
        f.Show()
        Aufrufen(f, "frmLaufkartenPaar_Load", f, EventArgs.Empty)
        f.DGVMöglTur.CurrentCell = f.DGVMöglTur.Rows(zeile).Cells(0)
        Aufrufen(f, "DGVMöglTur_CellClick", f.DGVMöglTur, New DataGridViewCellEventArgs(0, zeile))
        f.TBAnzBoRu.Text = "3"
        Aufrufen(f, "BtmOk_Click", f.BtmOk, EventArgs.Empty)
        f.Button_click(f.PanLauKa.Controls.Cast(Of Button).First(Function(b) b.Text = karte), EventArgs.Empty)
        Return f
    End Function

    ''' <summary>Row 5: Howell, 5 tables, 9 rounds; each card row is the pair's seat in the movement grid.</summary>
    <Fact>
    Sub Karte_eines_Howell_Paares_zeigt_Runden_Tische_Gegner_und_Boards()
        Using f = KarteAnklicken(New frmLaufkartenPaar(), 5, "4")
            Assert.Equal("4", f.lblLKNum1.Text)
            Assert.Equal(9, f.DGVLaufkart.RowCount - 1)
            For i = 0 To 8
                Dim k = f.DGVLaufkart.Rows(i)
                Assert.Equal(i + 1, CInt(k.Cells(0).Value))
                ' Finds the movement row for the same round (column 4) and table (column 3). In
                ' that row, column 2 is the set, column 0 the NS pair and column 1 the OW pair.
                Dim t = f.DGVTiLauf.Rows.Cast(Of DataGridViewRow).Single(Function(r) Not r.IsNewRow AndAlso r.Cells(4).Value = i + 1 AndAlso r.Cells(3).Value = k.Cells(1).Value)
                Dim satz As Integer = t.Cells(2).Value
                ' Set s covers boards (s-1)*3+1 to s*3. For example, set 4 gives "10-12".
                Assert.Equal((satz - 1) * 3 + 1 & "-" & satz * 3, k.Cells(4).Value)
                ' At NS, pair 4 must be in the NS column and the opponent in the OW column; at OW
                ' it is the reverse.
                If k.Cells(2).Value = "NS" Then
                    Assert.Equal({4, CInt(k.Cells(3).Value)}, {CInt(t.Cells(0).Value), CInt(t.Cells(1).Value)})
                Else
                    Assert.Equal({CInt(k.Cells(3).Value), 4}, {CInt(t.Cells(0).Value), CInt(t.Cells(1).Value)})
                End If
            Next
        End Using
    End Sub

    ''' <summary>Row 7: two sections without duplicated boards; the card of section 2 is number + 100 and its rounds follow the first session.</summary>
    <Fact>
    Sub Karte_der_zweiten_Abteilung_setzt_die_Runden_fort()
        Using f = KarteAnklicken(New frmLaufkartenPaar(), 7, "4")
            ' The section-2 card is 4 + 100. Its rounds continue as 10–18 after the first nine,
            ' and its opponents lie in 101–110.
            Assert.Equal("104", f.lblLKNum2.Text)
            Assert.Equal(9, f.DGVLaufKartAbt2.RowCount - 1)
            Assert.Equal(Enumerable.Range(10, 9), f.DGVLaufKartAbt2.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CInt(r.Cells(0).Value)))
            Assert.All(f.DGVLaufKartAbt2.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow), Sub(r) Assert.InRange(CInt(r.Cells(3).Value), 101, 110))
        End Using
    End Sub
End Class
