''' <summary>Pair tournament setup (frmPaarturnier): new tournament, start list, tournament data, "Weiter", existing tournaments.</summary>
Public Class PaarturnierTests
    ''' <summary>
    ''' Every tournament gets its own folder below this path; the tests append the tournament name.
    ''' </summary>
    Const Ordner As String = "C:\Alles Bridge 2.0\Turnier\"

    ''' <summary>A shown frmPaarturnier, loaded in a new data folder (or the current one) with a member list of four members.</summary>
    Function Paarturnier(Optional neuerOrdner As Boolean = True) As frmPaarturnier
        If neuerOrdner Then
            NeuerDatenordner()
            Startfenster()
            Directory.CreateDirectory(Datei("C:\Alles Bridge 2.0\Listen\Mitglieder"))
            Using w As New BinaryWriter(File.Create(Datei("C:\Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri")))
                w.Write("Club")
            End Using
            Using w As New BinaryWriter(File.Create(Datei("C:\Alles Bridge 2.0\Listen\Mitglieder\Club.bri")))
                w.Write(4)
                For Each m In {"Frau Albers 10001", "Herr Becker 10002", "Frau Claasen 10003", "Herr Dietz 10004"}
                    ' Each record holds the running number 1, Anrede, Name, the text "leer" as
                    ' Vorname, and the DBV-ID. The entry text used later, such as Albers_Frau, is
                    ' Name and Anrede joined by an underscore.
                    w.Write(1) : w.Write(m.Split(" "c)(0)) : w.Write(m.Split(" "c)(1)) : w.Write("leer") : w.Write(m.Split(" "c)(2))
                Next
            End Using
        End If
        ' Setting the My.Forms default instance to Nothing disposes the old window, so the next
        ' access builds a new frmPaarturnier, and Show runs its Load.
        Alles_Bridge_2._0.My.MyProject.Forms.frmPaarturnier = Nothing
        Dim f = Alles_Bridge_2._0.My.MyProject.Forms.frmPaarturnier
        f.Show()
        Return f
    End Function

    ''' <summary>Answers the next message boxes in turn: a timer sets their result while they wait.</summary>
    Sub Antworten(ParamArray ergebnisse() As DialogResult)
        ' Call this before the action that shows the box, because the box blocks the test. The
        ' WinForms timer ticks on the UI thread through the box's own message loop every 200 ms.
        Dim rest As New Queue(Of DialogResult)(ergebnisse)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' Only open forms whose type is named MessageBoxForm are touched.
                               ' Each one gets the next queued result, and the timer stops once
                               ' the queue is empty.
                               For Each m In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                   m.DialogResult = rest.Dequeue()
                                   If rest.Count = 0 Then t.Stop()
                               Next
                           End Sub
        t.Start()
    End Sub

    Function Feld(ziel As Object, name As String) As Object
        ' Reads an instance field, public or not, by reflection. GetField returns Nothing for an
        ' unknown name, so a misspelt name ends in a NullReferenceException.
        Return ziel.GetType().GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(ziel)
    End Function

    Sub Enter(f As frmPaarturnier, feldName As String, text As String)
        ' Find searches child controls recursively; the first match is cast to TextBox, so a
        ' control of another type fails here.
        Dim tb = CType(f.Controls.Find(feldName, True)(0), TextBox)
        tb.Text = text
        ' All the tournament data fields share this KeyDown handler, and Enter triggers its check
        ' of the value.
        Aufrufen(f, "Turnierdatenfeld_KeyDown", tb, New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>Three pairs through the entry fields and the tournament data of one Howell section.</summary>
    Sub Eingeben(f As frmPaarturnier, name As String)
        f.TBTurNam.Text = name
        ' The private TurNam is set by reflection together with TBTurNam and the folder, instead
        ' of going through Neuturnier.
        f.GetType().GetField("TurNam", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(f, name)
        Directory.CreateDirectory(Datei(Ordner & name))
        For Each p In {({"1", "Albers_Frau", "Becker_Herr"}), ({"2", "Claasen_Frau", "Dietz_Herr"})}
            f.TBPaarNr.Text = p(0) : f.CBNam1.Text = p(1)
            ' The Leave handlers turn the typed member into Frau Albers with DBV-ID 10001, as the
            ' start list rows show.
            Aufrufen(f, "CBNam1_Leave", f.CBNam1, EventArgs.Empty)
            f.CBNam2.Text = p(2)
            Aufrufen(f, "CBNam2_Leave", f.CBNam2, EventArgs.Empty)
        Next
        f.TBPaarNr.Text = "3" : f.CBNam1.Text = "Frau Gast" : f.CBNam2.Text = "Herr Besuch"
        ' Pair 3 uses names that are not in the member list and goes in through the guest button,
        ' which leaves both DBV-ID cells empty.
        Aufrufen(f, "BtmGastAuf_Click", f.BtmGastAuf, EventArgs.Empty)
        ' One section of one in total, factor 1, 2 tables, 3 rounds of 4 boards, and pair 4
        ' missing; each value is confirmed with Enter so that the field's check runs.
        For Each d In {"TBAnzAbt=1", "TBAnzAbtGes=1", "TBxFach=1", "TBAnzTisch=2", "TBAnzRu=3", "TBAnzBoRu=4", "TBFehlPaar=4"}
            Enter(f, d.Split("="c)(0), d.Split("="c)(1))
        Next
    End Sub

    <Fact>
    Sub Neuturnier_bildet_den_Namen_aus_dem_Datum_und_legt_den_Ordner_an()
        Dim f = Paarturnier()
        ' Neuturnier asks a question first, and No is queued before the click because the box
        ' blocks until it is answered.
        Antworten(DialogResult.No)
        Aufrufen(f, "NeuturnierToolStripMenuItem_Click", f, EventArgs.Empty)
        Dim tag = Date.Today
        Assert.StartsWith("Paar " & tag.ToString("yyyy.MM.dd") & ". - ", f.TBTurNam.Text)
        ' The comparison is against a sample string of the same shape, 21 characters: date with a
        ' trailing dot, " - ", then a two-letter weekday. That way the check holds on any day.
        Assert.Equal(Len("Paar 2026.12.15. - Di"), Len(f.TBTurNam.Text))
        Assert.True(Directory.Exists(Datei(Ordner & f.TBTurNam.Text)))
    End Sub

    <Fact>
    Sub Startliste_mit_Mitgliedern_und_Gast_aendern_loeschen_und_drucken()
        Dim f = Paarturnier()
        Eingeben(f, "Paar Start")
        Assert.Equal(4, f.DGVStartPaare.RowCount)
        Assert.Equal({"1", "Frau Albers - Herr Becker", "10001", "10002"}, Enumerable.Range(0, 4).Select(Function(i) CStr(f.DGVStartPaare.Rows(0).Cells(i).Value)))
        Assert.Equal({"3", "Frau Gast - Herr Besuch", Nothing, Nothing}, Enumerable.Range(0, 4).Select(Function(i) CStr(f.DGVStartPaare.Rows(2).Cells(i).Value)))
        ' ändern: die Zeile geht in die Eingabefelder und kommt mit dem neuen Namen zurück
        f.DGVStartPaare.CurrentCell = f.DGVStartPaare.Rows(2).Cells(0)
        Aufrufen(f, "Btmaender_Click", f.Btmaender, EventArgs.Empty)
        Assert.Equal("Frau Gast", f.CBNam1.Text)
        f.CBNam2.Text = "Herr Neu"
        ' The guest button writes the edited pair back into row 2 rather than adding a new row.
        Aufrufen(f, "BtmGastAuf_Click", f.BtmGastAuf, EventArgs.Empty)
        Assert.Equal("Frau Gast - Herr Neu", f.DGVStartPaare.Rows(2).Cells(1).Value)
        f.DGVStartPaare.CurrentCell = f.DGVStartPaare.Rows(1).Cells(0)
        ' Deleting pair 2 leaves three rows.
        Aufrufen(f, "BtmLoeschen_Click", f.BtmLoeschen, EventArgs.Empty)
        Assert.Equal(3, f.DGVStartPaare.RowCount)
        ' drucken: Startliste, Spielerliste und Turnierdaten, je eine Seite
        For Each d In {f.PrintDocument1, f.PrintDocument2, f.PrintDocument3}
            ' PreviewPrintController renders the pages in memory, so no printer or print dialog is
            ' needed.
            d.PrintController = New Drawing.Printing.PreviewPrintController
        Next
        Aufrufen(f, "StartlisteDruckenToolStripMenuItem_Click", f, EventArgs.Empty)
        Assert.Equal({3, 5, 7}, {Feld(f, "kontr"), Feld(f, "cdru"), Feld(f, "ddru")})
    End Sub

    <Fact>
    Sub Turnierdaten_und_Startpaare_gesichert_und_vom_Scoren_gelesen()
        Dim f = Paarturnier()
        Eingeben(f, "Paar Daten")
        ' The private save routine writes the files that frmScoren reads below.
        Aufrufen(f, "Turnierdatensichern")
        Using d As New frmScoren()
            d.LW = "C:\"
            ' Load is not run, so LW and the private dfDat are set by hand to point the scoring
            ' window at this tournament.
            d.GetType().GetField("dfDat", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(d, "Paar Daten")
            d.SiegerlistenErsterstellung()
            Assert.Equal({"1", "1"}, Feld(d, "pruf1"))
            Assert.Equal({True, False, True, False}, Feld(d, "pruf2"))
            Assert.Equal({"1", "2", "3", "4", "4", "leer", "leer", "leer", "leer", "leer"}, Feld(d, "pruf3"))
            Assert.Equal({False, False}, Feld(d, "pruf4"))
            Assert.Equal(4, d.DGVSiegliste.RowCount)
            ' Siegliste columns 1, 2, 8 and 9 carry the start list's pair number, names and two
            ' DBV-IDs.
            Assert.Equal({"1", "Frau Albers - Herr Becker", "10001", "10002"}, {1, 2, 8, 9}.Select(Function(i) CStr(d.DGVSiegliste.Rows(0).Cells(i).Value)))
            Assert.Equal({"3", "Frau Gast - Herr Besuch", Nothing, Nothing}, {1, 2, 8, 9}.Select(Function(i) CStr(d.DGVSiegliste.Rows(2).Cells(i).Value)))
        End Using
    End Sub

    <Fact>
    Sub Mitchell_Boardsaetze_NS_in_Spalte_1_OW_in_Spalte_3()
        Dim f = Paarturnier()
        Eingeben(f, "Paar Mitchell")
        Enter(f, "TBAnzTisch", "3")
        f.RBAbtMitchell.Checked = True
        ' Choosing Mitchell fills the two fields with 1 and 4, the East-West one being one past
        ' the table count.
        Assert.Equal({"1", "4"}, {f.TBMiTiplNS.Text, f.TBMiTiPlOW.Text})
        Aufrufen(f, "Turnierdatensichern")
        ' With 4 boards per round, board 5 opens the second set. The file holds an Int32 row
        ' count, then per row a string, an Int32, a string, an Int32 and a string, the layout
        ' BoardDatei writes in the scoring tests; the two Int32s are the pairs.
        Using r As New BinaryReader(File.OpenRead(Datei(Ordner & "Paar Mitchell\Abt1\Board5.bri")))
            Assert.Equal(3, r.ReadInt32())
            Dim zeilen = Enumerable.Range(0, 3).Select(Function(i) {r.ReadString(), r.ReadInt32(), r.ReadString(), r.ReadInt32(), r.ReadString()}).ToList()
            ' North-South pairs 1 to 3 meet East-West pairs 4 to 6, each pair once.
            Assert.Equal({"2-5", "1-6", "3-4"}, zeilen.Select(Function(z) z(1) & "-" & z(3)))
        End Using
    End Sub

    <Fact>
    Sub Weiter_sichert_und_versteckt_das_Fenster_fuer_das_Scoren()
        Dim f = Paarturnier()
        Eingeben(f, "Paar Weiter")
        ' Showing the window again lets the assertion below prove that Weiter hid it.
        f.Show()
        Aufrufen(f, "BtmWeiter_Click", f.BtmWeiter, EventArgs.Empty)
        Assert.True(File.Exists(Datei(Ordner & "Paar Weiter\Turnierdaten1.bri")))
        Assert.False(f.Visible)
        ' The window is hidden but still alive, so the scoring window can go back to it.
        Assert.False(f.IsDisposed)
        Assert.True(Alles_Bridge_2._0.My.MyProject.Forms.frmScoren.Visible)
        Assert.Contains("Paar Weiter - 2 Tische - 3 Runden", Alles_Bridge_2._0.My.MyProject.Forms.frmScoren.Text)
        ' Resets the default scoring window so later tests build their own.
        Alles_Bridge_2._0.My.MyProject.Forms.frmScoren = Nothing
    End Sub

    <Fact>
    Sub Vorhandenes_Turnier_oeffnen_naechster_Durchgang_vom_Stick_und_loeschen()
        Dim f = Paarturnier()
        Eingeben(f, "Paar Alt 1.DG")
        Aufrufen(f, "Turnierdatensichern")
        ' Paarturnier(False) keeps the data folder, so the saved tournament stays on disk, and
        ' opens a new window.
        f = Paarturnier(False)
        ' A tournament folder on drive I: with one board file to be copied.
        Directory.CreateDirectory(Datei("I:\Paar Stick 1.DG"))
        File.WriteAllText(Datei("I:\Paar Stick 1.DG\Board1.bri"), "x")
        Aufrufen(f, "EinTurnierVomStickÜbernehmenToolStripMenuItem_Click", f, EventArgs.Empty)
        f.LiBoKopieTur.SelectedIndex = 0
        ' OK answers the box that comes with the copy.
        Antworten(DialogResult.OK)
        Aufrufen(f, "LiBoKopieTur_Click", f.LiBoKopieTur, EventArgs.Empty)
        Assert.True(File.Exists(Datei(Ordner & "Paar Stick 1.DG\Board1.bri")))
        ' öffnen: Felder und Startliste wie gesichert
        Aufrufen(f, "VorhandenesTurnierToolStripMenuItem_Click", f, EventArgs.Empty)
        ' Both the saved and the copied tournament are listed, in this order.
        Assert.Equal({"Paar Alt 1.DG", "Paar Stick 1.DG"}, f.LiBoTurniere.Items.Cast(Of String))
        f.LiBoTurniere.SelectedIndex = 0
        Aufrufen(f, "LiBoTurniere_Click", f.LiBoTurniere, EventArgs.Empty)
        Assert.Equal({"2", "3", "4", "4"}, {f.TBAnzTisch.Text, f.TBAnzRu.Text, f.TBAnzBoRu.Text, f.TBFehlPaar.Text})
        ' TBErstPaNum was never entered, so it comes back empty.
        Assert.Equal("", f.TBErstPaNum.Text)
        Assert.Equal(4, f.DGVStartPaare.RowCount)
        Assert.Equal(f.TurKontAus, f.TurKontEin)
        ' nächster Durchgang: neuer Ordner, Startliste bleibt
        Aufrufen(f, "NächsterDurchgangToolStripMenuItem1_Click", f, EventArgs.Empty)
        ' The number before ".DG" goes up by one, from 1.DG to 2.DG, and the new folder is
        ' created.
        Assert.Equal("Paar Alt 2.DG", f.TBTurNam.Text)
        Assert.True(Directory.Exists(Datei(Ordner & "Paar Alt 2.DG")))
        ' löschen
        Aufrufen(f, "EinTurnierKomplettLöschenToolStripMenuItem_Click", f, EventArgs.Empty)
        f.LiBoLöOrdner.SelectedItem = "Paar Alt 1.DG"
        ' Yes confirms the deletion question.
        Antworten(DialogResult.Yes)
        Aufrufen(f, "LiBoLöOrdner_Click", f.LiBoLöOrdner, EventArgs.Empty)
        Assert.False(Directory.Exists(Datei(Ordner & "Paar Alt 1.DG")))
    End Sub

    <Fact>
    Sub Eingabefelder_der_Turnierdaten_pruefen_ihre_Werte()
        Dim f = Paarturnier()
        Eingeben(f, "Paar Pruefen")
        ' nicht numerisch oder außerhalb des Bereichs: das Feld wird geleert
        For Each d In {"TBAnzAbt=4", "TBAnzAbtGes=x", "TBxFach=einfach", "TBAnzRu=0", "TBAnzBoRu=-", "TBMiTiplNS=a", "TBMiTiPlOW=b", "TBFehlPaar=z", "TBErstPaNum=z", "TBSprungNR=z", "TBScrambleNR=z"}
            Enter(f, d.Split("="c)(0), d.Split("="c)(1))
            Assert.Equal("", f.Controls.Find(d.Split("="c)(0), True)(0).Text)
        Next
        ' mehr Abteilungen als die Nummer der Abteilung: Doppel-Howell/dupliziert wählbar
        Enter(f, "TBAnzAbt", "1")
        Enter(f, "TBAnzAbtGes", "2")
        Assert.True(f.PanDoDu.Visible And f.TBErstPaNum.Visible)
        ' Startpaare und Tischzahl passen nicht zusammen: es wird gefragt
        f.PanTiAusw.Visible = False
        Enter(f, "TBAnzAbtGes", "1")
        ' Five tables seat ten pairs, far more than the three entered, so the form asks how to
        ' proceed.
        Enter(f, "TBAnzTisch", "5")
        Assert.True(f.PanTiAusw.Visible)
        f.RBTiZahl.Checked = True
        ' Choosing RBTiZahl and confirming clears the table count for a new entry and closes the
        ' panel.
        Aufrufen(f, "BtmPanok_Click", f.BtmPanok, EventArgs.Empty)
        Assert.Equal("", f.TBAnzTisch.Text)
        Assert.False(f.PanTiAusw.Visible)
    End Sub

    <Fact>
    Sub Gastpaar_bekommt_nicht_die_DBV_ID_des_zuletzt_getippten_Mitglieds()
        Dim f = Paarturnier()
        Eingeben(f, "Paar Gast")
        f.TBPaarNr.Text = "4"
        ' A member name is typed first and then replaced by a guest name. Meldungen.Beantworten
        ' answers any box the Leave handler shows.
        For Each Name In {"Albers_Frau", "Frau Gast"}
            f.CBNam1.Text = Name
            Meldungen.Beantworten(Sub() Aufrufen(f, "CBNam1_Leave", f.CBNam1, EventArgs.Empty))
        Next
        f.CBNam2.Text = "Herr Fremd"
        Aufrufen(f, "BtmGastAuf_Click", f.BtmGastAuf, EventArgs.Empty)
        ' Columns 2 and 3 stay empty, so the DBV-ID found on the first Leave does not carry over
        ' to the guest pair.
        Assert.Equal({"Frau Gast - Herr Fremd", Nothing, Nothing}, {1, 2, 3}.Select(Function(i) CStr(f.DGVStartPaare.Rows(3).Cells(i).Value)))
    End Sub

    <Fact>
    Sub Geaenderte_Turnierdaten_loeschen_auch_die_alten_Boards_der_Abteilung()
        Dim f = Paarturnier()
        Eingeben(f, "Paar Kleiner")
        Aufrufen(f, "Turnierdatensichern")
        f = Paarturnier(False)
        Aufrufen(f, "VorhandenesTurnierToolStripMenuItem_Click", f, EventArgs.Empty)
        f.LiBoTurniere.SelectedIndex = 0
        Aufrufen(f, "LiBoTurniere_Click", f.LiBoTurniere, EventArgs.Empty)
        ' Boards per round go from 4 down to 2 on the reopened tournament.
        Enter(f, "TBAnzBoRu", "2")
        ' Yes answers the question that Weiter asks about the changed data.
        Antworten(DialogResult.Yes)
        Aufrufen(f, "BtmWeiter_Click", f.BtmWeiter, EventArgs.Empty)
        ' 3 rounds of 2 boards give 6 board files; boards 7 to 12 from the earlier 3 rounds of 4
        ' are gone, both in Abt1 and in the tournament folder.
        Assert.Equal(6, Directory.GetFiles(Datei(Ordner & "Paar Kleiner\Abt1"), "Board*").Length)
        Assert.Equal(6, Directory.GetFiles(Datei(Ordner & "Paar Kleiner"), "Board*").Length)
        Alles_Bridge_2._0.My.MyProject.Forms.frmScoren = Nothing
    End Sub
End Class
