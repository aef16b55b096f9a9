''' <summary>Board layouts (frmlayout): a series' board read back into the four hands, the tournament's traveller scored.</summary>
Public Class LayoutTests
    ''' <summary>Series "Herbst" with board 2 as frmExtras saves it, and a Bridgemate database of the same name.</summary>
    Private Function Layouts() As frmlayout
        NeuerDatenordner()
        Startfenster()
        ' Serie.bri holds an Int32 that the form takes as the number of boards, so writing 2 gives
        ' the two board buttons the first test counts.
        Directory.CreateDirectory(Datei("C:\Alles Bridge 2.0\Boards\Herbst"))
        Using w As New BinaryWriter(File.Create(Datei("C:\Alles Bridge 2.0\Boards\Herbst\Serie.bri")))
            w.Write(2)
        End Using
        Using w As New BinaryWriter(File.Create(Datei("C:\Alles Bridge 2.0\Boards\Herbst\Board2.bri")))
            ' Sixteen suit strings, hand by hand in the order North, East, South, West, and within
            ' a hand Spades, Hearts, Diamonds, Clubs. Index 5 is East's Hearts, 10 is South's
            ' Diamonds and 15 is West's Clubs, so each hand holds one complete suit and the other
            ' twelve strings stay empty.
            For Each Hand In {"A K D B 10 9 8 7 6 5 4 3 2 ", "", "", "", "", "A K D B 10 9 8 7 6 5 4 3 2 ", "", "", "", "", "A K D B 10 9 8 7 6 5 4 3 2 ", "", "", "", "", "A K D B 10 9 8 7 6 5 4 3 2 "}
                w.Write(Hand)
            Next
        End Using
        Directory.CreateDirectory(Datei("C:\Alles Bridge 2.0\Datenbank"))
        ' The Bridgemate database carries the series name, Herbst, so that the layout of that
        ' series can find its traveller.
        File.Copy(Datei("C:\Alles Bridge 2.0\Brimat1.mdb"), Datei("C:\Alles Bridge 2.0\Datenbank\Herbst.bws"))
        ' Two results are for board 2 and one is for board 1; WaitForExit keeps the form from
        ' opening the file before sqlite3 has written the rows.
        Diagnostics.Process.Start("sqlite3", """C:/Alles Bridge 2.0/Datenbank/Herbst.bws"" ""INSERT INTO ReceivedData (Board, PairNS, PairEW, [NS/EW], Contract, Result, LeadCard) VALUES (2, 1, 3, 'N', '2 H', '+1', 'CK'), (2, 2, 4, 'W', '4 S x', '-2', 'DA'), (1, 1, 4, 'S', '4 S', '=', 'HA')""").WaitForExit()
        Dim f As New frmlayout()
        f.Show()
        f.LiBoTurniere.SelectedItem = "Herbst"
        Aufrufen(f, "LiBoTurniere_Click", f.LiBoTurniere, EventArgs.Empty)
        Return f
    End Function

    <Fact>
    Sub Ein_gesichertes_Board_zeigt_die_vier_Haende_mit_Teiler_und_Gefahr()
        Using f = Layouts()
            Assert.Equal(2, f.PanBoards.Controls.Count)
            ' Controls(1) is the second button, and the hands asserted below are those written to
            ' Board2.bri.
            f.Button_click(f.PanBoards.Controls(1), EventArgs.Empty)
            Assert.Equal({"A K D B 10 9 8 7 6 5 4 3 2 ", "A K D B 10 9 8 7 6 5 4 3 2 ", "A K D B 10 9 8 7 6 5 4 3 2 ", "A K D B 10 9 8 7 6 5 4 3 2 ", ""},
                         {f.lblNordPik.Text, f.lblOstCoeur.Text, f.lblSüdKaro.Text, f.lblWestTreff.Text, f.lblNordCoeur.Text})
            ' Board 2 in the standard rotation: East deals and North-South are vulnerable.
            Assert.Equal({"Ost", "NS"}, {f.lblTei1.Text, f.lblGef1.Text})
        End Using
    End Sub

    <Fact>
    Sub Der_Begleitzettel_des_Turniers_wird_gescort()
        Using f = Layouts()
            f.Button_click(f.PanBoards.Controls(1), EventArgs.Empty)
            Dim z = f.DGVBoBegZet.Rows
            Assert.Equal(3, z.Count)
            ' 2 H made with one overtrick: 60 trick score plus a 50 partscore bonus plus 30 gives
            ' 140 for pair 1 against pair 3.
            Assert.Equal({"N", "2 H", "+1", "1", "140", "3", "CK"}, Enumerable.Range(0, 7).Select(Function(s) CStr(z(0).Cells(s).Value)))
            ' 4 S doubled two down with East-West not vulnerable on board 2: 100 plus 200 gives
            ' 300 to North-South.
            Assert.Equal({"W", "4 S x", "-2", "300"}, {z(1).Cells(0).Value, z(1).Cells(1).Value, z(1).Cells(2).Value, z(1).Cells(4).Value})
        End Using
    End Sub
End Class
