''' <summary>The year's percentage and first-places lists built from scored tournaments.</summary>
Public Class JahresdurchschnittTests
    ''' <summary>Writes a tournament's Siegerliste.bri as frmScoren reads it; a row is Rang, Namen, %.</summary>
    Shared Sub Siegerliste(turnier As String, ParamArray zeilen()() As String)
        ' Writes a count, then 14 strings per row. Column 0 holds the rank, 2 the names and 6 the
        ' percentage; every other column is "leer".
        Directory.CreateDirectory(Datei("C:\Alles Bridge 2.0\Turnier\" & turnier))
        Using w As New BinaryWriter(File.Create(Datei("C:\Alles Bridge 2.0\Turnier\" & turnier & "\Siegerliste.bri")))
            w.Write(zeilen.Length)
            For Each z In zeilen
                For j = 0 To 13
                    w.Write(If(j = 0, z(0), If(j = 2, z(1), If(j = 6, z(2), "leer"))))
                Next
            Next
        End Using
    End Sub

    ''' <summary>The year window after the year is entered and the given tournaments are clicked.</summary>
    Shared Function Jahresliste(ParamArray turniere() As String) As frmJahresdurchschnitt
        ' Enters the year, then clicks each tournament in turn. Each click adds that tournament's
        ' list to the tables.
        Startfenster()
        Dim f As New frmJahresdurchschnitt()
        Aufrufen(f, "frmJahresdurchschnitt_Load", f, EventArgs.Empty)
        f.TBJahr.Text = "2026"
        Aufrufen(f, "TBJahr_KeyDown", f.TBJahr, New KeyEventArgs(Keys.Enter))
        For Each t In turniere
            f.LiBoSiegL.SelectedItem = t
            Aufrufen(f, "LiBoSiegL_Click", f.LiBoSiegL, EventArgs.Empty)
        Next
        Return f
    End Function

    Shared Function Zeilen(dgv As DataGridView, von As Integer, ParamArray spalten() As Integer) As String
        ' Joins rows von to RowCount-2, which leaves out the last row. Passing von = 1 also skips
        ' row 0, which holds the dates.
        Return String.Join(" | ", Enumerable.Range(von, dgv.RowCount - 1 - von).Select(Function(z) String.Join(" ", spalten.Select(Function(s) CStr(dgv.Rows(z).Cells(s).Value)))))
    End Function

    <Fact>
    Sub Zwei_Turniere_ergeben_Durchschnitt_und_erste_Plaetze_die_beim_Oeffnen_wieder_gelesen_werden()
        NeuerDatenordner()
        Siegerliste("Paar 2026.03.12. - Do", {"1.", "Frau Meier - Herr Müller", "60,5"}, {"2.", "Herr Schulz - Frau Kurz", "39,5"})
        Siegerliste("Paar 2026.03.19. - Do", {"1.", "Herr Schulz - Frau Meier", "55"}, {"2.", "Herr Müller - Frau Kurz", "45"})
        ' The first window is closed before a new one loads, so the asserts check what Load reads
        ' back from the saved data.
        Jahresliste("Paar 2026.03.12. - Do", "Paar 2026.03.19. - Do").Dispose()
        Using f As New frmJahresdurchschnitt()
            Aufrufen(f, "frmJahresdurchschnitt_Load", f, EventArgs.Empty)
            Assert.Equal("12.03. 19.03.", CStr(f.DGVMitGliNam.Rows(0).Cells(6).Value) & " " & CStr(f.DGVMitGliNam.Rows(0).Cells(7).Value))
            ' Each average is the mean of two percentages. For example, (60,5 + 55) / 2 = 57,75
            ' and (39,5 + 45) / 2 = 42,25.
            Assert.Equal("1. Frau Meier 57,75 2 | 2. Herr Müller 52,75 2 | 3. Herr Schulz 47,25 2 | 4. Frau Kurz 42,25 2",
                         Zeilen(f.DGVMitGliNam, 1, 0, 1, 2, 4, 5))
            ' One player was first in both tournaments. The two players who were first once share
            ' rank 2.
            Assert.Equal("1. Meier 2 12.03. 19.03. | 2. Müller 1 12.03.  | 2. Schulz 1 19.03. ", Zeilen(f.DGVPlätze, 0, 0, 2, 3, 4, 5))
        End Using
    End Sub

    <Fact>
    Sub Mindestzahl_laesst_seltene_Spieler_weg_und_gleicher_Durchschnitt_teilt_den_Rang()
        NeuerDatenordner()
        Siegerliste("Paar 2026.03.12. - Do", {"1.", "Frau Meier - Herr Müller", "60"}, {"2.", "Herr Schulz - Frau Kurz", "40"})
        Siegerliste("Paar 2026.03.19. - Do", {"1.", "Herr Schulz - Frau Kurz", "55"}, {"2.", "Herr Lang - Frau Berg", "45"})
        Using f = Jahresliste("Paar 2026.03.12. - Do", "Paar 2026.03.19. - Do")
            ' With a minimum of 1, all six players stay. Equal averages share a rank and the next
            ' rank skips: 60, 60, 47,5, 47,5, 45, 45 give 1, 1, 3, 3, 5, 5.
            f.TBMinTur.Text = "1"
            Aufrufen(f, "TBMinTur_KeyDown", f.TBMinTur, New KeyEventArgs(Keys.Enter))
            Assert.Equal("1. | 1. | 3. | 3. | 5. | 5.", Zeilen(f.DGVLimit, 1, 0))
            ' A minimum of 2 keeps only the players who appear in both tournaments.
            f.TBMinTur.Text = "2"
            Aufrufen(f, "TBMinTur_KeyDown", f.TBMinTur, New KeyEventArgs(Keys.Enter))
            Assert.Equal("1. Schulz | 1. Kurz", Zeilen(f.DGVLimit, 1, 0, 2))
            ' The minimum is limited to the number of tournaments loaded (2), and text is refused.
            f.TBMinTur.Text = "3"
            Assert.Equal("Bitte geben Sie eine Zahl zwischen 1 und 2 ein.", Meldungen.Beantworten(Sub() Aufrufen(f, "TBMinTur_KeyDown", f.TBMinTur, New KeyEventArgs(Keys.Enter))).Single().Trim())
            f.TBMinTur.Text = "zwei"
            Assert.Equal("Es sind nur Zahlen zulässig", Meldungen.Beantworten(Sub() Aufrufen(f, "TBMinTur_KeyDown", f.TBMinTur, New KeyEventArgs(Keys.Enter))).Single().Trim())
        End Using
    End Sub

    <Fact>
    Sub Gefilterte_Tabelle_hat_die_Koepfe_ueber_ihren_Spalten()
        NeuerDatenordner()
        Siegerliste("Paar 2026.03.12. - Do", {"1.", "Frau Meier - Herr Müller", "60"}, {"2.", "Herr Schulz - Frau Kurz", "40"})
        Using f = Jahresliste("Paar 2026.03.12. - Do")
            f.TBMinTur.Text = "1"
            Aufrufen(f, "TBMinTur_KeyDown", f.TBMinTur, New KeyEventArgs(Keys.Enter))
            Assert.Equal({"Durch- schnitt", "Anz Tur- niere", "Datum"}, {f.DGVLimit.Columns(4).HeaderText, f.DGVLimit.Columns(5).HeaderText, f.DGVLimit.Columns(6).HeaderText})
            Assert.Equal(f.DGVMitGliNam.ColumnCount, f.DGVLimit.ColumnCount)
        End Using
    End Sub

    <Fact>
    Sub Enter_im_Jahr_liest_die_geladenen_Listen_nicht_noch_einmal_dazu()
        NeuerDatenordner()
        Siegerliste("Paar 2026.03.12. - Do", {"1.", "Frau Meier - Herr Müller", "60"}, {"2.", "Herr Schulz - Frau Kurz", "40"})
        Using f = Jahresliste("Paar 2026.03.12. - Do")
            Dim vorher = {f.DGVMitGliNam.ColumnCount, f.DGVMitGliNam.RowCount, f.DGVPlätze.ColumnCount, f.DGVPlätze.RowCount}
            ' Pressing Enter again in the year box must leave both tables unchanged rather than
            ' adding the lists a second time.
            Aufrufen(f, "TBJahr_KeyDown", f.TBJahr, New KeyEventArgs(Keys.Enter))
            Assert.Equal(vorher, {f.DGVMitGliNam.ColumnCount, f.DGVMitGliNam.RowCount, f.DGVPlätze.ColumnCount, f.DGVPlätze.RowCount})
        End Using
    End Sub

    <Fact>
    Sub Klick_auf_ein_Datum_loescht_das_Turnier_der_Kopf_der_Anzahl_nicht()
        NeuerDatenordner()
        Siegerliste("Paar 2026.03.12. - Do", {"1.", "Frau Meier - Herr Müller", "60"}, {"2.", "Herr Schulz - Frau Kurz", "40"})
        Siegerliste("Paar 2026.03.19. - Do", {"1.", "Herr Schulz - Frau Kurz", "55"}, {"2.", "Herr Lang - Frau Berg", "45"})
        Using f = Jahresliste("Paar 2026.03.12. - Do", "Paar 2026.03.19. - Do")
            ' In row 0, clicking column 5 must not remove anything, while clicking the date in
            ' column 6 removes the tournament of 12.03. The ranking is then rebuilt from the
            ' second tournament alone.
            For Each Spalte In {5, 6}
                f.DGVMitGliNam.CurrentCell = f.DGVMitGliNam.Rows(0).Cells(Spalte)
                Meldungen.Beantworten(Sub() Aufrufen(f, "DGVMitGliNam_Click", f.DGVMitGliNam, EventArgs.Empty))
            Next
            Assert.Equal("19.03.", CStr(f.DGVMitGliNam.Rows(0).Cells(6).Value))
            Assert.Equal("1. Schulz 55 1 | 1. Kurz 55 1 | 3. Lang 45 1 | 3. Berg 45 1", Zeilen(f.DGVMitGliNam, 1, 0, 2, 4, 5))
        End Using
    End Sub
End Class
