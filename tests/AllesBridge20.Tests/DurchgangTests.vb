''' <summary>Adding sessions (frm2DGAddieren): combined ranking of two saved sessions, weighting a session.</summary>
Public Class DurchgangTests
    ''' <summary>Saves a scored session: Siegerliste.bri (pair, Ges-P) and two boards of three results (50% mark 4).</summary>
    Private Sub Sitzung(name As String, ParamArray paarPunkte() As Object)
        Dim ordner = Datei("C:\Alles Bridge 2.0\Turnier\" & name)
        Directory.CreateDirectory(ordner)
        Using w As New BinaryWriter(File.Create(Path.Combine(ordner, "Siegerliste.bri")))
            ' The count is the number of pairs; each pair then gets 14 strings.
            w.Write(paarPunkte.Length \ 2)
            For i = 0 To paarPunkte.Length - 1 Step 2
                ' The second string is the pair number, the third its name and the sixth its Ges-P
                ' points.
                For Each s In {"leer", CStr(paarPunkte(i)), "Paar " & paarPunkte(i), "leer", "leer", CStr(paarPunkte(i + 1)), "leer", "leer", "leer", "leer", "leer", "leer", "leer", "leer"}
                    w.Write(s)
                Next
            Next
        End Using
        For b = 1 To 2
            Using w As New BinaryWriter(File.Create(Path.Combine(ordner, "Board" & b & ".bri")))
                ' Each board file holds only its row count of 3.
                w.Write(3)
            End Using
        Next
    End Sub

    ''' <summary>The adding window with sessions S1 and S2 picked in its lists; the pair window names S2 (CP factor 1).</summary>
    Private Function Addieren() As frm2DGAddieren
        NeuerDatenordner()
        Startfenster()
        Sitzung("S1", 1, "6", 2, "5", 3, "4", 4, "3", 5, "2", 6, "4")
        Sitzung("S2", 1, "2", 2, "5", 3, "4", 4, "6", 5, "1", 6, "0")
        Using w As New BinaryWriter(File.Create(Datei("C:\Alles Bridge 2.0\Turnier\S2\Turnierdaten1.bri")))
            w.Write("1") : w.Write("1")
            For i = 1 To 4 : w.Write(False) : Next
            w.Write("1")
            For i = 2 To 10 : w.Write("leer") : Next
            w.Write(False) : w.Write(False)
        End Using
        ' The pair window's tournament name points the adding window at S2's Turnierdaten1.bri.
        Alles_Bridge_2._0.My.MyProject.Forms.frmPaarturnier.TBTurNam.Text = "S2"
        Dim f As New frm2DGAddieren()
        Aufrufen(f, "frm2DGAddieren_Load", f, EventArgs.Empty)
        f.LiBoTurn1.SelectedItem = "S1"
        Aufrufen(f, "LiBoTurn1_Click", f.LiBoTurn1, EventArgs.Empty)
        f.LiBoTur2.SelectedItem = "S2"
        Aufrufen(f, "LiBoTur2_Click", f.LiBoTur2, EventArgs.Empty)
        Return f
    End Function

    Private Function Liste(f As frm2DGAddieren) As String()
        ' RowCount - 1 leaves out the empty last row. The first eight columns of each row are
        ' joined with spaces.
        Return Enumerable.Range(0, f.DGVGesList.RowCount - 1).Select(Function(r) String.Join(" ", Enumerable.Range(0, 8).Select(Function(c) CStr(f.DGVGesList.Rows(r).Cells(c).Value)))).ToArray()
    End Function

    <Fact>
    Sub Gesamtliste_zweier_Durchgaenge_mit_Prozent_und_Clubpunkten()
        Using f = Addieren()
            Aufrufen(f, "BtmGesList_Click", f.BtmGesList, EventArgs.Empty)
            ' The 50% mark is 4 + 4 = 8, so the top is 16. Pair 2 has 5 + 5 = 10, which is 62.5%.
            ' Pairs 1 and 3 tie on 8 and share "3.", so the next place is "5.".
            Assert.Equal({"1. 2 Paar 2 5 5 10 62,5 7", "2. 4 Paar 4 3 6 9 56,25 5", "3. 1 Paar 1 6 2 8 50 ", "3. 3 Paar 3 4 4 8 50 ", "5. 6 Paar 6 4 0 4 25 ", "6. 5 Paar 5 2 1 3 18,75 "}, Liste(f))
            Assert.Equal("8 Punkte = 50%", f.lblProz50ges.Text)
        End Using
    End Sub

    <Fact>
    Sub Ein_Durchgang_mit_a_zu_b_gewichtet()
        Using f = Addieren()
            f.TBa1Mul.Text = "1"
            ' A divisor of 0 raises one message box and leaves the 50% mark at 4.
            f.TBb1Div.Text = "0"
            Assert.Equal(1, Beantworten(Sub() Aufrufen(f, "Btmok1_Click", f.Btmok1, EventArgs.Empty)).Count)
            Assert.Equal("4 Punkte = 50%", f.lbl50Pro1.Text)
            f.TBb1Div.Text = "2"
            Aufrufen(f, "Btmok1_Click", f.Btmok1, EventArgs.Empty)
            ' Weighting 1/2 halves session 1's 50% mark from 4 to 2.
            Assert.Equal("2 Punkte = 50%", f.lbl50Pro1.Text)
            Aufrufen(f, "BtmGesList_Click", f.BtmGesList, EventArgs.Empty)
            ' Pair 2's session 1 drops to 2.5, so 2.5 + 5 = 7.5. The total mark is 2 + 4 = 6, so
            ' 7.5 / 12 = 62.5%.
            Assert.Equal("1. 2 Paar 2 2,5 5 7,5 62,5 7", Liste(f)(0))
            Assert.Equal("6 Punkte = 50%", f.lblProz50ges.Text)
        End Using
    End Sub
End Class
