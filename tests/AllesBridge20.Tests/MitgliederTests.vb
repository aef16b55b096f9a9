''' <summary>The member list (frmMitglieder).</summary>
Public Class MitgliederTests
    <Fact>
    Sub Mitglieder_auf_neuer_Installation_gesichert_und_wieder_eingelesen()
        NeuerDatenordner()
        Startfenster()
        Using f As New frmMitglieder()
            ' With no Aktuell.bri the field test reads 1; once Aktuell.bri names a list further
            ' down, the second window reads 0.
            f.DieAktuelleMitgliederlisteEinlesen()
            Assert.Equal(1, f.test)
            f.TBListNam.Text = "Club"
            ' Meier is entered before Becker, yet the file lists Becker first with number 1, so
            ' the saved order follows the names rather than the order of entry.
            For Each m In {"Herr|Meier|Hans|12345", "Frau|Becker|Anna|23456"}
                Dim t = m.Split("|"c)
                f.CBAnrede.Text = t(0) : f.TBMitGliedName.Text = t(1) : f.TBMitGliedVorname.Text = t(2) : f.TBDBVID.Text = t(3)
                f.DGVMitGlied.CurrentCell = f.DGVMitGlied.Rows(0).Cells(0)
                ' Enter in the DBV-ID field takes the member from the four entry fields into the
                ' grid and the list file named in TBListNam.
                Aufrufen(f, "TBDBVID_KeyDown", f.TBDBVID, New KeyEventArgs(Keys.Enter))
            Next
        End Using
        ' Int32 count, then per member Int32 lfdNr and Anrede, Name, Vorname, DBV-ID: the layout frmPaarturnier reads
        Using r As New BinaryReader(File.OpenRead(Datei("C:\Alles Bridge 2.0\Listen\Mitglieder\Club.bri")))
            Assert.Equal(2, r.ReadInt32())
            Assert.Equal(1, r.ReadInt32())
            Assert.Equal({"Frau", "Becker", "Anna", "23456"}, {r.ReadString(), r.ReadString(), r.ReadString(), r.ReadString()})
            Assert.Equal(2, r.ReadInt32())
            Assert.Equal({"Herr", "Meier", "Hans", "12345"}, {r.ReadString(), r.ReadString(), r.ReadString(), r.ReadString()})
        End Using
        ' Aktuell.bri holds only the name of the current list as a length-prefixed string, so Club
        ' makes the next window load Club.bri.
        Using w As New BinaryWriter(File.Create(Datei("C:\Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri")))
            w.Write("Club")
        End Using
        Using f As New frmMitglieder()
            f.DieAktuelleMitgliederlisteEinlesen()
            Assert.Equal(0, f.test)
            ' Row 1 holds Meier because the file stores Becker first; cells 2 and 4 are the Name
            ' and the DBV-ID.
            Assert.Equal("Meier", f.DGVMitGlied.Rows(1).Cells(2).Value)
            Assert.Equal("12345", f.DGVMitGlied.Rows(1).Cells(4).Value)
        End Using
    End Sub

    <Fact>
    Sub Erste_alte_Liste_wird_mit_ihrem_Namen_uebernommen()
        NeuerDatenordner()
        Startfenster()
        ' The folder of the older program, without 2.0. Its file has one Int32 count followed by
        ' the four strings per member, with no running number per member.
        Directory.CreateDirectory(Datei("C:\Alles Bridge\Listen\Mitglieder"))
        Using w As New BinaryWriter(File.Create(Datei("C:\Alles Bridge\Listen\Mitglieder\Senioren.bri")))
            w.Write(1) : w.Write("Herr") : w.Write("Meier") : w.Write("Hans") : w.Write("12345")
        End Using
        Using f As New frmMitglieder()
            f.DieAktuelleMitgliederlisteEinlesen()
            Aufrufen(f, "EineMigliederlisteAusAllesBridgeÜbernehmenToolStripMenuItem_Click", f, EventArgs.Empty)
            ' A second click still leaves one entry in the list, so repeating the menu adds no
            ' duplicates.
            Aufrufen(f, "EineMigliederlisteAusAllesBridgeÜbernehmenToolStripMenuItem_Click", f, EventArgs.Empty)
            Assert.Equal(1, f.LiBoABList.Items.Count)
            f.LiBoABList.SelectedIndex = 0
            Aufrufen(f, "LiBoABList_Click", f.LiBoABList, EventArgs.Empty)
            Assert.Equal("Meier", f.DGVMitGlied.Rows(0).Cells(2).Value)
            ' The list name is taken from the old file's name.
            Assert.Equal("Senioren", f.TBListNam.Text)
        End Using
    End Sub
End Class
