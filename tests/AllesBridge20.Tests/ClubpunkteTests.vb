Imports Alles_Bridge_2._0.My

''' <summary>Club point lists (frmClubpunktsammler, frmCPTurnierspalte, frmCPMeldelisteDBV).</summary>
Public Class ClubpunkteTests
    ''' <summary>A fresh data folder with a member list, and the collector list window loaded as the program opens it.</summary>
    Private Function Sammlerliste(Optional turnierOrdner As Boolean = True) As frmClubpunktsammler
        ' The start window is loaded first because other forms read their settings from its
        ' default instance.
        NeuerDatenordner()
        Startfenster()
        ' Passing False leaves out the Turnier folder, to test opening the list without any
        ' tournaments.
        If turnierOrdner Then Directory.CreateDirectory(Datei("C:\Alles Bridge 2.0\Turnier"))
        Directory.CreateDirectory(Datei("C:\Alles Bridge 2.0\Listen\Mitglieder"))
        ' Aktuell.bri names the current member list, "Club", whose rows are in Club.bri.
        Using w As New BinaryWriter(File.Create(Datei("C:\Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri")))
            w.Write("Club")
        End Using
        Using w As New BinaryWriter(File.Create(Datei("C:\Alles Bridge 2.0\Listen\Mitglieder\Club.bri")))
            ' Member file layout is an Int32 count, then per member an Int32 number and four
            ' strings: title, surname, first name and DBV-ID.
            w.Write(3)
            For Each m In {"1|Herr|Becker|Jörg|34567", "2|Frau|Schulz|Anna|23456", "3|Frau|Wagner|Eva|45678"}
                Dim t = m.Split("|"c)
                w.Write(CInt(t(0))) : w.Write(t(1)) : w.Write(t(2)) : w.Write(t(3)) : w.Write(t(4))
            Next
        End Using
        Return Neu()
    End Function

    ''' <summary>New default instances, the collector list loaded from the files.</summary>
    Private Function Neu() As frmClubpunktsammler
        ' All four default instances are cleared. The collector list then loads from the saved
        ' files, and the other helpers get new frmCPTurnierspalte and frmCPMeldelisteDBV windows.
        MyProject.Forms.frmClubpunktsammler = Nothing
        MyProject.Forms.frmCPTurnierspalte = Nothing
        MyProject.Forms.frmCPMeldelisteDBV = Nothing
        MyProject.Forms.frmMitglieder = Nothing
        Dim f = MyProject.Forms.frmClubpunktsammler
        Aufrufen(f, "frmClubpunktsammler_Load", f, EventArgs.Empty)
        Return f
    End Function

    ''' <summary>Takes members from the member list as the user does: menu, click on the member, Erstmitglied, button.</summary>
    Private Sub Aufnehmen(f As frmClubpunktsammler, ParamArray zeilen() As Integer)
        Aufrufen(f, "CPSammlerinAusDerMitgliederlisteÜbernehmenToolStripMenuItem_Click", f, EventArgs.Empty)
        For Each z In zeilen
            ' Clicking column 1 of row z selects that member. Only row 0 is checked as
            ' Erstmitglied, so the first member shows "Ja" and the others "Nein".
            Aufrufen(f, "DGVMitGlied_CellClick", f.DGVMitGlied, New DataGridViewCellEventArgs(1, z))
            f.CheBoErstMG.Checked = (z = 0)
            Aufrufen(f, "BtmSamuebnehm_Click", f, EventArgs.Empty)
        Next
    End Sub

    ''' <summary>A tournament column entered by hand in frmCPTurnierspalte: (DBV-ID, place, CP) triples.</summary>
    Private Sub Turnierspalte(datum As String, ParamArray punkte() As String)
        Dim t = MyProject.Forms.frmCPTurnierspalte
        t.TBTurDat.Text = datum : t.TBTurArtTi.Text = "H 5" : t.TBxfach.Text = "1"
        ' The values are read in steps of three. The count must be a multiple of 3, or punkte(i +
        ' 2) is out of range.
        For i = 0 To punkte.Length - 1 Step 3
            t.DGVCPPunkte.Rows.Add(punkte(i), punkte(i + 1), punkte(i + 2))
        Next
        ' The public transfer method writes the column into the default frmClubpunktsammler list.
        t.DieSpalteDesTurniersÜbertragen()
    End Sub

    Private Function Zelle(f As frmClubpunktsammler, z As Integer, s As Integer) As String
        ' CStr of an empty cell gives Nothing, and the asserts rely on that.
        Return CStr(f.DGVCPList.Rows(z).Cells(s).Value)
    End Function

    <Fact>
    Sub Sammler_aus_der_Mitgliederliste_und_eine_Turnierspalte_mit_Summen()
        Dim f = Sammlerliste()
        Aufnehmen(f, 0, 1)
        ' rows 0-2 tournament data, then per collector an R-K row (place) and a CP row, sorted by name
        Assert.Equal({"Ja", "Becker", "Jörg", "34567"}, {Zelle(f, 4, 0), Zelle(f, 4, 1), Zelle(f, 4, 2), Zelle(f, 4, 3)})
        Assert.Equal({"Nein", "Schulz", "23456", "CP"}, {Zelle(f, 6, 0), Zelle(f, 6, 1), Zelle(f, 6, 3), Zelle(f, 6, 5)})
        Turnierspalte("05.12.", "34567", "2.", "4", "23456", "1.", "6")
        ' One tournament column at index 6 plus two sum columns after it: 6 + 1 + 2 = 9.
        Assert.Equal(9, f.DGVCPList.ColumnCount)
        Assert.Equal({"05.12.", "H 5", "1", "2.", "4"}, {Zelle(f, 0, 6), Zelle(f, 1, 6), Zelle(f, 2, 6), Zelle(f, 3, 6), Zelle(f, 4, 6)})
        ' Column 7 sums the tournament columns, and column 8 adds column 4 to that. Becker gets 4
        ' and 4, and Schulz gets 6 and 6.
        Assert.Equal({"4", "4", "6", "6"}, {Zelle(f, 4, 7), Zelle(f, 4, 8), Zelle(f, 6, 7), Zelle(f, 6, 8)})
        ' a correction typed into the list: the next click sums and saves, the list opens again as it was
        f.DGVCPList.Rows(4).Cells(4).Value = "10"
        f.DGVCPList.Rows(4).Cells(6).Value = "5"
        Aufrufen(f, "DGVCPList_CellClick", f.DGVCPList, New DataGridViewCellEventArgs(1, 1))
        ' Column 7 sums the tournament column, 5. Column 8 adds the 10 in column 4, giving 15.
        Assert.Equal({"5", "15"}, {Zelle(f, 4, 7), Zelle(f, 4, 8)})
        ' Reloading from the files shows the correction was saved, with Schulz's 6 unchanged.
        f = Neu()
        Assert.Equal(9, f.DGVCPList.ColumnCount)
        Assert.Equal({"10", "5", "5", "15", "6"}, {Zelle(f, 4, 4), Zelle(f, 4, 6), Zelle(f, 4, 7), Zelle(f, 4, 8), Zelle(f, 6, 8)})
    End Sub

    <Fact>
    Sub Ohne_Turnierordner_oeffnet_die_Liste_ohne_Turniere()
        Dim f = Sammlerliste(False)
        Aufnehmen(f, 0)
        ' With no Turnier folder, the tournament grid holds a single row.
        Assert.Equal(1, f.DGVTurList.RowCount)
        Assert.Equal("Becker", Zelle(f, 4, 1))
    End Sub

    <Fact>
    Sub Clubpunkte_eines_gescoreten_Paar_und_Einzelturniers_uebertragen()
        Dim f = Sammlerliste()
        Aufnehmen(f, 0, 1)
        ' Each folder name carries its date; the grid shows it as "10.12." and "12.12." in column
        ' 1.
        Dim paar = Datei("C:\Alles Bridge 2.0\Turnier\Paar 2026.12.10. - Do\")
        Dim indi = Datei("C:\Alles Bridge 2.0\Turnier\Indi 2026.12.12. - Sa\")
        Directory.CreateDirectory(paar) : Directory.CreateDirectory(indi)
        ' Siegerliste.bri of a pair tournament: Int32 count, 14 strings per pair (and the grid's empty last row)
        Using w As New BinaryWriter(File.Create(paar & "Siegerliste.bri"))
            ' The count says 2 but three rows are written. Each row has 14 strings: place, pair
            ' number, names, four score fields, CP, two DBV-IDs and four "leer".
            w.Write(2)
            For Each z In {"1.|3|Becker - Schulz|7|34567|23456", "2.|1|Wagner - Gast|leer|45678|99999", "leer|leer|leer|leer|leer|leer"}
                Dim t = z.Split("|"c)
                For Each v In {t(0), t(1), t(2), "120", "100", "120", "60,0", t(3), t(4), t(5), "leer", "leer", "leer", "leer"}
                    w.Write(v)
                Next
            Next
        End Using
        ' CPListe.bri of an individual tournament: x-fach, type with tables, Int32 count, place, DBV-ID, CP
        Using w As New BinaryWriter(File.Create(indi & "CPListe.bri"))
            ' The fields are x-fach "2", type "I 3", one row, place "1.", DBV-ID 23456 and CP "8".
            w.Write("2") : w.Write("I 3") : w.Write(1) : w.Write("1.") : w.Write("23456") : w.Write("8")
        End Using
        f = Neu()
        Assert.Equal({"Indi 2026.12.12. - Sa", "12.12.", "Paar 2026.12.10. - Do", "10.12."},
                     {CStr(f.DGVTurList.Rows(0).Cells(0).Value), CStr(f.DGVTurList.Rows(0).Cells(1).Value), CStr(f.DGVTurList.Rows(1).Cells(0).Value), CStr(f.DGVTurList.Rows(1).Cells(1).Value)})
        ' Column 3 marks a tournament for transfer. Both are marked before the button is pressed.
        f.DGVTurList.Rows(0).Cells(3).Value = True
        f.DGVTurList.Rows(1).Cells(3).Value = True
        Aufrufen(f, "BtmCPVertUeb_Click", f, EventArgs.Empty)
        ' The individual column goes to index 6. Header rows 0-2 hold date, type and x-fach. Only
        ' Schulz (rows 5 and 6) has an entry; Becker's rows stay empty.
        Assert.Equal({"12.12.", "I 3", "2", Nothing, Nothing, "1.", "8"}, {Zelle(f, 0, 6), Zelle(f, 1, 6), Zelle(f, 2, 6), Zelle(f, 3, 6), Zelle(f, 4, 6), Zelle(f, 5, 6), Zelle(f, 6, 6)})
        Assert.Equal({"10.12.", "P 1", "1.", "7", "1.", "7"}, {Zelle(f, 0, 7), Zelle(f, 1, 7), Zelle(f, 3, 7), Zelle(f, 4, 7), Zelle(f, 5, 7), Zelle(f, 6, 7)})
        ' With ten columns, 8 is the tournament sum and 9 the total. Becker gets 7, and Schulz
        ' gets 7 + 8 = 15.
        Assert.Equal({"7", "15"}, {Zelle(f, 4, 9), Zelle(f, 6, 9)})
        ' After the transfer, column 2 of the pair tournament is set and its column 3 mark is
        ' cleared.
        Assert.Equal({True, False}, {CBool(f.DGVTurList.Rows(1).Cells(2).Value), CBool(f.DGVTurList.Rows(1).Cells(3).Value)})
        ' a tournament marked "CP fertig" is not transferred twice
        f.DGVTurList.Rows(1).Cells(3).Value = True
        Aufrufen(f, "BtmCPVertUeb_Click", f, EventArgs.Empty)
        ' The done tournament adds no column: still 10.
        Assert.Equal(10, f.DGVCPList.ColumnCount)
    End Sub

    <Fact>
    Sub Volle_Liste_beginnt_die_naechste_Listennummer_mit_den_Punkten_seit_der_Einreichung()
        Dim f = Sammlerliste()
        Aufnehmen(f, 0, 1)
        ' Fourteen tournament columns of 2 CP each fill list 1 without starting a new list.
        For i = 1 To 14
            Turnierspalte(i & ".11.", "34567", "1.", "2")
        Next
        Assert.Equal("1", f.TBListennr.Text)
        ' The fifteenth tournament starts list 2, which has no tournament column (6 columns).
        ' Becker's column 4 holds 14 × 2 + 3 = 31 and Schulz's holds 1.
        Turnierspalte("15.11.", "34567", "1.", "3", "23456", "2.", "1")
        Assert.Equal({"2", "31", "1", "R-K"}, {f.TBListennr.Text, Zelle(f, 4, 4), Zelle(f, 6, 4), Zelle(f, 5, 5)})
        Assert.Equal(6, f.DGVCPList.ColumnCount)
        ' List files are named "CP-Sammler" plus the year plus the list number.
        Dim name = "CP-Sammler" & f.TBEinreichjahr.Text
        Using r As New BinaryReader(File.OpenRead(Datei("C:\Alles Bridge 2.0\Listen\Clubpunktsammler\Aktuell.bri")))
            Assert.Equal(name & "2", r.ReadString())
        End Using
        ' The finished list 1 keeps its own file. Its first two strings join to the name and the
        ' third is the list number.
        Using r As New BinaryReader(File.OpenRead(Datei("C:\Alles Bridge 2.0\Listen\Clubpunktsammler\" & name & "1.bri")))
            Assert.Equal({name, "1"}, {r.ReadString() & r.ReadString(), r.ReadString()})
            r.ReadInt32()
            Assert.Equal(20, r.ReadInt32())
        End Using
    End Sub

    ''' <summary>Runs an action and answers each message box it opens with Yes (OK), as a user would click.</summary>
    Private Sub MitMeldungen(aktion As Action)
        ' The timer ticks on the UI thread every 100 ms. That happens while a modal message box
        ' runs its message loop.
        Dim t As New Windows.Forms.Timer With {.Interval = 100}
        ' Setting DialogResult on a modal form closes it with Yes, so the action can go on.
        AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(m) m.Modal).ToList().ForEach(Sub(m) m.DialogResult = DialogResult.Yes)
        t.Start()
        aktion()
        t.Stop()
    End Sub

    <Fact>
    Sub Meldeliste_fuer_den_DBV_gesichert_als_bri_und_HTML_und_der_naechste_Zeitraum()
        Dim f = Sammlerliste()
        ' Three members are taken; only row 0 is Erstmitglied.
        Aufnehmen(f, 0, 1, 2)
        Turnierspalte("05.12.", "34567", "2.", "4", "23456", "1.", "6")
        Turnierspalte("10.12.", "34567", "1.", "7")
        Dim j = f.TBEinreichjahr.Text
        Dim m = MyProject.Forms.frmCPMeldelisteDBV
        Aufrufen(m, "frmCPMeldelisteDBV_Load", m, EventArgs.Empty)
        ' first members first, then the others; the grid's empty last row stays
        Assert.Equal(4, m.DGVMeldeListe.RowCount)
        ' Becker's 4 + 7 = 11 CP come first, as first member.
        Assert.Equal({"34567", "Becker", "Jörg", "11", "Ja"}, Enumerable.Range(0, 5).Select(Function(s) CStr(m.DGVMeldeListe.Rows(0).Cells(s).Value)))
        Assert.Equal({"23456", "6", "Nein"}, {CStr(m.DGVMeldeListe.Rows(1).Cells(0).Value), CStr(m.DGVMeldeListe.Rows(1).Cells(3).Value), CStr(m.DGVMeldeListe.Rows(1).Cells(4).Value)})
        ' The report period runs from the first to the last tournament date, each with the year
        ' from TBEinreichjahr.
        Assert.Equal("05.12." & j & " - 10.12." & j, m.TBMeldeZR.Text)
        MitMeldungen(Sub() Aufrufen(m, "BtmListSich_Click", m, EventArgs.Empty))
        Dim ordner = Datei("C:\Alles Bridge 2.0\Listen\Clubpunktsammler\DBVMeldung\")
        Using r As New BinaryReader(File.OpenRead(ordner & "Meldeliste05.12." & j & " - 10.12." & j & ".bri"))
            ' The saved .bri holds the club name, the club number and an Int32 count of 3, then
            ' five strings per member in grid order.
            Assert.Equal({"Musterclub Beispielstadt", m.lblClubNum.Text, "3"}, {r.ReadString(), r.ReadString(), CStr(r.ReadInt32())})
            Assert.Equal({"34567", "Becker", "Jörg", "11", "Ja"}, {r.ReadString(), r.ReadString(), r.ReadString(), r.ReadString(), r.ReadString()})
        End Using
        ' The HTML copy encodes "ö" as "&ouml;".
        Assert.Contains("<td align=""left"">J&ouml;rg</td>", File.ReadAllText(ordner & "Meldeliste05.12." & j & " - 10.12." & j & ".HTML"))
        ' after the report: points to zero, list 1 again; the next report starts where this one ended
        MitMeldungen(Sub() Aufrufen(f, "DieCPSammlerlisteNachEinreichungNeuEinrichtenToolStripMenuItem_Click", f, EventArgs.Empty))
        ' Six columns means the new list has no tournament columns.
        Assert.Equal(6, f.DGVCPList.ColumnCount)
        Turnierspalte("17.12.", "45678", "1.", "5")
        MyProject.Forms.frmCPMeldelisteDBV = Nothing
        m = MyProject.Forms.frmCPMeldelisteDBV
        Aufrufen(m, "frmCPMeldelisteDBV_Load", m, EventArgs.Empty)
        ' The next period starts at the previous report's end date, with a leading space.
        Assert.Equal(" 10.12." & j & " - 17.12." & j, m.TBMeldeZR.Text)
        ' Becker's points are gone after the reset. Wagner, first reported now, sits in row 2 with
        ' 5 CP.
        Assert.Equal({Nothing, "45678", "5"}, {CStr(m.DGVMeldeListe.Rows(0).Cells(3).Value), CStr(m.DGVMeldeListe.Rows(2).Cells(0).Value), CStr(m.DGVMeldeListe.Rows(2).Cells(3).Value)})
    End Sub

    <Fact>
    Sub Eine_vorhandene_Liste_oeffnen_und_die_geoeffnete_loeschen()
        Dim f = Sammlerliste()
        Aufnehmen(f, 0)
        ' The year is changed before the second member is taken, so Schulz goes into a separate
        ' list for 2030.
        f.TBEinreichjahr.Text = "2030"
        Aufnehmen(f, 1)
        Aufrufen(f, "EineVorhandeneClubpunktsammlerlisteÖffnenToolStripMenuItem_Click", f, EventArgs.Empty)
        ' Mid from position 7 takes the year from the date text; this holds only where the short
        ' date reads as dd.mm.yyyy.
        Dim jahr = Mid(Today, 7)
        ' OrderBy sorts False before True, so the current year's list comes first whatever order
        ' the list box has.
        Assert.Equal({"CP-Sammler" & jahr & "1", "CP-Sammler20301"}, f.LiBoCPListen.Items.Cast(Of String)().OrderBy(Function(x) x <> "CP-Sammler" & jahr & "1"))
        f.LiBoCPListen.SelectedItem = "CP-Sammler" & jahr & "1"
        Aufrufen(f, "LiBoCPListen_Click", f.LiBoCPListen, EventArgs.Empty)
        ' Six rows: three header rows, Becker's two rows and the empty last row.
        Assert.Equal({jahr, "Becker", "6"}, {f.TBEinreichjahr.Text, Zelle(f, 4, 1), CStr(f.DGVCPList.RowCount)})
        Aufrufen(f, "EineCPSammlerlisteLöschenToolStripMenuItem_Click", f, EventArgs.Empty)
        f.LiBoLoeschList.SelectedItem = "CP-Sammler" & jahr & "1"
        MitMeldungen(Sub() Aufrufen(f, "LiBoLoeschList_Click", f.LiBoLoeschList, EventArgs.Empty))
        Dim ordner = Datei("C:\Alles Bridge 2.0\Listen\Clubpunktsammler\")
        ' The asserted files are the 2030 list and TurSich.bri, and nothing else.
        Assert.Equal({"CP-Sammler20301.bri", "TurSich.bri"}, Directory.GetFiles(ordner).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(d) d))
    End Sub
End Class
