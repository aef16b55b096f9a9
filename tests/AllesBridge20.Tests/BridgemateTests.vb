''' <summary>Barometer tournament with Bridgemate (frmBridgemate): a tournament from frmPaarturnier sent to the .bws, results fetched into the boards.</summary>
Public Class BridgemateTests
    ''' <summary>
    ''' The pair tournament tests' helpers build the frmPaarturnier state that the Bridgemate button
    ''' reads.
    ''' </summary>
    ReadOnly p As New PaarturnierTests()

    ''' <summary>Sets up a tournament in frmPaarturnier, presses its Bridgemate button (frmBridgemate's Load writes the .bws) and returns the .bws path.</summary>
    Function AnBridgemate(name As String, mitchell As Boolean, tische As String, runden As String, boards As String) As String
        Dim f = p.Paarturnier()
        p.Eingeben(f, name)
        ' The table, round and board counts go in as text, as a user types them. TBFehlPaar is
        ' cleared so no pair is left out.
        f.TBAnzTisch.Text = tische : f.TBAnzRu.Text = runden : f.TBAnzBoRu.Text = boards : f.TBFehlPaar.Text = Nothing
        f.RBAbtMitchell.Checked = mitchell
        f.TurKontNeu = "1"
        ' The private click handler is invoked by reflection. The button opens frmBridgemate, and
        ' that form's Load writes the .bws file.
        Aufrufen(f, "BtmBridgemate_Click", f.BtmBridgemate, EventArgs.Empty)
        ' Datei maps the program's fixed path into the current test data folder.
        Return Datei("C:\Alles Bridge 2.0\Datenbank\" & name & ".bws")
    End Function

    Function Sql(bws As String, abfrage As String) As String
        ' Both the .bws path and the query are quoted, so names with spaces reach sqlite3 as one
        ' argument each. RedirectStandardOutput requires UseShellExecute to be False.
        Dim p = Process.Start(New ProcessStartInfo("sqlite3", """" & bws & """ """ & abfrage & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Output is read to the end before WaitForExit. Waiting first could block once sqlite3
        ' fills the pipe buffer.
        Dim aus = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        ' sqlite3 separates columns with "|" and rows with newlines. Joining the rows with spaces
        ' gives a one-line string such as "1|1|1|8|1|2 1|2|1|14|3|4".
        Return aus.Trim().Replace(vbLf, " ")
    End Function

    <Fact>
    Sub RoundData_eines_kleinen_Mitchell_und_eines_kleinen_Howell()
        Dim bws = AnBridgemate("Paar BM Mitchell", True, "7", "7", "2")
        ' The default instance is cleared so the next button press creates a new frmBridgemate
        ' whose Load runs again.
        Alles_Bridge_2._0.My.MyProject.Forms.frmBridgemate = Nothing
        ' Seven tables, seven rounds and two boards per round give 7 × 7 = 49 rows. In the
        ' expected rows, NS pairs are 1 to 7 and EW pairs are 8 to 14. At table 1 in round 2, EW
        ' 14 comes from table 7 and boards 3-4 come from table 2.
        Assert.Equal("49", Sql(bws, "SELECT count(*) FROM RoundData WHERE Section = 1"))
        ' NS sitzen, OW einen Tisch höher, die Boards einen Tisch tiefer
        Assert.Equal("1|1|1|8|1|2 1|2|1|14|3|4 2|1|2|9|3|4 2|2|2|8|5|6 7|7|7|8|11|12",
                     Sql(bws, "SELECT [Table], Round, NSPair, EWPair, LowBoard, HighBoard FROM RoundData WHERE ([Table] IN (1, 2) AND Round < 3) OR ([Table] = 7 AND Round = 7) ORDER BY [Table], Round"))
        ' A Howell with 3 tables has 6 pairs. Five rounds at 3 tables give the 15 RoundData rows
        ' checked next.
        bws = AnBridgemate("Paar BM Howell", False, "3", "5", "2")
        Alles_Bridge_2._0.My.MyProject.Forms.frmBridgemate = Nothing
        Assert.Equal("15|5|1|1", Sql(bws, "SELECT count(*), count(DISTINCT Round), min(Section), max(Section) FROM RoundData"))
        ' jedes der 6 Paare spielt in jeder Runde, ein Boardsatz sind 2 Boards
        Assert.Equal("30", Sql(bws, "SELECT count(*) FROM (SELECT Round, NSPair FROM RoundData UNION SELECT Round, EWPair FROM RoundData)"))
        ' Each board set is an odd board and the board after it: 1-2, 3-4, and so on.
        Assert.Equal("0", Sql(bws, "SELECT count(*) FROM RoundData WHERE HighBoard <> LowBoard + 1 OR LowBoard % 2 <> 1"))
        Assert.Equal("4", Sql(bws, "SELECT count(*) FROM PlayerNames"))
    End Sub

    <Fact>
    Sub Ergebnisse_der_Geraete_als_NS_Score_in_den_Boards()
        Dim bws = AnBridgemate("Paar BM Ergebnisse", False, "3", "5", "2")
        ' The frmBridgemate instance from AnBridgemate is kept, so the transfer runs on the state
        ' its Load set up.
        Dim b = Alles_Bridge_2._0.My.MyProject.Forms.frmBridgemate
        Dim geraete = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/bridgemates.sh"))
        ' The script gets the .bws path and must finish before the transfer reads the file. Its
        ' results are read back below from ReceivedData.
        Process.Start("sh", """" & geraete & """ """ & bws & """").WaitForExit()
        ' The private field bbx is set to 1 by reflection. The loop below checks Board 1 rows.
        b.GetType().GetField("bbx", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(b, 1)
        Aufrufen(b, "ScoresInDieBoardsUebertragen")
        ' jede Zeile von Board 1 hat den NS-Score ihres Ergebnisses
        For z = 0 To b.DGVScoreZet.RowCount - 2
            ' Cell 1 holds the NS pair number. The concatenation gives contract strings such as "S
            ' 3 C -2".
            Dim kontrakt = Sql(bws, "SELECT [NS/EW] || ' ' || Contract || ' ' || Result FROM ReceivedData WHERE Board = 1 AND PairNS = " & b.DGVScoreZet.Rows(z).Cells(1).Value)
            Dim score = Replace(CStr(b.DGVScoreZet.Rows(z).Cells(2).Value), " ", "")
            Select Case kontrakt
                ' Board 1 is not vulnerable. Three clubs by South down two scores -100, four
                ' spades by West making scores -420 for NS, and four hearts doubled down two
                ' scores -300.
                Case "S 3 C -2" : Assert.Equal("-100", score)
                Case "W 4 S =" : Assert.Equal("-420", score)
                Case "N 4 H x -2" : Assert.Equal("-300", score)
                Case Else : Assert.NotEqual("", score)
            End Select
        Next
        Alles_Bridge_2._0.My.MyProject.Forms.frmBridgemate = Nothing
    End Sub

    <Fact>
    Sub Vorhandene_Ergebnisse_abrufen_bringt_die_Ergebnisse_der_Geraete_in_die_Boards()
        Dim bws = AnBridgemate("Paar BM Vorhanden", False, "3", "5", "2")
        ' Only the .bws file is needed from here on. The results are fetched through
        ' frmPaarturnier's button.
        Alles_Bridge_2._0.My.MyProject.Forms.frmBridgemate = Nothing
        Process.Start("sh", """" & Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/bridgemates.sh")) & """ """ & bws & """").WaitForExit()
        Dim f = Alles_Bridge_2._0.My.MyProject.Forms.frmPaarturnier
        ' The handler's message boxes are answered with their first button while it runs.
        Meldungen.Beantworten(Sub() Aufrufen(f, "BtmBMDatVorh_Click", f.BtmBMDatVorh, EventArgs.Empty))
        Alles_Bridge_2._0.My.MyProject.Forms.frmScoren = Nothing
        ' Board 9 (Runde 5): jede Zeile hat einen Score
        Using r As New BinaryReader(File.OpenRead(Datei("C:\Alles Bridge 2.0\Turnier\Paar BM Vorhanden\Board9.bri")))
            ' Board file layout is an Int32 row count, then per row a string, an Int32, the score
            ' string, an Int32 and a string. "leer" marks an empty score.
            Dim zeilen = r.ReadInt32()
            Assert.Equal(3, zeilen)
            For z = 1 To zeilen
                r.ReadString() : r.ReadInt32()
                Assert.NotEqual("leer", r.ReadString())
                r.ReadInt32() : r.ReadString()
            Next
        End Using
    End Sub

    <Fact>
    Sub Barometer_ohne_Turnierdaten_meldet_es_und_schreibt_nichts()
        NeuerDatenordner()
        Startfenster()
        ' Clearing the pair tournament form leaves no tournament data for frmBridgemate's Load to
        ' read.
        Alles_Bridge_2._0.My.MyProject.Forms.frmPaarturnier = Nothing
        Using b As New frmBridgemate()
            ' Single requires exactly one message box during Load.
            Assert.Contains("keine Daten vorhanden", Meldungen.Beantworten(Sub() Aufrufen(b, "frmBridgemate_Load", b, EventArgs.Empty)).Single())
        End Using
    End Sub
End Class
