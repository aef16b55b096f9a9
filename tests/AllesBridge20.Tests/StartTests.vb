''' <summary>Club settings on the start window and in the settings window.</summary>
Public Class StartTests
    <Fact>
    Sub Clubname_mit_Enter_gesichert_und_beim_naechsten_Start_gelesen()
        NeuerDatenordner()
        ' Opening the start window in a fresh data folder is expected to create the settings file.
        Dim f = Startfenster()
        Assert.True(File.Exists(Datei("C:\Alles Bridge 2.0\Einstellungen.bri")))
        f.TBClubname.Text = "BC Grand Slam"
        Aufrufen(f, "TBClubname_KeyDown", f.TBClubname, New KeyEventArgs(Keys.Enter))
        ' A new start window has to read the name back from the file, which shows that Enter saved
        ' it rather than only keeping it in memory.
        f = Startfenster()
        Assert.Equal("BC Grand Slam", f.TBClubname.Text)
        Assert.Equal("C:\", f.LW)
    End Sub

    <Fact>
    Sub Einstellungen_lesen_das_Laufwerk_und_sichern_Clubnummer_und_Hinweis()
        NeuerDatenordner()
        Startfenster()
        Using f As New frmEinstellungen()
            Aufrufen(f, "frmEinstellungen_Load", f, EventArgs.Empty)
            Assert.Equal("C:\", f.LW)
            ' This is the club name written when the start window created the file.
            Assert.Equal("Musterclub Beispielstadt", f.TBClubname.Text)
            f.TBClubNr.Text = "4711"
            Aufrufen(f, "TBClubNr_KeyDown", f.TBClubNr, New KeyEventArgs(Keys.Enter))
            ' The file read below still holds False for the flag, so setting this check alone does
            ' not store it.
            f.RBEin.Checked = True
        End Using
        ' The reader has to take the fields in the order they were written: club name, club
        ' number, flag, drive.
        Using r As New BinaryReader(File.OpenRead(Datei("C:\Alles Bridge 2.0\Einstellungen.bri")))
            Assert.Equal("Musterclub Beispielstadt", r.ReadString())
            Assert.Equal("4711", r.ReadString())
            Assert.False(r.ReadBoolean())
            Assert.Equal("C:\", r.ReadString())
        End Using
    End Sub
End Class
