''' <summary>Board dealing in Extras: cards to seats, the 13-card limit, a series' saved board, the traveller score.</summary>
Public Class ExtrasTests
    ''' <summary>
    ''' Returns a freshly shown frmExtras. The steps run in a fixed order: a new data folder, then
    ''' the start window, then the form.
    ''' </summary>
    Private Function Extras() As frmExtras
        NeuerDatenordner()
        Startfenster()
        ' Setting the My.Forms default instance to Nothing disposes any frmExtras left over from
        ' an earlier test. The next access then creates a new form that reads the fresh data
        ' folder.
        Alles_Bridge_2._0.My.MyProject.Forms.frmExtras = Nothing
        Dim f = Alles_Bridge_2._0.My.MyProject.Forms.frmExtras
        f.Show()
        Return f
    End Function

    Private Sub Karte(f As frmExtras, nr As Integer)
        ' The handler name is built from the card number, so nr 13 calls Btm13_Click1. Cards run
        ' in blocks of 13 per suit: Pik 1–13, then Coeur 14–26, then Karo, then Treff. Within a
        ' block the order is ace down to two, as the asserts below read.
        Aufrufen(f, "Btm" & nr & "_Click1", f, EventArgs.Empty)
    End Sub

    ''' <summary>Enters a traveller line with the buttons: seat, level, strain, double (or Nothing), then
    ''' "=" (BtmErgebnisIst) or the sign button and the tricks.</summary>
    Private Sub Zeile(f As frmExtras, sitz As Control, stufe As Control, farbe As Control, kontra As Control, vorzeichen As Control, Optional stiche As Control = Nothing)
        ' The calls follow the order of the traveller pad: seat, level, strain, the optional
        ' double, then the result.
        Aufrufen(f, "lblSpieler_Click", sitz, EventArgs.Empty)
        Aufrufen(f, "lblKontrakt_Click", stufe, EventArgs.Empty)
        Aufrufen(f, "lblKontraktFarbe_Click", farbe, EventArgs.Empty)
        If kontra IsNot Nothing Then Aufrufen(f, "BtmKontraktX_Click", kontra, EventArgs.Empty)
        ' Any sign button other than BtmErgebnisIst goes through BtmErgebnisPlus_Click with that
        ' button as sender. BtmErgebnisMinus is handled this way too, and the tricks label must
        ' then be given.
        If vorzeichen Is f.BtmErgebnisIst Then
            Aufrufen(f, "BtmErgebnisIst_Click", vorzeichen, EventArgs.Empty)
        Else
            Aufrufen(f, "BtmErgebnisPlus_Click", vorzeichen, EventArgs.Empty)
            Aufrufen(f, "lblErgebnis_Click", stiche, EventArgs.Empty)
        End If
    End Sub

    <Fact>
    Sub Karten_stehen_je_Farbe_vom_Ass_zur_Zwei()
        Dim f = Extras()
        ' These six cards go to the default seat, Nord. Although they are clicked as 13, 1, 5, the
        ' Pik label still reads "A 10 2", because each suit is listed from the ace down. Card 44
        ' is the fifth Treff card, the ten.
        For Each nr In {13, 1, 5, 26, 14, 44}
            Karte(f, nr)
        Next
        ' After switching to Ost, card 39 (Karo 2) and card 29 (Karo D) land in Ost's Karo label
        ' in rank order. Each dealt card's button is hidden.
        f.RBOst.Checked = True
        Karte(f, 39)
        Karte(f, 29)
        Assert.Equal("A 10 2 ", f.lblNordPik.Text)
        Assert.Equal("A 2 ", f.lblNordCoeur.Text)
        Assert.Equal("10 ", f.lblNordTreff.Text)
        Assert.Equal("D 2 ", f.lblOstKaro.Text)
        Assert.False(f.Btm29.Visible)
    End Sub

    <Fact>
    Sub Eine_vierzehnte_Karte_wird_abgewiesen()
        Dim f = Extras()
        ' Cards 1–13 fill Nord's Pik. Card 14 is refused with a message, so Coeur stays empty and
        ' Btm14 stays visible.
        Dim texte = Beantworten(Sub()
                                    For nr = 1 To 14
                                        Karte(f, nr)
                                    Next
                                End Sub)
        Assert.Equal("A K D B 10 9 8 7 6 5 4 3 2 ", f.lblNordPik.Text)
        Assert.Equal("", f.lblNordCoeur.Text)
        Assert.True(f.Btm14.Visible)
        Assert.Contains(texte, Function(t) t.Contains("Nord hat 13 Karten"))
    End Sub

    <Fact>
    Sub Ein_ausgeteiltes_Board_der_Serie_wird_gesichert_gelistet_geladen_und_geloescht()
        Dim f = Extras()
        ' frmBoarderstellen creates a series of two boards. Clicking the series list then puts one
        ' button per board into PanBoard.
        Using b As New frmBoarderstellen()
            Aufrufen(b, "frmBoarderstellen_Load", b, EventArgs.Empty)
            b.TBSerie.Text = "Herbst"
            b.TBAnzBo.Text = "2"
            Aufrufen(b, "BtmErstellen_Click", b, EventArgs.Empty)
        End Using
        Aufrufen(f, "LiBoSerie_Click", f.LiBoSerie, EventArgs.Empty)
        Assert.Equal(2, f.PanBoard.Controls.Count)
        ' Index 1 is the second board, whose dealer and vulnerability labels read Ost and NS.
        f.Button_click(f.PanBoard.Controls(1), EventArgs.Empty)
        Assert.Equal("Ost", f.lblTei1.Text)
        Assert.Equal("NS", f.lblGef1.Text)
        Dim texte = Beantworten(Sub()
                                    ' Seat index k (0 to 3) gets cards 13k+1 to 13k+13. For
                                    ' example, Ost is k=1 and gets 14–26, the whole Coeur suit.
                                    For Each Sitz In {f.RBNord, f.RBOst, f.RBSued, f.RBWest}
                                        Sitz.Checked = True
                                        For nr = 1 To 13
                                            Karte(f, nr + 13 * Array.IndexOf({f.RBNord, f.RBOst, f.RBSued, f.RBWest}, Sitz))
                                        Next
                                    Next
                                End Sub)
        ' When the 52nd card is dealt, the form reports it, writes Board2.bri into the series
        ' folder and lists the board.
        Assert.Contains(texte, Function(t) t.Contains("Alle 52 Karten"))
        Assert.True(File.Exists(Datei("C:\Alles Bridge 2.0\Boards\Herbst\Board2.bri")))
        Assert.Equal({"Board 2"}, f.LiBoBoards.Items.Cast(Of String)())
        ' Loading the saved board restores the deal: Ost again holds all of Coeur, and the dealt
        ' buttons such as Btm52 stay hidden.
        f.LiBoBoards.SelectedIndex = 0
        Aufrufen(f, "LiBoBoards_Click", f.LiBoBoards, EventArgs.Empty)
        Assert.Equal("A K D B 10 9 8 7 6 5 4 3 2 ", f.lblOstCoeur.Text)
        Assert.Equal("", f.lblOstPik.Text)
        Assert.False(f.Btm52.Visible)
        ' Deleting through the delete list removes the file and also clears the hand on screen.
        Aufrufen(f, "SerieLöschenToolStripMenuItem2_Click", f, EventArgs.Empty)
        f.LiBoBoLoesch.SelectedIndex = 0
        Beantworten(Sub() Aufrufen(f, "LiBoBoLoesch_Click", f.LiBoBoLoesch, EventArgs.Empty))
        Assert.False(File.Exists(Datei("C:\Alles Bridge 2.0\Boards\Herbst\Board2.bri")))
        Assert.Equal("", f.lblOstCoeur.Text)
    End Sub

    <Fact>
    Sub Eine_Zeile_des_Begleitzettels_wird_gescort()
        Dim f = Extras()
        ' Nrx is set before each line. The scores match board 1 with nobody vulnerable (4 S made =
        ' 120 + 300 = 420) and board 2 with West not vulnerable (3 N doubled down two = 300).
        f.Nrx = 1
        Zeile(f, f.lblSpielerSued, f.lblKontrakt4, f.lblKontraktPik, Nothing, f.BtmErgebnisIst)
        Aufrufen(f, "lblAusspiel_Click", f.lblAusspielCoeur, EventArgs.Empty)
        Aufrufen(f, "lblAusspiel_Click", f.lblAusspielA, EventArgs.Empty)
        Dim z = f.DGVScoreZet.Rows(0).Cells
        ' Column 6 holds the score. The lead is built from the suit click and then the card click.
        Assert.Equal({"S", "4 S", "=", "Coeur A", "420"}, {z(0).Value, z(1).Value, z(2).Value, z(3).Value, z(6).Value})
        f.Nrx = 2
        Zeile(f, f.lblSpielerWest, f.lblKontrakt3, f.lblKontraktSA, f.BtmKontraktX, f.BtmErgebnisMinus, f.lblErgebnis2)
        z = f.DGVScoreZet.Rows(1).Cells
        Assert.Equal({"W", "3 N x", "-2", "300"}, {z(0).Value, z(1).Value, z(2).Value, z(6).Value})
    End Sub

    <Fact>
    Sub Kontrierte_Teilkontrakte_in_Gefahr_und_rekontriert_erfuellt()
        Dim f = Extras()
        f.Nrx = 2
        ' Nrx 2 leaves Nord vulnerable. 1 S doubled +1 gives 60 + 50 + 50 + 200 = 360. 1 D
        ' redoubled +1 gives 80 + 50 + 100 + 400 = 630. 1 C redoubled made gives 80 + 50 + 100 =
        ' 230.
        Zeile(f, f.lblSpielerNord, f.lblKontrakt1, f.lblKontraktPik, f.BtmKontraktX, f.BtmErgebnisPlus, f.lblErgebnis1)
        Zeile(f, f.lblSpielerNord, f.lblKontrakt1, f.lblKontraktKaro, f.BtmKontraktXX, f.BtmErgebnisPlus, f.lblErgebnis1)
        Zeile(f, f.lblSpielerNord, f.lblKontrakt1, f.lblKontraktTreff, f.BtmKontraktXX, f.BtmErgebnisIst)
        Assert.Equal({"360", "630", "230"}, f.DGVScoreZet.Rows.Cast(Of DataGridViewRow).Take(3).Select(Function(r) r.Cells(6).Value))
    End Sub

    <Fact>
    Sub Rundpass_nach_einer_gescorten_Zeile_beginnt_eine_neue()
        Dim f = Extras()
        f.Nrx = 1
        ' On board 1, 1 H doubled +1 scores 60 + 50 + 50 + 100 = 260.
        Zeile(f, f.lblSpielerNord, f.lblKontrakt1, f.lblKontraktCoeur, f.BtmKontraktX, f.BtmErgebnisPlus, f.lblErgebnis1)
        ' A pass-out after a scored line fills the next row with PASS, no seat and 0. The
        ' following seat click then opens a third row.
        Aufrufen(f, "BtmKontraktRundpass_Click", f.BtmKontraktRundpass, EventArgs.Empty)
        Aufrufen(f, "lblSpieler_Click", f.lblSpielerOst, EventArgs.Empty)
        Dim z = f.DGVScoreZet.Rows(0).Cells
        Assert.Equal({"N", "1 H x", "+1", "260"}, {z(0).Value, z(1).Value, z(2).Value, z(6).Value})
        z = f.DGVScoreZet.Rows(1).Cells
        Assert.Equal({Nothing, "PASS", "0"}, {z(0).Value, z(1).Value, z(6).Value})
        Assert.Equal("O", f.DGVScoreZet.Rows(2).Cells(0).Value)
    End Sub
End Class
