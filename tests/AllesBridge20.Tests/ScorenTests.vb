''' <summary>Pair scoring (frmScoren): matchpoints of a board, the ranking with a sit-out upgrade, the saved ranking.</summary>
Public Class ScorenTests
    ''' <summary>A scoring window for the tournament "Test" in a fresh data folder, without its Load.</summary>
    Private Function Scoring() As frmScoren
        NeuerDatenordner()
        Directory.CreateDirectory(Datei("C:\Alles Bridge 2.0\Turnier\Test"))
        Dim f As New frmScoren()
        f.LW = "C:\"
        f.Turnam = "Test"
        ' Turnam is public and dfDat is private and set by reflection; with Load skipped, these
        ' name the tournament for the routines under test.
        f.GetType().GetField("dfDat", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(f, "Test")
        Return f
    End Function

    ''' <summary>Scores the rows (NS pair, score, OW pair) as one board and returns "NS/OW" matchpoints per row.</summary>
    Private Function Board(f As frmScoren, ParamArray zeilen() As Object) As String()
        f.DGVScoreZet.Rows.Clear()
        ' Arguments come in triples of North-South pair, score and East-West pair; columns 0 and 4
        ' start empty for the matchpoints.
        For i = 0 To zeilen.Length - 1 Step 3
            f.DGVScoreZet.Rows.Add(Nothing, zeilen(i), zeilen(i + 1), zeilen(i + 2), Nothing)
        Next
        Aufrufen(f, "Boardscoren")
        ' RowCount - 1 leaves out the grid's last row. CStr of an empty cell gives an empty
        ' string, so a row without points reads "/".
        Return Enumerable.Range(0, f.DGVScoreZet.RowCount - 1).Select(Function(r) CStr(f.DGVScoreZet.Rows(r).Cells(0).Value) & "/" & CStr(f.DGVScoreZet.Rows(r).Cells(4).Value)).ToArray()
    End Function

    <Fact>
    Sub Matchpunkte_mit_Gleichstand()
        Using f = Scoring()
            ' Four results make a top of 6, two per comparison over three comparisons. 100 beats
            ' all three for 6; each 50 beats -200 and ties the other for 2 + 1 = 3; -200 gets 0.
            ' East-West mirror these, and zero is written as 0,0.
            Assert.Equal({"6/0,0", "3/3", "3/3", "0,0/6"}, Board(f, 1, "100", 6, 2, "50", 7, 3, "50", 8, 4, "-200", 9))
        End Using
    End Sub

    <Fact>
    Sub Matchpunkte_mit_fehlendem_Paar_auf_die_volle_Zahl_hochgerechnet()
        Using f = Scoring()
            ' three results against each other (top 4), raised by 4/3 to the top of 6
            Assert.Equal({"5,3/0,7", "/", "2,7/3,3", "0,7/5,3"}, Board(f, 1, "200", 6, 2, "Paar fehlt", 7, 3, "100", 8, 4, "-50", 9))
        End Using
    End Sub

    <Fact>
    Sub Fouled_Board_gibt_der_Paragraphen_Zeile_60_Prozent_und_rechnet_die_anderen_hoch()
        Using f = Scoring()
            ' Six rows make a top of 10. The § row holds 6 for both sides, and each played row's
            ' two values add up to 10, with the lowest and highest scores mirrored.
            Assert.Equal({"6/6", "0,2/9,8", "2,6/7,4", "5/5", "7,4/2,6", "9,8/0,2"},
                         Board(f, 1, "§620", 7, 2, "100", 8, 3, "200", 9, 4, "300", 10, 5, "400", 11, 6, "500", 12))
        End Using
    End Sub

    <Fact>
    Sub Splitscore_NS_aus_dem_ersten_OW_aus_dem_zweiten_Score()
        Using f = Scoring()
            ' Row 1 counts as 100 for North-South and -100 for East-West. For North-South, 100
            ' beats 50 and -200, giving 4. For East-West, where lower is better, -100 beats 200
            ' and 50 and loses to -200, giving 4. Pair 3's East-West 50 is measured against -100,
            ' so it gets only 2.
            Assert.Equal({"4/4", "6/0,0", "2/2", "0,0/6"}, Board(f, 1, "100&-100", 6, 2, "200", 7, 3, "50", 8, 4, "-200", 9))
            Assert.Equal("100&-100", f.DGVScoreZet.Rows(0).Cells(2).Value)
            ' two split rows: NS against the first variants, OW against the second ones
            Assert.Equal({"4/4", "6/1", "2/1", "0,0/6"}, Board(f, 1, "100&-100", 6, 2, "200&50", 7, 3, "50", 8, 4, "-200", 9))
        End Using
    End Sub
    ''' <summary>Writes Board(nr).bri in the layout frmScoren reads: count, then NS-MP, NS pair, score, OW pair, OW-MP.</summary>
    Private Sub BoardDatei(nr As Integer, ParamArray zeilen() As Object)
        Using w As New BinaryWriter(File.Create(Datei("C:\Alles Bridge 2.0\Turnier\Test\Board" & nr & ".bri")))
            ' The row count is the item count divided by 5. Positions 1 and 3 of each row are
            ' written as Int32 pair numbers, and the rest as strings.
            w.Write(zeilen.Length \ 5)
            For i = 0 To zeilen.Length - 1
                If i Mod 5 = 1 Or i Mod 5 = 3 Then w.Write(CInt(zeilen(i))) Else w.Write(CStr(zeilen(i)))
            Next
        End Using
    End Sub

    <Fact>
    Sub Siegerliste_mit_Aufwertung_Sonderpunkten_und_Prozent_gesichert_und_gelesen()
        Using f = Scoring()
            ' Board 1 has three rows and a top of 4. Board 2 has only pairs 1, 2, 4 and 5 and a
            ' top of 2, so pairs 3 and 6 miss it.
            BoardDatei(1, "4", 1, "100", 4, "0", "0", 2, "-100", 5, "4", "2", 3, "50", 6, "2")
            BoardDatei(2, "2", 1, "200", 5, "0", "0", 2, "-50", 4, "2")
            f.GesBoard = 2
            ' Two buttons, one per board, because Load does not create them here.
            For b = 1 To 2
                f.PanBoards.Controls.Add(New Button With {.BackColor = Drawing.Color.White})
            Next
            For p = 1 To 6
                ' Cell 10 is 1 for pairs 3 and 6, the two that miss board 2; cell 11 gives pair 2
                ' the value 0,5.
                f.DGVSiegliste.Rows.Add(Nothing, p, "Paar " & p, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, If(p = 3 Or p = 6, "1", Nothing), If(p = 2, "0,5", Nothing), Nothing, Nothing)
            Next
            Aufrufen(f, "SiegerlisteMitFertigenBoardsErstellen")
            Aufrufen(f, "SiegerlisteSortMitRang")
            Dim zeile = Function(r As Integer) String.Join(" ", Enumerable.Range(0, 7).Select(Function(c) CStr(f.DGVSiegliste.Rows(r).Cells(c).Value)))
            ' Pair 1 has 4 + 2 = 6, the most any pair can get, so 100%. Pair 5's 4 of 6 is 66,67
            ' and pair 4's 2 of 6 is 33,33.
            Assert.Equal("1. 1 Paar 1 6  6 100", zeile(0))
            ' Pairs 3, 5 and 6 tie at 4 and share rank 2, so their row order is open; the rank
            ' prefix is cut off and the rows are sorted. Pairs 3 and 6 show 50, their 2 of 4 on
            ' board 1.
            Assert.Equal({"3 Paar 3 2 2 4 50", "5 Paar 5 4  4 66,67", "6 Paar 6 2 2 4 50"}, Enumerable.Range(1, 3).Select(Function(r) zeile(r).Substring(3)).OrderBy(Function(z) z).ToArray())
            ' After three pairs tie at rank 2, the next rank is 5.
            Assert.Equal("5. 4 Paar 4 2  2 33,33", zeile(4))
            ' Pair 2 scored nothing, so the 0,5 from cell 11 is its whole total, 8,33% of 6.
            Assert.Equal("6. 2 Paar 2 0  0,5 8,33", zeile(5))

            Aufrufen(f, "SiegerlisteSichern")
            f.DGVSiegliste.Rows.Clear()
            Aufrufen(f, "SiegerlisteAusDerDateiAuslesen")
            ' RowCount includes one grid row beyond the six pairs read back.
            Assert.Equal(7, f.DGVSiegliste.RowCount)
            Assert.Equal("1. 1 Paar 1 6  6 100", zeile(0))
            Assert.Equal("0,5", f.DGVSiegliste.Rows(5).Cells(11).Value)
        End Using
    End Sub
    <Fact>
    Sub Siegerliste_ordnet_Gesamtpunkte_unter_einem_Punkt_Abstand_richtig()
        Using f = Scoring()
            For Each gesP In New Object() {18.6D, 19.3D, Nothing, 19D}
                f.DGVSiegliste.Rows.Add(Nothing, Nothing, Nothing, Nothing, Nothing, gesP)
            Next
            Aufrufen(f, "SiegerlisteSortMitRang")
            ' 19,3, 19 and 18,6 differ by less than one point yet rank in order, and the row
            ' without a total comes last with rank 4.
            Assert.Equal({"1. 19,3", "2. 19", "3. 18,6", "4. "}, Enumerable.Range(0, 4).Select(Function(r) f.DGVSiegliste.Rows(r).Cells(0).Value & " " & CStr(f.DGVSiegliste.Rows(r).Cells(5).Value)).ToArray())
        End Using
    End Sub

    ''' <summary>A single-section Mitchell (3 tables, 3 rounds of 2 boards unless given) set up through the pair window's own writer.</summary>
    Private Sub Mitchellturnier(fehlendesPaar As String, Optional tische As Integer = 3, Optional runden As Integer = 3)
        NeuerDatenordner()
        Startfenster()
        Alles_Bridge_2._0.My.MyProject.Forms.frmPaarturnier = Nothing
        ' Both default windows are reset so that this data folder gets fresh ones.
        Alles_Bridge_2._0.My.MyProject.Forms.frmBridgematePaar = Nothing
        Dim p = Alles_Bridge_2._0.My.MyProject.Forms.frmPaarturnier
        p.LW = "C:\"
        p.TBTurNam.Text = "Mitchell"
        Directory.CreateDirectory(Datei("C:\Alles Bridge 2.0\Turnier\Mitchell"))
        p.RBAbtMitchell.Checked = True
        For Each t In {p.TBAnzAbt, p.TBAnzAbtGes, p.TBxFach, p.TBMiTiplNS}
            t.Text = "1"
        Next
        ' Integers go into the text boxes by implicit conversion; East-West numbering starts one
        ' past the table count, as the pair window itself fills it.
        p.TBAnzTisch.Text = tische : p.TBAnzRu.Text = runden : p.TBAnzBoRu.Text = "2" : p.TBMiTiPlOW.Text = tische + 1 : p.TBFehlPaar.Text = fehlendesPaar
        ' Saving through the pair window's own routine writes the files that frmScoren_Load reads.
        Aufrufen(p, "Turnierdatensichern")
    End Sub

    ''' <summary>Opens a board by its button and enters the scores through the score box.</summary>
    Private Sub BoardEingeben(f As frmScoren, nr As Integer, ParamArray scores() As String)
        ' Buttons are numbered from 0, so board nr is Controls(nr - 1); calling without scores
        ' only opens the board.
        Aufrufen(f, "Button_click", f.PanBoards.Controls(nr - 1), EventArgs.Empty)
        For Each score In scores
            f.TBScoNS.Text = score
            Aufrufen(f, "TBScoNS_KeyDown", f.TBScoNS, New KeyEventArgs(Keys.Enter))
        Next
    End Sub

    <Fact>
    Sub Board_eines_Mitchellturniers_eingeben_gibt_Matchpunkte_und_Siegerliste()
        Mitchellturnier("")
        Using f As New frmScoren()
            Aufrufen(f, "frmScoren_Load", f, EventArgs.Empty)
            ' 3 rounds of 2 boards make 6 boards.
            Assert.Equal(6, f.PanBoards.Controls.Count)
            BoardEingeben(f, 1, "42", "45", "-5")
            ' Scores 42, 45 and -5 from three tables give a top of 4: 45 tops, 42 beats only -5,
            ' and -5 gets 0.
            Assert.Equal({"2/2", "4/0,0", "0,0/4"}, Enumerable.Range(0, 3).Select(Function(r) CStr(f.DGVScoreZet.Rows(r).Cells(0).Value) & "/" & CStr(f.DGVScoreZet.Rows(r).Cells(4).Value)).ToArray())
            Assert.Equal("Siegerliste nach  1  Boards", f.lblSiegStand.Text)
            Dim paar3 = f.DGVSiegliste.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "3")
            ' Pair 3 has 4 of a top of 4, which is 100%. Two pairs got 4, so it sits in one of the
            ' first two rows.
            Assert.Equal("4 4 100", CStr(paar3.Cells(3).Value) & " " & CStr(paar3.Cells(5).Value) & " " & CStr(paar3.Cells(6).Value))
            Assert.True(paar3.Index < 2)
        End Using
    End Sub

    <Fact>
    Sub Wieder_geoeffnet_behalten_die_aussetzenden_Paare_ihre_Aufwertung()
        Mitchellturnier("6")
        Using f As New frmScoren()
            Aufrufen(f, "frmScoren_Load", f, EventArgs.Empty)
            BoardEingeben(f, 1, "42", "45")
        End Using
        Using f As New frmScoren()
            Aufrufen(f, "frmScoren_Load", f, EventArgs.Empty)
            ' With pair 6 missing, only five pairs are listed. After reopening, pairs 1 to 3 still
            ' have their 1 in cell 10, while pairs 4 and 5 have none.
            Assert.Equal({"1:1", "2:1", "3:1", "4:", "5:"}, f.DGVSiegliste.Rows.Cast(Of DataGridViewRow)().Take(5).Select(Function(r) CStr(r.Cells(1).Value) & ":" & CStr(r.Cells(10).Value)).OrderBy(Function(z) z).ToArray())
        End Using
    End Sub

    <Fact>
    Sub Enter_auf_leerem_Score_wiederholt_den_Score_darueber()
        Mitchellturnier("")
        Using f As New frmScoren()
            Aufrufen(f, "frmScoren_Load", f, EventArgs.Empty)
            ' The empty entry repeats 42. The two 42s tie, so each gets 1 + 2 = 3 for North-South
            ' and 1 for East-West; -5 gets 0.
            BoardEingeben(f, 1, "42", "", "-5")
            Assert.Equal({"3/1", "3/1", "0,0/4"}, Enumerable.Range(0, 3).Select(Function(r) CStr(f.DGVScoreZet.Rows(r).Cells(0).Value) & "/" & CStr(f.DGVScoreZet.Rows(r).Cells(4).Value)).ToArray())
        End Using
    End Sub

    <Fact>
    Sub Board_ablegen_nach_wieder_geoeffnetem_Board_gibt_den_Endstand()
        Mitchellturnier("")
        Using f As New frmScoren()
            f.Show()
            For b = 1 To 6
                BoardEingeben(f, b, "0", "0", "0")
            Next
            ' Boards 1 and 2 are opened again without new scores before the board is filed.
            BoardEingeben(f, 1)
            BoardEingeben(f, 2)
            Aufrufen(f, "BtmBoAbLeg_Click", f.BtmBoAbLeg, EventArgs.Empty)
            Assert.Equal("Siegerliste Endstand", f.lblSiegStand.Text)
        End Using
    End Sub

    <Fact>
    Sub Mitchell_mit_weniger_Runden_als_Tischen_misst_jedes_Paar_an_seinen_Boards()
        ' 7 tables, 5 rounds of 2 boards: 14 boards, each played 5 times (top 8), each pair plays 10 (top 80)
        Mitchellturnier("", 7, 5)
        Using f As New frmScoren()
            Aufrufen(f, "frmScoren_Load", f, EventArgs.Empty)
            For b = 1 To 14
                BoardEingeben(f, b, "0", "0", "0", "0", "0")
            Next
            Aufrufen(f, "BtmBoAbLeg_Click", f.BtmBoAbLeg, EventArgs.Empty)
            ' Every score is 0, so every comparison ties: 4 of 8 per board, 40 over 10 boards,
            ' half of 80.
            Assert.Equal("40 Punkte = 50%", f.lbl50Proz.Text)
            Assert.All(Enumerable.Range(0, 14).Select(Function(r) CStr(f.DGVSiegliste.Rows(r).Cells(5).Value) & " " & CStr(f.DGVSiegliste.Rows(r).Cells(6).Value)), Sub(z) Assert.Equal("40 50", z))
        End Using
    End Sub

    <Fact>
    Sub Turnierdaten_zweimal_auf_den_Stick()
        Mitchellturnier("")
        ' Drive I: has to exist for the transfer.
        Directory.CreateDirectory(Datei("I:"))
        Using f As New frmScoren()
            Aufrufen(f, "frmScoren_Load", f, EventArgs.Empty)
            For i = 1 To 2
                ' Single checks that each click shows exactly one message, so the second transfer
                ' over the first also succeeds.
                Assert.Equal("Die Daten wurden erfolgreich übertragen", Meldungen.Beantworten(Sub() f.TurnierdatenAufDenStickToolStripMenuItem.PerformClick()).Single().Trim())
            Next
        End Using
    End Sub

    <Fact>
    Sub Verkuerzter_Mitchell_wertet_ein_aussetzendes_Paar_auf_die_Boards_eines_vollen_Paars_auf()
        ' 7 tables, 5 rounds of 2 boards, pair 14 missing: a full pair plays 10 boards (top 80), the NS
        ' pairs that meet pair 14 play 8. Pair 6 tops its boards; pair 3 is second to it on boards 5, 6, 13
        ' and 14 and tops its other four.
        Mitchellturnier("14", 7, 5)
        Using f As New frmScoren()
            Aufrufen(f, "frmScoren_Load", f, EventArgs.Empty)
            Dim scores = {({"0", "0", "100", "0"}), ({"0", "0", "100", "0"}), ({"100", "0", "0", "0", "200"}), ({"0", "100", "0", "0"}),
                          ({"0", "0", "100", "0", "0"}), ({"100", "0", "0", "0"}), ({"100", "0", "0", "50"})}
            For b = 1 To 14
                ' (b - 1) \ 2 gives boards 1 and 2 the first list, 3 and 4 the second, and so on;
                ' the list length is the number of results each board gets.
                BoardEingeben(f, b, scores((b - 1) \ 2))
            Next
            Aufrufen(f, "BtmBoAbLeg_Click", f.BtmBoAbLeg, EventArgs.Empty)
            ' Columns 0, 1, 4, 5 and 6 are the rank, the pair, the amount added, the total and the
            ' percent. For pair 3, 66,2 - 53 = 13,2 and 66,2 of 80 is 82,75%; for pair 6, 76 of 80
            ' is 95%.
            Dim zeile = Function(r As Integer) String.Join(" ", {0, 1, 4, 5, 6}.Select(Function(c) CStr(f.DGVSiegliste.Rows(r).Cells(c).Value)))
            ' pair 3: 53 points over 8 boards (top 64), raised to 10 boards: 66,2 of 80
            Assert.Equal({"1. 6  76,0 95,0", "2. 3 13,2 66,2 82,75"}, {zeile(0), zeile(1)})
            ' club points of the separate ranking with factor 0,5: 13 pairs give 7 NS and 6 OW ranks
            Alles_Bridge_2._0.My.MyProject.Forms.frmPaarturnier.TBxFach.Text = "0,5"
            ' The separate ranking uses the factor set in the pair window's TBxFach just before.
            Aufrufen(f, "BtmGetrSieglist_Click", f.BtmGetrSieglist, EventArgs.Empty)
            Assert.Equal({"7", "5", "3", "7", "5", "3"}, {1, 2, 3, 9, 10, 11}.Select(Function(r) CStr(f.DGVGetrSiLI.Rows(r).Cells(7).Value)))
        End Using
    End Sub

    <Fact>
    Sub Paragraphen_Zeilen_bekommen_ihre_festen_Prozente_und_die_gespielte_60()
        Using f = Scoring()
            ' three § rows: the lowest number 50%70, the two tied above it 65%55
            Assert.Equal({"5/7", "6,5/5,5", "6,5/5,5"}, Board(f, 1, "§100", 7, 2, "§200", 8, 3, "§200", 9, 4, "100", 10, 5, "200", 11, 6, "300", 12).Take(3))
            ' first and third equal and above the second
            Assert.Equal({"6,5/5,5", "5/7", "6,5/5,5"}, Board(f, 1, "§300", 7, 2, "§100", 8, 3, "§300", 9, 4, "100", 10, 5, "200", 11, 6, "300", 12).Take(3))
            ' four § rows: the one played row gets 60% of the top of 8, not rescaled above it
            Assert.Equal("4,8/4,8", Board(f, 1, "§620", 6, 2, "§610", 7, 3, "§600", 8, 4, "§590", 9, 5, "100", 10)(4))
            ' two played rows keep their fixed 65%55 against each other
            Assert.Equal({"6,5/5,5", "5,5/6,5"}, Board(f, 1, "    200", 7, 2, "    100", 8, 3, "§150", 9, 4, "§50", 10, 5, "§120", 11, 6, "§80", 12).Take(2))
        End Using
    End Sub

    <Fact>
    Sub Mitchell_mit_zwei_Abteilungen_bekommt_Knoepfe_fuer_die_groessere()
        Mitchellturnier("", 4, 4)
        Dim p = Alles_Bridge_2._0.My.MyProject.Forms.frmPaarturnier
        ' Section 1 is saved first, with two sections in total and 4 tables and 4 rounds, giving 8
        ' boards. Section 2 then has 3 tables, 3 rounds, North-South numbers from 9 and East-West
        ' from 12.
        p.TBAnzAbtGes.Text = "2" : Aufrufen(p, "Turnierdatensichern")
        p.TBAnzAbt.Text = "2" : p.TBAnzTisch.Text = "3" : p.TBAnzRu.Text = "3" : p.TBMiTiplNS.Text = "9" : p.TBMiTiPlOW.Text = "12"
        Aufrufen(p, "Turnierdatensichern")
        Using f As New frmScoren()
            f.LW = "C:\"
            Dim fl = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
            f.GetType().GetField("dfDat", fl).SetValue(f, "Mitchell")
            f.GetType().GetField("anzAbtges", fl).SetValue(f, 2)
            Aufrufen(f, "HowellMitchellBoardButtonsAuflisten")
            ' Section 1 has 8 boards and section 2 has 6, so the buttons follow the larger.
            Assert.Equal(8, f.GesBoard)
        End Using
    End Sub

    <Fact>
    Sub Doppelhowell_ohne_erste_Paarnummer_legt_die_Boards_an()
        Mitchellturnier("", 3, 5)
        Dim p = Alles_Bridge_2._0.My.MyProject.Forms.frmPaarturnier
        p.TBTurNam.Text = "Howell" : Directory.CreateDirectory(Datei("C:\Alles Bridge 2.0\Turnier\Howell"))
        ' Double Howell, with the Mitchell fields and the first pair number emptied.
        p.RBDoHowell.Checked = True : p.TBMiTiplNS.Text = "" : p.TBMiTiPlOW.Text = "" : p.TBErstPaNum.Text = ""
        Aufrufen(p, "Turnierdatensichern")
        Using f As New frmScoren()
            Aufrufen(f, "frmScoren_Load", f, EventArgs.Empty)
            ' Load has to create the board files of section 1 even without a first pair number.
            Assert.True(File.Exists(Datei("C:\Alles Bridge 2.0\Turnier\Howell\Abt1\Board1.bri")))
        End Using
    End Sub

    <Fact>
    Sub Korrigierter_Prozentscore_nimmt_die_alten_Markierungen_zurueck()
        Mitchellturnier("")
        Using f As New frmScoren()
            Aufrufen(f, "frmScoren_Load", f, EventArgs.Empty)
            Aufrufen(f, "Button_click", f.PanBoards.Controls(0), EventArgs.Empty)
            ' The ranking row of the North-South pair on the first score row.
            Dim NS = f.DGVSiegliste.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = CStr(f.DGVScoreZet.Rows(0).Cells(1).Value))
            For Each Wahl In {" 60 % 40", " 40 % 60"}
                ' A left click on column 2 of row 0 opens the percent choice, and closing the
                ' drop-down confirms each choice.
                Aufrufen(f, "DGVScoreZet_CellMouseClick", f.DGVScoreZet, New DataGridViewCellMouseEventArgs(2, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
                f.CBProzent.SelectedItem = Wahl
                Aufrufen(f, "CBProzent_DropDownClosed", f.CBProzent, EventArgs.Empty)
            Next
            ' After 60%40 is replaced by 40%60, the pair's cell 12 is empty and cell 13 holds 1,
            ' so the mark from the first choice is taken back.
            Assert.Equal(":1", CStr(NS.Cells(12).Value) & ":" & CStr(NS.Cells(13).Value))
        End Using
    End Sub

    <Fact>
    Sub Enter_auf_gespeichertem_Score_laesst_ihn_stehen_und_Prozent_ohne_Zahl_wird_abgewiesen()
        Mitchellturnier("")
        Using f As New frmScoren()
            Aufrufen(f, "frmScoren_Load", f, EventArgs.Empty)
            BoardEingeben(f, 1, "42", "45", "-5")
            Aufrufen(f, "DGVScoreZet_CellMouseClick", f.DGVScoreZet, New DataGridViewCellMouseEventArgs(2, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
            ' Enter with the stored score selected and the box untouched leaves the score as it
            ' was.
            Aufrufen(f, "TBScoNS_KeyDown", f.TBScoNS, New KeyEventArgs(Keys.Enter))
            f.TBScoNS.Text = "60%"
            ' The entry 60% is not accepted either.
            Aufrufen(f, "TBScoNS_KeyDown", f.TBScoNS, New KeyEventArgs(Keys.Enter))
            ' Scores are stored at ten times the typed value, so 42 reads 420; Trim drops any
            ' padding in the cell.
            Assert.Equal({"420", "450", "-50"}, Enumerable.Range(0, 3).Select(Function(r) CStr(f.DGVScoreZet.Rows(r).Cells(2).Value).Trim()).ToArray())
        End Using
    End Sub
End Class
