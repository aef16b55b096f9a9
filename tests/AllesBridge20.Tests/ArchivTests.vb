''' <summary>Moving a year's tournaments into the archive folder and back.</summary>
Public Class ArchivTests
    ''' <summary>
    ''' Archives one tournament folder under the name typed in the year box, checks it moved with
    ''' its file, then lists the archives, picks this one and restores the tournament.
    ''' </summary>
    <Fact>
    Sub Turnier_wird_archiviert_und_zurueckgeholt()
        NeuerDatenordner()
        Startfenster()
        Dim turnier = Datei("C:\Alles Bridge 2.0\Turnier\Paar 2026.03.12. - Do")
        Directory.CreateDirectory(turnier)
        File.WriteAllText(Path.Combine(turnier, "Siegerliste.bri"), "x")
        Using f As New frmArchiv()
            Aufrufen(f, "frmArchiv_Load", f, EventArgs.Empty)
            f.TBTurSich.Text = "Turniersicherung2026"
            Aufrufen(f, "TBTurSich_KeyDown", f.TBTurSich, New KeyEventArgs(Keys.Enter))
            f.LiBoTurnList.SelectedIndex = 0
            Aufrufen(f, "LiBoTurnList_Click", f.LiBoTurnList, EventArgs.Empty)
            ' The archive ends with a message box: a timer closes it.
            Dim t As New Timer With {.Interval = 300}
            ' A Windows Forms timer still ticks inside a modal message box's loop, so every 300 ms
            ' this closes each open form whose type is named MessageBoxForm and lets
            ' BtmTurArch_Click return.
            AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList().ForEach(Sub(o) o.Close())
            t.Start()
            Aufrufen(f, "BtmTurArch_Click", f.BtmTurArch, EventArgs.Empty)
            t.Stop()
            Assert.False(Directory.Exists(turnier))
            ' The file must now sit under the archive folder named by the year box, in a folder
            ' with the tournament's own name.
            Assert.True(File.Exists(Datei("C:\Alles Bridge 2.0\Turniersicherung2026\Paar 2026.03.12. - Do\Siegerliste.bri")))
            Aufrufen(f, "BtmListZeig_Click", f.BtmListZeig, EventArgs.Empty)
            f.LiBoSichListen.SelectedItem = "Turniersicherung2026"
            Aufrufen(f, "LiBoSichListen_Click", f.LiBoSichListen, EventArgs.Empty)
            ' the year box emptied and left on the way does not change the archive picked above
            f.TBTurSich.Text = ""
            Aufrufen(f, "TBTurSich_Leave", f.TBTurSich, EventArgs.Empty)
            f.LiBoTurzurck.SelectedIndex = 0
            Aufrufen(f, "LiBoTurzurck_Click", f.LiBoTurzurck, EventArgs.Empty)
        End Using
        Assert.True(File.Exists(Path.Combine(turnier, "Siegerliste.bri")))
        ' Restoring the only tournament the archive held leaves no archive folder behind.
        Assert.False(Directory.Exists(Datei("C:\Alles Bridge 2.0\Turniersicherung2026")))
    End Sub
End Class
