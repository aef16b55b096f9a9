''' <summary>Pair tournament with Bridgemate (frmBridgematePaar): the tournament into the .bws, the results back into the boards.</summary>
Public Class BridgematePaarTests
    ''' <summary>
    ''' Where the tests expect the form to put the database for drive "C:\" and tournament "Paar
    ''' Test", the values HowellAnBridgemate sets.
    ''' </summary>
    Const Bws = "C:\Alles Bridge 2.0\Datenbank\Paar Test.bws"

    ''' <summary>A Howell of 3 tables, 5 rounds and 2 boards a round in each section, sent to the Bridgemates with the form's button.</summary>
    Private Function HowellAnBridgemate(Optional abteilungen As Integer = 1) As frmBridgematePaar
        NeuerDatenordner()
        Startfenster()
        Dim f As New frmBridgematePaar()
        f.LW = "C:\"
        f.TBTurNam.Text = "Paar Test"
        Directory.CreateDirectory(Datei("C:\Alles Bridge 2.0\Turnier\Paar Test"))
        f.TBAnzAbt.Text = "1"
        f.TBAnzAbtGes.Text = abteilungen
        f.TBxFach.Text = "1"
        f.TBAnzTisch.Text = "3"
        f.TBAnzRu.Text = "5"
        f.TBAnzBoRu.Text = "2"
        f.RBAbtHowell.Checked = True
        ' Each section but the last gets its own button press, then the first pair number moves on
        ' by the 6 pairs of 3 tables, e.g. section 2 starts at (2 - 1) * 6 + 1 = 7.
        For a = 2 To abteilungen
            Meldungen.Beantworten(Sub() Aufrufen(f, "BtmBridgemate_Click", f.BtmBridgemate, EventArgs.Empty))
            f.TBErstPaNum.Text = (a - 1) * 6 + 1
        Next
        Aufrufen(f, "BtmBridgemate_Click", f.BtmBridgemate, EventArgs.Empty)
        Return f
    End Function

    ''' <summary>What sqlite3 answers to a query on the .bws.</summary>
    Private Function Sql(abfrage As String) As String
        ' Both arguments are wrapped in double quotes, so queries here use single quotes; sqlite3
        ' prints one row a line with columns split by "|", and Trim drops the final line break.
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("sqlite3", """" & Datei(Bws) & """ """ & abfrage & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim antwort = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return antwort.Trim()
    End Function

    <Fact>
    Sub Howell_kommt_mit_allen_Runden_in_die_Datenbank()
        HowellAnBridgemate()
        Assert.Equal("1|A|3", Sql("SELECT ID, Letter, Tables FROM Section"))
        Assert.Equal("3", Sql("SELECT count(*) FROM Tables"))
        Assert.Equal("15", Sql("SELECT count(*) FROM RoundData"))
        'jede Runde spielen alle 6 Paare, jedes Paar trifft jedes andere einmal, jeder Tisch spielt 2 Boards
        Assert.Equal("6", Sql("SELECT DISTINCT (SELECT count(*) FROM (SELECT NSPair FROM RoundData x WHERE x.Round = r.Round UNION SELECT EWPair FROM RoundData x WHERE x.Round = r.Round)) FROM RoundData r"))
        ' Ordering each pair as lower-higher makes N-S and E-W the same meeting; 6 pairs have 6 ×
        ' 5 / 2 = 15 meetings, so 15 different keys over 15 rows means none repeats.
        Assert.Equal("15", Sql("SELECT count(DISTINCT min(NSPair, EWPair) || '-' || max(NSPair, EWPair)) FROM RoundData"))
        Assert.Equal("1", Sql("SELECT DISTINCT HighBoard - LowBoard FROM RoundData"))
    End Sub

    <Fact>
    Sub Zwei_Abteilungen_werden_beide_von_diesem_Rechner_bedient()
        HowellAnBridgemate(2)
        Assert.Equal("1|A 2|B", Sql("SELECT ID, Letter FROM Section ORDER BY ID").Replace(vbLf, " "))
        ' Grouped by client and section: client 1 serves 3 tables in section 1 and 3 in section 2,
        ' with sqlite3's line breaks turned into spaces.
        Assert.Equal("1|1|3 1|2|3", Sql("SELECT c.ID, t.Section, count(*) FROM Tables t JOIN Clients c ON c.ID = t.ComputerID GROUP BY c.ID, t.Section").Replace(vbLf, " "))
    End Sub

    <Fact>
    Sub Ergebnisse_der_Bridgemates_kommen_in_den_Scorezettel()
        Dim f = HowellAnBridgemate()
        Dim Geraete = Diagnostics.Process.Start("sh", """" & Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/bridgemates.sh")) & """ """ & Datei(Bws) & """")
        Geraete.WaitForExit()
        Dim Paare = Sql("SELECT NSPair, EWPair FROM RoundData WHERE LowBoard = 1 LIMIT 1").Split("|"c)
        ' Every board 1 result becomes 3 NT doubled made by South; the next update gives the pair
        ' read above 4 S +1 by North instead.
        Sql("UPDATE ReceivedData SET [NS/EW] = 'S', Contract = '3 NT x', Result = '=' WHERE Board = 1")
        Sql("UPDATE ReceivedData SET [NS/EW] = 'N', Contract = '4 S', Result = '+1' WHERE Board = 1 AND PairNS = " & Paare(0))
        ' bbx is a non-public instance field, reached by reflection and set to board 1 before the
        ' transfer.
        GetType(frmBridgematePaar).GetField("bbx", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(f, 1)
        f.ScoresInDieBoardsUebertragen()
        ' Column 1 holds the N-S pair, 3 the E-W pair and 2 the score; the grid's empty new row is
        ' skipped.
        For Each Zeile As DataGridViewRow In f.DGVScoreZet.Rows
            If CStr(Zeile.Cells(1).Value) = Paare(0) Then
                Assert.Equal(Paare(1), CStr(Zeile.Cells(3).Value))
                ' Board 1 is unvulnerable: 4 S +1 scores 120 + 30 + 300 = 450, and 3 NT doubled
                ' made scores 200 + 50 + 300 = 550 at the other tables.
                Assert.Equal("450", CStr(Zeile.Cells(2).Value))
            ElseIf Not Zeile.IsNewRow Then
                Assert.Equal("550", CStr(Zeile.Cells(2).Value))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Uses the default form instances; Application.ThreadException collects exceptions thrown in
    ''' event handlers, so a failure shows as a non-empty Fehler list instead of a dialog.
    ''' </summary>
    <Fact>
    Sub Ergebnisse_abrufen_oeffnet_das_Scoren_mit_den_Boards()
        NeuerDatenordner()
        Startfenster()
        Dim Fehler As New List(Of Exception)
        Dim Melden As Threading.ThreadExceptionEventHandler = Sub(o, e) Fehler.Add(e.Exception)
        AddHandler Application.ThreadException, Melden
        Try
            Dim f = Alles_Bridge_2._0.My.MyProject.Forms.frmBridgematePaar
            Meldungen.Beantworten(Sub() f.Show())
            f.LW = "C:\"
            f.TBTurNam.Text = "Paar Test"
            Directory.CreateDirectory(Datei("C:\Alles Bridge 2.0\Turnier\Paar Test"))
            f.TBAnzAbt.Text = "1"
            f.TBAnzAbtGes.Text = "1"
            f.TBxFach.Text = "1"
            f.TBAnzTisch.Text = "3"
            f.TBAnzRu.Text = "5"
            f.TBAnzBoRu.Text = "2"
            f.RBAbtHowell.Checked = True
            Aufrufen(f, "BtmBridgemate_Click", f.BtmBridgemate, EventArgs.Empty)
            Diagnostics.Process.Start("sh", """" & Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/bridgemates.sh")) & """ """ & Datei(Bws) & """").WaitForExit()
            Meldungen.Beantworten(Sub() Aufrufen(f, "BtmScoreErgebnisse_Click", f.BtmScoreErgebnisse, EventArgs.Empty))
            Assert.Empty(Fehler)
            Assert.True(Alles_Bridge_2._0.My.MyProject.Forms.frmScoren.Visible)
        Finally
            RemoveHandler Application.ThreadException, Melden
            Alles_Bridge_2._0.My.MyProject.Forms.frmScoren = Nothing
            Alles_Bridge_2._0.My.MyProject.Forms.frmBridgematePaar = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Two players of table 2 are not in the member list; their pair must get their names and
    ''' "leer" in ID cells 8 and 9 rather than the IDs of the table 1 pair read before them.
    ''' </summary>
    <Fact>
    Sub Spieler_ausserhalb_der_Mitgliederliste_bekommen_nicht_die_IDs_des_Paares_davor()
        Dim f = HowellAnBridgemate()
        f.DGVTurMGlied.Rows.Add(1, "Frau", "Albers", Nothing, "11007")
        f.DGVTurMGlied.Rows.Add(2, "Herr", "Becker", Nothing, "11008")
        Sql("INSERT INTO PlayerNumbers ([Section], [Table], Direction, Name, Updated) VALUES (1, 1, 'S', 'Frau Albers', 0), (1, 1, 'N', 'Herr Becker', 0), (1, 2, 'S', 'Herr Gast', 0), (1, 2, 'N', 'Bernd Klein', 0)")
        f.SiegerlistenErsterstellung()
        f.StartpaareAusDerDatenbankAuslesen()
        Dim Paar = Sql("SELECT NSPair FROM RoundData WHERE [Table] = 2 AND Round = 1")
        Dim Zeile = f.DGVSiegliste.Rows.Cast(Of DataGridViewRow).First(Function(z) CStr(z.Cells(1).Value) = Paar)
        Assert.Equal({"Herr Gast - Bernd Klein", "leer", "leer"}, {2, 8, 9}.Select(Function(i) CStr(Zeile.Cells(i).Value)))
    End Sub

    ''' <summary>The score the form's own evaluation gives for a Bridgemate result on a board.</summary>
    Private Function Wert(f As frmBridgematePaar, board As Integer, erklaerer As String, kontrakt As String, ergebnis As String) As String
        Dim fl = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
        Dim t = GetType(frmBridgematePaar)
        ' The board, declarer, contract and result are set in non-public fields before
        ' DasErgebnisAuswerten runs; ScNS, with spaces removed, is taken as the N-S score.
        t.GetField("bbx", fl).SetValue(f, board) : t.GetField("erg", fl).SetValue(f, erklaerer)
        t.GetField("erge", fl).SetValue(f, kontrakt) : t.GetField("erge1", fl).SetValue(f, ergebnis)
        f.DasErgebnisAuswerten()
        Return Replace(CStr(t.GetField("ScNS", fl).GetValue(f)), " ", "")
    End Function

    <Fact>
    Sub Kontrierte_Teilkontrakte_mit_Ueberstichen_je_nach_Gefahrenlage()
        Using f As New frmBridgematePaar()
            ' Board 1 is unvulnerable, 2 N-S, 3 E-W and 4 both: 1 C xx = gives 80 + 50 + 100 =
            ' 230, +1 on board 4 adds 400 = 630, and 2 D x +1 vulnerable is 80 + 50 + 50 + 200 =
            ' 380, negative when East declares.
            Assert.Equal("230", Wert(f, 1, "N", "1 C xx", "="))
            Assert.Equal("630", Wert(f, 4, "N", "1 C xx", "+1"))
            Assert.Equal("380", Wert(f, 2, "N", "2 D x", "+1"))
            Assert.Equal("-380", Wert(f, 3, "E", "2 D x", "+1"))
        End Using
    End Sub
End Class
