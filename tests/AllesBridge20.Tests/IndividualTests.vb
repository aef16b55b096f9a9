''' <summary>Individual tournament: setup in frmIndividual, scoring in frmIndiScoren.</summary>
Public Class IndividualTests
    ''' <summary>A member list "Club" with seven members, as frmMitglieder saves it.</summary>
    Private Shared Sub Mitgliederliste()
        ' Writes the files the member list is read from. Aktuell.bri holds the name of the current
        ' list. Club.bri holds a count, then for each member the number, Frau or Herr by odd or
        ' even number, two name strings and a code string, written in that order.
        Dim Ordner = Datei("C:\Alles Bridge 2.0\Listen\Mitglieder\")
        Directory.CreateDirectory(Ordner)
        Using w As New BinaryWriter(File.Create(Ordner & "Aktuell.bri"))
            w.Write("Club")
        End Using
        Using w As New BinaryWriter(File.Create(Ordner & "Club.bri"))
            w.Write(7)
            For i = 1 To 7
                w.Write(i) : w.Write(If(i Mod 2 = 1, "Frau", "Herr")) : w.Write("Name" & i) : w.Write("Vor" & i) : w.Write("0100" & i)
            Next
        End Using
    End Sub

    ''' <summary>frmIndividual with an 8-player tournament of seven members and a guest, then Weiter.</summary>
    Private Shared Function Eingerichtet() As frmIndiScoren
        ' Builds an 8-player tournament. Seven names come from the member list and the eighth is a
        ' guest who is not on it. BtmWeiter then hands over to the default frmIndiScoren.
        NeuerDatenordner()
        Mitgliederliste()
        Startfenster()
        Dim f = Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual
        Aufrufen(f, "frmIndividual_Load", f, EventArgs.Empty)
        Aufrufen(f, "NeuturnierToolStripMenuItem_Click", f, EventArgs.Empty)
        f.CBSpiRu.SelectedItem = "8 Spieler, 7 Runden"
        For i = 1 To 8
            ' The names have the form "Salutation Vor<i> Name<i>", matching the list written
            ' above.
            f.CBNam.Text = If(i = 8, "Herr Otto Gast", If(i Mod 2 = 1, "Frau", "Herr") & " Vor" & i & " Name" & i)
            Aufrufen(f, "CBNam_KeyDown", f.CBNam, New KeyEventArgs(Keys.Enter))
        Next
        Aufrufen(f, "BtmWeiter_Click", f.BtmWeiter, EventArgs.Empty)
        Return Alles_Bridge_2._0.My.MyProject.Forms.frmIndiScoren
    End Function

    <Fact>
    Sub Einrichtung_schreibt_Turnierdaten_und_Startliste_die_das_Scoren_liest()
        Dim s = Eingerichtet()
        Dim f = Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual
        Try
            Dim Ordner = Datei("C:\Alles Bridge 2.0\Turnier\" & f.TBIndiTurNam.Text & "\")
            Assert.StartsWith("Indi ", f.TBIndiTurNam.Text)
            Using r As New BinaryReader(File.OpenRead(Ordner & "Turnierdaten.bri"))
                ' Turnierdaten.bri starts with four strings; the first and third match the 8
                ' players and 7 rounds that were chosen.
                Assert.Equal({"8", "1", "7", "3"}, {r.ReadString(), r.ReadString(), r.ReadString(), r.ReadString()})
            End Using
            Using r As New BinaryReader(File.OpenRead(Ordner & "Startliste.bri"))
                ' Startliste.bri holds a count, then for each player the number, the full name and
                ' the code.
                Assert.Equal(8, r.ReadInt32())
                Assert.Equal({"1", "Frau Vor1 Name1", "01001"}, {r.ReadString(), r.ReadString(), r.ReadString()})
            End Using
            Assert.False(f.Visible)
            Assert.Equal(21, s.PanBoards.Controls.Count)
            Assert.True(File.Exists(Ordner & "Board21.bri"))
            ' The ranking list shows salutation and surname. The guest row carries "XXXXX" in
            ' column 8.
            Assert.Equal({"Frau Name1", "Herr Gast"}, {s.DGVSiegliste.Rows(0).Cells(2).Value, s.DGVSiegliste.Rows(7).Cells(2).Value})
            Assert.Equal("XXXXX", s.DGVSiegliste.Rows(7).Cells(8).Value)
        Finally
            ' Both default instances are disposed so that the next test starts with fresh forms.
            s.Dispose()
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Sub Scores_eines_Boards_geben_Matchpunkte_und_Zwischenstand()
        Dim s = Eingerichtet()
        Try
            s.Button_click(s.PanBoards.Controls(0), EventArgs.Empty)
            Dim Z = s.DGVScoreZet
            Assert.Equal(3, Z.RowCount)
            ' +50 für die erste Zeile, -150 für die zweite, über die Knöpfe der Scoretafel.
            Aufrufen(s.Btm50, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Aufrufen(s.Btm150, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
            Assert.Equal({"50", "-150"}, {Trim(Z.Rows(0).Cells(3).Value), Trim(Z.Rows(1).Cells(3).Value)})
            ' The winners are NS of row 0 with +50 and OW of row 1, where NS lost 150. Each of
            ' these four players gets 2 matchpoints and everyone else 0.
            Dim Sieger = {CInt(Z.Rows(0).Cells(1).Value), CInt(Z.Rows(0).Cells(2).Value), CInt(Z.Rows(1).Cells(4).Value), CInt(Z.Rows(1).Cells(5).Value)}
            For Each Zeile As DataGridViewRow In s.DGVSiegliste.Rows
                If Zeile.IsNewRow Then Continue For
                Assert.Equal(If(Sieger.Contains(CInt(Zeile.Cells(1).Value)), 2, 0), CDbl(Zeile.Cells(3).Value))
            Next
            ' The ranking is sorted, so its first row is one of the winners.
            Assert.Contains(CInt(s.DGVSiegliste.Rows(0).Cells(1).Value), Sieger)
        Finally
            s.Dispose()
            Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual.Dispose()
        End Try
    End Sub

    <Fact>
    Sub Board_ablegen_behaelt_das_gescorte_Board_in_der_Siegerliste()
        Dim s = Eingerichtet()
        Try
            For Each Bo In {0, 1}
                s.Button_click(s.PanBoards.Controls(Bo), EventArgs.Empty)
                Aufrufen(s.Btm50, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                Aufrufen(s.Btm150, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
                ' BtmBoAbLeg stores each board. After two boards, the points of both remain in the
                ' ranking list.
                Aufrufen(s.BtmBoAbLeg, "OnClick", EventArgs.Empty)
            Next
            ' Zwei Boards mit je 8 Punkten (Top 2, vier Spieler erhalten 2).
            Assert.Equal(16.0, s.DGVSiegliste.Rows.Cast(Of DataGridViewRow).Sum(Function(Zeile) CDbl(Zeile.Cells(3).Value)))
        Finally
            s.Dispose()
            Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual.Dispose()
        End Try
    End Sub

    <Fact>
    Sub Board_2_fragt_bei_420_fuer_NS_in_Gefahr_nach()
        Dim s = Eingerichtet()
        Try
            s.Button_click(s.PanBoards.Controls(1), EventArgs.Empty)
            ' On board 2, with NS vulnerable, 420 (the non-vulnerable game score) triggers an
            ' "Ungewöhnlicher Score" message.
            Dim Texte = Meldungen.Beantworten(Sub() Aufrufen(s.Btm420, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
            Assert.Contains(Texte, Function(t) t.Contains("Ungewöhnlicher Score"))
        Finally
            s.Dispose()
            Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual.Dispose()
        End Try
    End Sub

    <Fact>
    Sub Gleichstand_an_der_Spitze_bei_zwei_Tischen_teilt_keine_Clubpunkte()
        Dim s = Eingerichtet()
        Try
            ' CPEinfügen runs first and GleichePunkte second. With a tie at the top and two
            ' tables, column 7 reads "keine".
            Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual.TBxFach.Text = "1"
            Aufrufen(s, "CPEinfügen")
            Aufrufen(s, "GleichePunkte")
            Assert.Equal("keine", s.DGVSiegliste.Rows(0).Cells(7).Value)
        Finally
            s.Dispose()
            Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual.Dispose()
        End Try
    End Sub

    <Fact>
    Sub Prozentscore_aus_der_Liste_markiert_auch_Ost()
        Dim s = Eingerichtet()
        Try
            s.Button_click(s.PanBoards.Controls(0), EventArgs.Empty)
            Dim Ost = CInt(s.DGVScoreZet.Rows(0).Cells(4).Value)
            s.CBProzent.SelectedItem = " 40 % 60"
            ' Choosing a percentage split from the list also marks the Ost player's row with "1"
            ' in column 11.
            Aufrufen(s, "CBProzent_DropDownClosed", s.CBProzent, EventArgs.Empty)
            Assert.Equal("1", s.DGVSiegliste.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(1).Value) = Ost).Cells(11).Value)
        Finally
            s.Dispose()
            Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual.Dispose()
        End Try
    End Sub

    <Fact>
    Sub Turnierdaten_zweimal_auf_den_Stick()
        Dim s = Eingerichtet()
        Try
            ' The folder is created so that the copy has a target. Running the copy twice must
            ' report success both times.
            Directory.CreateDirectory(Datei("I:\"))
            Dim Texte As New List(Of String)
            For k = 1 To 2
                Texte.AddRange(Meldungen.Beantworten(Sub() Aufrufen(s, "TurnierdatenAufDenStickToolStripMenuItem_Click", s, EventArgs.Empty)))
            Next
            Assert.Equal(2, Texte.Where(Function(t) t.Contains("erfolgreich")).Count())
        Finally
            s.Dispose()
            Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual.Dispose()
        End Try
    End Sub

    <Fact>
    Sub Enter_auf_gespeichertem_Score_laesst_ihn_stehen_und_Prozent_ohne_Zahl_wird_abgewiesen()
        Dim s = Eingerichtet()
        Try
            s.Button_click(s.PanBoards.Controls(0), EventArgs.Empty)
            Aufrufen(s.Btm50, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            ' Moving down, up and pressing Enter over a stored score must leave it unchanged.
            ' Entering "60%x" is then refused, so 50 remains.
            For Each Taste In {Keys.Down, Keys.Up, Keys.Enter}
                Aufrufen(s, "TBScoNS_KeyDown", s.TBScoNS, New KeyEventArgs(Taste))
            Next
            s.TBScoNS.Text = "60%x"
            Aufrufen(s, "TBScoNS_KeyDown", s.TBScoNS, New KeyEventArgs(Keys.Enter))
            Assert.Equal("50", Trim(s.DGVScoreZet.Rows(0).Cells(3).Value))
        Finally
            s.Dispose()
            Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual.Dispose()
        End Try
    End Sub

    <Fact>
    Sub Boards_von_bis_gedruckt_dann_ein_Board_per_Knopf()
        Dim s = Eingerichtet()
        Dim d As New frmIndiBoarddruck()
        Try
            For Each p In {d.PrintDocument1, d.PrintDocument2}
                ' The preview controller renders pages in memory, so printing never reaches a
                ' printer.
                p.PrintController = New Drawing.Printing.PreviewPrintController
            Next
            Aufrufen(d, "frmIndiBoarddruck_Load", d, EventArgs.Empty)
            d.TBBoVon.Text = "x"
            ' A non-numeric start number gives exactly one message.
            Assert.Contains("Ungültige Boardnummer!", Meldungen.Beantworten(Sub() Aufrufen(d, "TBBoVon_KeyDown", d.TBBoVon, New KeyEventArgs(Keys.Enter))).Single())
            d.TBBoVon.Text = "1" : d.TBBoBis.Text = "2"
            Aufrufen(d, "BtmStartDruck_Click", d, EventArgs.Empty)
            ' After printing boards 1–2, clicking the button at index 2 fills DGVBoard1.
            d.Button_click(d.PanBoards.Controls(2), EventArgs.Empty)
            Assert.NotNull(d.DGVBoard1.Rows(0).Cells(1).Value)
        Finally
            d.Dispose()
            s.Dispose()
            Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual.Dispose()
        End Try
    End Sub

    <Fact>
    Sub Zwei_Splitscores_eines_Boards_werden_aneinander_gemessen()
        Dim s = Eingerichtet()
        Try
            s.Button_click(s.PanBoards.Controls(0), EventArgs.Empty)
            ' A split score reads "NS&OW", and each half is matched only against the same half of
            ' the other row. NS 100 loses to 200, giving 0,0 and 2. The OW half ranks the other
            ' way, so -100 beats 50 and scores 2.
            For Each Score In {"100&-100", "200&50"}
                s.TBScoNS.Text = Score
                Aufrufen(s, "TBScoNS_KeyDown", s.TBScoNS, New KeyEventArgs(Keys.Enter))
            Next
            ' NS against 100 and 200, OW against -100 and 50
            Assert.Equal({"0,0/2", "2/0,0"}, Enumerable.Range(0, 2).Select(Function(r) CStr(s.DGVScoreZet.Rows(r).Cells(0).Value) & "/" & CStr(s.DGVScoreZet.Rows(r).Cells(6).Value)).ToArray())
            Assert.Equal("200&50", s.DGVScoreZet.Rows(1).Cells(3).Value)
        Finally
            s.Dispose()
            Alles_Bridge_2._0.My.MyProject.Forms.frmIndividual.Dispose()
        End Try
    End Sub
End Class
