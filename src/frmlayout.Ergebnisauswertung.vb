' Scores one bridge board from shared form state and writes the result to ScNS as text, seen from
' the North-South side. DasErgebnisAuswerten reads the contract string erge (level, strain, double
' marks), the result erge1 ("-n", "=" or "+n"), the declarer erg and the board number bbx, which
' fixes each side's vulnerability. Defeated contracts take the undertrick tables and end at label
' e. Made contracts add trick score, part-score or game bonus, slam bonus and overtricks, then end
' at label e1. Callers must set erge, erge1, erg and bbx before the call, since nothing here
' checks them.
Partial Public Class frmlayout
    Inherits Form

    Public Sub DasErgebnisAuswerten()

        Dim UeberstichWert As Integer
        Dim Punkte As Integer
        Dim Vorhand As Integer
        Dim NSpunkte As Integer
        Dim Gefahr As Integer = 1

        ' The double marks are read at position 5, as in "4 S x"; "3 NT x" becomes "3 N x" so that
        ' a doubled notrump contract is read the same way.
        erge = Replace(erge, "NT", "N")
        Nrx = bbx

        ' Folds the board number into a position 1 to 16 of the vulnerability cycle; for example
        ' 37 gives 5. A number outside 1 to 80 leaves Vorhand at 0, which matches none of the
        ' vulnerability lists below.
        If Nrx >= 1 And Nrx <= 16 Then
            Vorhand = Nrx
        ElseIf Nrx >= 17 And Nrx <= 32 Then
            Vorhand = Nrx - 16
        ElseIf Nrx >= 33 And Nrx <= 48 Then
            Vorhand = Nrx - 32
        ElseIf Nrx >= 49 And Nrx <= 64 Then
            Vorhand = Nrx - 48
        ElseIf Nrx >= 65 And Nrx <= 80 Then
            Vorhand = Nrx - 64
        End If

        ' A passed-out board scores 0 and skips all other evaluation.
        If erge = "PASS" Then
            ScNS = 0
        Else
            ' InStr returns the position of "-", and any nonzero position counts as True, so this
            ' branch handles defeated contracts. The number of undertricks is read from the second
            ' character of erge1 onward.
            If InStr(erge1, "-") Then
                ' North-South declares on a board where North-South is not vulnerable.
                If (erg = "N" Or erg = "S") And (Vorhand = 1 Or Vorhand = 3 Or Vorhand = 6 Or Vorhand = 8 Or Vorhand = 9 Or Vorhand = 11 Or Vorhand = 14 Or Vorhand = 16) Then
                    If Mid(erge, 5, 2) = "xx" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            Punkte = 200
                            GoTo e
                        ElseIf CInt(Mid(erge1, 2)) = 2 Then
                            Punkte = 600
                            GoTo e
                        ElseIf CInt(Mid(erge1, 2)) = 3 Then
                            Punkte = 1000
                            GoTo e
                        ElseIf CInt(Mid(erge1, 2)) > 3 Then
                            ' From the fourth undertrick on, each one adds 600; for example 5 down
                            ' redoubled gives 1000 + 2 * 600 = 2200.
                            Punkte = 1000 + CInt((CDbl(Mid(erge1, 2)) - 3) * 600)
                            GoTo e
                        End If
                    End If
                    If Mid(erge, 5, 1) = "x" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            Punkte = 100
                            GoTo e
                        ElseIf CInt(Mid(erge1, 2)) = 2 Then
                            Punkte = 300
                            GoTo e
                        ElseIf CInt(Mid(erge1, 2)) = 3 Then
                            Punkte = 500
                            GoTo e
                        ElseIf CInt(Mid(erge1, 2)) > 3 Then
                            ' For example 4 down doubled gives 500 + 1 * 300 = 800.
                            Punkte = 500 + CInt((CDbl(Mid(erge1, 2)) - 3) * 300)
                            GoTo e
                        End If
                    End If
                    Punkte = CInt(Mid(erge1, 2)) * 50
                    GoTo e
                End If
                ' North-South declares vulnerable, where each undertrick follows one linear
                ' formula.
                If (erg = "N" Or erg = "S") And (Vorhand = 2 Or Vorhand = 4 Or Vorhand = 5 Or Vorhand = 7 Or Vorhand = 10 Or Vorhand = 12 Or Vorhand = 13 Or Vorhand = 15) Then
                    If Mid(erge, 5, 2) = "xx" Then
                        ' 1 down redoubled gives 600 - 200 = 400, and 3 down gives 1800 - 200 =
                        ' 1600.
                        Punkte = CInt(Mid(erge1, 2)) * 600 - 200
                    ElseIf Mid(erge, 5, 1) = "x" Then
                        Punkte = CInt(Mid(erge1, 2)) * 300 - 100
                    Else
                        ' The Double result is assigned to the Integer Punkte, so undoubled
                        ' undertricks cost 100 each.
                        Punkte = CDbl(Mid(erge1, 2)) * 100
                    End If
                    GoTo e
                End If
                ' East-West declares not vulnerable and uses the same table as non-vulnerable
                ' North-South.
                If (erg = "E" Or erg = "W") And (Vorhand = 1 Or Vorhand = 2 Or Vorhand = 5 Or Vorhand = 8 Or Vorhand = 11 Or Vorhand = 12 Or Vorhand = 14 Or Vorhand = 15) Then
                    If Mid(erge, 5, 2) = "xx" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            Punkte = 200
                            GoTo e
                        ElseIf CInt(Mid(erge1, 2)) = 2 Then
                            Punkte = 600
                            GoTo e
                        ElseIf CInt(Mid(erge1, 2)) = 3 Then
                            Punkte = 1000
                            GoTo e
                        ElseIf CInt(Mid(erge1, 2)) > 3 Then
                            Punkte = 1000 + CInt((CDbl(Mid(erge1, 2)) - 3) * 600)
                            GoTo e
                        End If
                    End If
                    If Mid(erge, 5, 1) = "x" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            Punkte = 100
                            GoTo e
                        ElseIf CInt(Mid(erge1, 2)) = 2 Then
                            Punkte = 300
                            GoTo e
                        ElseIf CInt(Mid(erge1, 2)) = 3 Then
                            Punkte = 500
                            GoTo e
                        ElseIf CInt(Mid(erge1, 2)) > 3 Then
                            Punkte = 500 + CInt((CDbl(Mid(erge1, 2)) - 3) * 300)
                            GoTo e
                        End If
                    End If
                    Punkte = CInt(Mid(erge1, 2)) * 50
                    GoTo e
                End If
                ' East-West declares vulnerable and uses the vulnerable formulas.
                If (erg = "E" Or erg = "W") And (Vorhand = 3 Or Vorhand = 4 Or Vorhand = 6 Or Vorhand = 7 Or Vorhand = 9 Or Vorhand = 10 Or Vorhand = 13 Or Vorhand = 16) Then
                    If Mid(erge, 5, 2) = "xx" Then
                        Punkte = CInt(Mid(erge1, 2)) * 600 - 200
                    ElseIf Mid(erge, 5, 1) = "x" Then
                        Punkte = CInt(Mid(erge1, 2)) * 300 - 100
                    Else
                        Punkte = CDbl(Mid(erge1, 2)) * 100
                    End If
                    GoTo e
                End If
            End If
            'ZWEITE AUSWERTUNG-----
            If erge1.StartsWith("=") Or erge1.StartsWith("+") Then
                If Mid(erge, 3, 1) = "N" Then
                    ' In notrump the first trick is worth 40 and each further trick 30; "3 N"
                    ' gives 3 * 30 + 10 = 100.
                    Punkte = (CDbl(Mid(erge, 1, 1)) * 30) + 10
                    UeberstichWert = 30
                ElseIf Mid(erge, 3, 1) = "S" Or Mid(erge, 3, 1) = "H" Then
                    Punkte = CDbl(Mid(erge, 1, 1)) * 30
                    UeberstichWert = 30
                ElseIf Mid(erge, 3, 1) = "D" Or Mid(erge, 3, 1) = "C" Then
                    Punkte = CDbl(Mid(erge, 1, 1)) * 20
                    UeberstichWert = 20
                Else
                End If
                ' The doubling factor applies before the part-score test, so "2 S x" makes 60 * 2
                ' = 120 and is scored as a game.
                If Mid(erge, 5, 2) = "xx" Then
                    Punkte = Punkte * 4
                ElseIf Mid(erge, 5, 1) = "x" Then
                    Punkte = Punkte * 2
                Else
                End If

                ' A trick score below 100 is a part score. The 50 part-score bonus is added here,
                ' together with the insult bonus when the contract was doubled or redoubled.
                ' Doubled and redoubled overtricks count twice when the declarer is vulnerable.
                If Punkte < 100 Then
                    ' Gefahr is set only in this part-score branch. The game branches encode
                    ' vulnerability in UeberstichWert instead.
                    If AlleinspielerInGefahr(erg, Vorhand) Then Gefahr = 2
                    If Mid(erge, 5, 2) = "xx" Then
                        ' The 150 is the 50 part-score bonus plus the redouble bonus. For example
                        ' "1 C xx" +1 vulnerable gives 80 + 150 + 1 * 200 * 2 = 630.
                        Punkte = Punkte + 150
                        If Mid(erge1, 1, 1) <> "=" Then Punkte = Punkte + (CInt(Mid(erge1, 2)) * 200 * Gefahr)
                        UeberstichWert = 200
                    ElseIf Mid(erge, 5, 1) = "x" Then
                        Punkte = Punkte + 100
                        If Mid(erge1, 1, 1) = "=" Then

                        Else
                            Punkte = Punkte + (CInt(Mid(erge1, 2)) * 100 * Gefahr)
                        End If
                        UeberstichWert = 100

                    Else
                        If Mid(erge1, 1, 1) = "=" Then
                            Punkte = Punkte + 50
                        Else
                            Punkte = Punkte + 50
                            ' Undoubled overtricks score at the trick value of the strain held in
                            ' UeberstichWert.
                            Punkte = Punkte + (CInt(Mid(erge1, 2)) * UeberstichWert)
                        End If
                    End If
                    ' Part scores are complete here and jump to e1, skipping the overtrick step at
                    ' label a.
                    GoTo e1
                ElseIf Punkte >= 100 Then
                    ' North-South declares not vulnerable. For example "4 S" +1 gives 120 + 300,
                    ' then 30 for the overtrick at label a, for 450.
                    If (erg = "N" Or erg = "S") And (Vorhand = 1 Or Vorhand = 3 Or Vorhand = 6 Or Vorhand = 8 Or Vorhand = 9 Or Vorhand = 11 Or Vorhand = 14 Or Vorhand = 16) Then
                        If Mid(erge, 5, 2) = "xx" Then
                            UeberstichWert = 200
                            Punkte = Punkte + 100
                        ElseIf Mid(erge, 5, 1) = "x" Then
                            UeberstichWert = 100
                            Punkte = Punkte + 50
                        End If
                        ' The game bonus is 300 when not vulnerable. A doubled or redoubled
                        ' contract also gets its insult bonus, and UeberstichWert becomes the
                        ' per-overtrick value.
                        Punkte = Punkte + 300
                        ' The first character is the contract level: 6 adds the small-slam bonus
                        ' and 7 the grand-slam bonus. A grand slam jumps to e1 because no
                        ' overtrick can follow it.
                        If CDbl(Mid(erge, 1, 1)) = 6 Then
                            Punkte = Punkte + 500
                            GoTo a
                        ElseIf CDbl(Mid(erge, 1, 1)) = 7 Then
                            Punkte = Punkte + 1000
                            GoTo e1
                        Else
                            GoTo a
                        End If

                    ElseIf (erg = "E" Or erg = "W") And (Vorhand = 1 Or Vorhand = 2 Or Vorhand = 5 Or Vorhand = 8 Or Vorhand = 11 Or Vorhand = 12 Or Vorhand = 14 Or Vorhand = 15) Then
                        If Mid(erge, 5, 2) = "xx" Then
                            UeberstichWert = 200
                            Punkte = Punkte + 100
                        ElseIf Mid(erge, 5, 1) = "x" Then
                            UeberstichWert = 100
                            Punkte = Punkte + 50
                        End If
                        Punkte = Punkte + 300
                        If CDbl(Mid(erge, 1, 1)) = 6 Then
                            Punkte = Punkte + 500
                            GoTo a
                        ElseIf CDbl(Mid(erge, 1, 1)) = 7 Then
                            Punkte = Punkte + 1000
                            GoTo e1
                        Else
                            GoTo a
                        End If
                    ElseIf (erg = "N" Or erg = "S") And (Vorhand = 2 Or Vorhand = 4 Or Vorhand = 5 Or Vorhand = 7 Or Vorhand = 10 Or Vorhand = 12 Or Vorhand = 13 Or Vorhand = 15) Then
                        ' North-South declares vulnerable, so the game bonus is 500, slam bonuses
                        ' are 750 and 1500, and doubled overtricks are worth 200 or 400.
                        pruf = Mid(erge, 5, 2)
                        If Mid(erge, 5, 2) = "xx" Then
                            UeberstichWert = 400
                            Punkte = Punkte + 100
                        ElseIf Mid(erge, 5, 1) = "x" Then
                            UeberstichWert = 200
                            Punkte = Punkte + 50
                        End If
                        Punkte = Punkte + 500
                        If CDbl(Mid(erge, 1, 1)) = 6 Then
                            Punkte = Punkte + 750
                            GoTo a
                        ElseIf CDbl(Mid(erge, 1, 1)) = 7 Then
                            Punkte = Punkte + 1500
                            GoTo e1
                        Else
                            GoTo a
                        End If
                    ElseIf (erg = "E" Or erg = "W") And (Vorhand = 3 Or Vorhand = 4 Or Vorhand = 6 Or Vorhand = 7 Or Vorhand = 9 Or Vorhand = 10 Or Vorhand = 13 Or Vorhand = 16) Then
                        ' East-West declares vulnerable and mirrors the branch above.
                        If Mid(erge, 5, 2) = "xx" Then
                            UeberstichWert = 400
                            Punkte = Punkte + 100
                        ElseIf Mid(erge, 5, 1) = "x" Then
                            UeberstichWert = 200
                            Punkte = Punkte + 50
                        End If
                        Punkte = Punkte + 500
                        If CDbl(Mid(erge, 1, 1)) = 6 Then
                            Punkte = Punkte + 750
                            GoTo a
                        ElseIf CDbl(Mid(erge, 1, 1)) = 7 Then
                            Punkte = Punkte + 1500
                            GoTo e1
                        Else
                            GoTo a
                        End If
                    End If
                ElseIf Punkte < 100 Then
                    If Mid(erge1, 1) = "=" Then
                    Else
                        Punkte = Punkte + (CInt(Mid(erge1, 2)) * UeberstichWert)
                    End If
                    Punkte = Punkte + NSpunkte
                    GoTo e1
                End If
a:
                Punkte = Punkte + NSpunkte
                ' Mid from position 1 returns the whole string, so this is true only when erge1 is
                ' exactly "=".
                If Mid(erge1, 1) = "=" Then
                    GoTo e1
                Else
                    ' UeberstichWert holds either the strain's trick value or the doubled value
                    ' set by the game branch. For example "4 H x" +1 vulnerable gives 240 + 50 +
                    ' 500 + 200 = 990.
                    Punkte = Punkte + (CInt(Mid(erge1, 2)) * UeberstichWert)
                End If
            End If
e1:
            ' For a made contract the score goes to the declaring side, so an East-West score gets
            ' the "   - " prefix. Exit Sub keeps control from falling into label e, which would
            ' reverse the sign.
            If erg = "N" Or erg = "S" Then
                ScNS = CStr(Punkte)
                Exit Sub
            ElseIf erg = "E" Or erg = "W" Then
                ScNS = "   - " & Punkte
                Exit Sub
            End If
' For a defeated contract the defenders score, so the prefix goes on the North-South declarer
' instead.
e:
            If erg = "N" Or erg = "S" Then
                ScNS = "   - " & CStr(Punkte)
            ElseIf erg = "E" Or erg = "W" Then
                ScNS = CStr(Punkte)
            ElseIf Punkte = 0 Then
                ScNS = Nothing
            End If
        End If

    End Sub

End Class
