Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads erge (contract: level digit, strain letter, "NT" taking two characters, then "x" or
    ''' "xx"), erge1 ("=", or "+" or "-" followed by a trick count), erg (declarer seat) and bbx
    ''' (board number). Stores ScNS from North-South's side: positive when North-South gain,
    ''' negative when East-West gain.
    ''' </summary>
    Public Sub DasErgebnisAuswerten()
        ' Zwisch is the running score, bz the value of one undoubled overtrick, and b2 the 50 or
        ' 100 bonus for making a doubled or redoubled contract.
        Dim Zwisch, bz, b2 As Integer
        Dim uz As Integer

        ' A passed-out board scores zero for both sides.
        If erge = "PASS" Then
            ' The method ends after this assignment and skips both scoring branches. InStr returns
            ' 0 when erge1 holds no "-", and 0 equals Nothing for an Integer. So the next branch
            ' handles undertricks, and every other result, "=" included, falls to the making
            ' branch further down.
            ScNS = "0"
        ElseIf InStr(erge1, "-") <> Nothing Then

            ' Folds board numbers 1 to 80 onto the 16-board cycle after which vulnerability
            ' repeats; e.g. board 37 gives 5.
            If bbx >= 1 And bbx <= 16 Then
                ' A board outside 1 to 80 matches none of these tests and leaves uz at 0. Then no
                ' vulnerability group below runs, Zwisch stays 0, and the stored score is 0.
                uz = bbx
            ElseIf bbx >= 17 And bbx <= 32 Then
                ' Board 17 gives 1 and board 32 gives 16, so each later block of sixteen repeats
                ' the first.
                uz = bbx - 16
            ElseIf bbx >= 33 And bbx <= 48 Then
                uz = bbx - 32
            ElseIf bbx >= 49 And bbx <= 64 Then
                uz = bbx - 48
            ElseIf bbx >= 65 And bbx <= 80 Then
                uz = bbx - 64
            End If

            ' Boards 1, 8, 11 and 14 have neither side vulnerable, so the declaring seat does not
            ' matter here.
            If uz = 1 Or uz = 8 Or uz = 11 Or uz = 14 Then
                ' The NT test comes first because in "3NTx" position 3 holds "T" and the double
                ' marks start at 4. "xx" is tested before "x" because "xx" also starts with "x".
                If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                    ' Redoubled, not vulnerable: 200, 600 and 1000 for one to three down, then 600
                    ' for each further trick.
                    If CInt(Mid(erge1, 2)) = 1 Then
                        ' Mid(erge1, 2) takes everything after the sign, so a two-digit count such
                        ' as "-10" reads as 10. Each of these tests parses the text again and at
                        ' most one of them matches. A count of 0 leaves Zwisch at 0.
                        Zwisch = 200
                    End If
                    If CInt(Mid(erge1, 2)) = 2 Then
                        Zwisch = 600
                    End If
                    If CInt(Mid(erge1, 2)) = 3 Then
                        Zwisch = 1000
                    End If
                    ' Example: 5 down redoubled gives 1000 + 2 * 600 = 2200.
                    If CInt(Mid(erge1, 2)) > 3 Then
                        ' Mid returns a String, and the subtraction depends on implicit numeric
                        ' conversion of that text.
                        Zwisch = 1000 + ((Mid(erge1, 2) - 3) * 600)
                    End If
                ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 1) = "x" Then
                    ' Doubled, not vulnerable: 100, 300 and 500 for one to three down, then 300
                    ' for each further trick; e.g. 4 down is 800.
                    If CInt(Mid(erge1, 2)) = 1 Then
                        ' The doubled table is exactly half the redoubled one, step for step.
                        Zwisch = 100
                    End If
                    If CInt(Mid(erge1, 2)) = 2 Then
                        Zwisch = 300
                    End If
                    If CInt(Mid(erge1, 2)) = 3 Then
                        Zwisch = 500
                    End If
                    If CInt(Mid(erge1, 2)) > 3 Then
                        Zwisch = 500 + ((Mid(erge1, 2) - 3) * 300)
                    End If
                ElseIf Mid(erge, 3, 2) = "xx" Then
                    ' This test and the next are for suit contracts, whose double marks start at
                    ' position 3, e.g. "4Sxx". An NT contract never reaches them, because the NT
                    ' tests above are checked first.
                    If CInt(Mid(erge1, 2)) = 1 Then
                        Zwisch = 200
                    End If
                    If CInt(Mid(erge1, 2)) = 2 Then
                        Zwisch = 600
                    End If
                    If CInt(Mid(erge1, 2)) = 3 Then
                        Zwisch = 1000
                    End If
                    If CInt(Mid(erge1, 2)) > 3 Then
                        Zwisch = 1000 + ((Mid(erge1, 2) - 3) * 600)
                    End If
                ElseIf Mid(erge, 3, 1) = "x" Then
                    ' A doubled suit contract uses the same non-vulnerable table as a doubled NT
                    ' contract; e.g. 2 down in "4Sx" is 300.
                    If CInt(Mid(erge1, 2)) = 1 Then
                        Zwisch = 100
                    End If
                    If CInt(Mid(erge1, 2)) = 2 Then
                        Zwisch = 300
                    End If
                    If CInt(Mid(erge1, 2)) = 3 Then
                        Zwisch = 500
                    End If
                    If CInt(Mid(erge1, 2)) > 3 Then
                        Zwisch = 500 + ((Mid(erge1, 2) - 3) * 300)
                    End If
                Else
                    ' Undoubled, not vulnerable: 50 per undertrick; e.g. 3 down is 150.
                    Zwisch = Mid(erge1, 2) * 50
                End If

            ElseIf uz = 2 Or uz = 5 Or uz = 12 Or uz = 15 Then
                ' On these boards only North-South are vulnerable. A North or South declarer is
                ' charged the vulnerable rates, and an East or West declarer the non-vulnerable
                ' tables.
                If erg = "N" Or erg = "S" Then
                    If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                        ' Redoubled, vulnerable: 600 per trick less 200; e.g. 2 down is 1000.
                        Zwisch = (CInt(Mid(erge1, 2)) * 600) - 200
                    ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 1) = "x" Then
                        ' Doubled, vulnerable: 300 per trick less 100; e.g. 1 down is 200 and 3
                        ' down is 800.
                        Zwisch = (Mid(erge1, 2) * 300) - 100
                    ElseIf Mid(erge, 3, 2) = "xx" Then
                        ' The same vulnerable formula holds for redoubled suit contracts; e.g. 3
                        ' down in "4Hxx" gives 3 * 600 - 200 = 1600.
                        Zwisch = (CInt(Mid(erge1, 2)) * 600) - 200
                    ElseIf Mid(erge, 3, 1) = "x" Then
                        ' Doubled suit contracts use the vulnerable doubled formula; e.g. 4 down
                        ' gives 4 * 300 - 100 = 1100.
                        Zwisch = (CInt(Mid(erge1, 2)) * 300) - 100
                    Else
                        ' Undoubled, vulnerable: 100 per undertrick.
                        Zwisch = Mid(erge1, 2) * 100
                    End If
                ElseIf erg = "E" Or erg = "W" Then
                    ' East-West are not vulnerable here, so this block repeats the non-vulnerable
                    ' tables used for boards 1, 8, 11 and 14. If erg is none of N, S, E or W,
                    ' neither seat branch runs and Zwisch stays 0.
                    If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            Zwisch = 200
                        End If
                        If CInt(Mid(erge1, 2)) = 2 Then
                            Zwisch = 600
                        End If
                        If CInt(Mid(erge1, 2)) = 3 Then
                            Zwisch = 1000
                        End If
                        If CInt(Mid(erge1, 2)) > 3 Then
                            Zwisch = 1000 + ((Mid(erge1, 2) - 3) * 600)
                        End If
                    ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 1) = "x" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            Zwisch = 100
                        End If
                        If CInt(Mid(erge1, 2)) = 2 Then
                            Zwisch = 300
                        End If
                        If CInt(Mid(erge1, 2)) = 3 Then
                            Zwisch = 500
                        End If
                        If CInt(Mid(erge1, 2)) > 3 Then
                            Zwisch = 500 + ((Mid(erge1, 2) - 3) * 300)
                        End If
                    ElseIf Mid(erge, 3, 2) = "xx" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            Zwisch = 200
                        End If
                        If CInt(Mid(erge1, 2)) = 2 Then
                            Zwisch = 600
                        End If
                        If CInt(Mid(erge1, 2)) = 3 Then
                            Zwisch = 1000
                        End If
                        If CInt(Mid(erge1, 2)) > 3 Then
                            Zwisch = 1000 + ((Mid(erge1, 2) - 3) * 600)
                        End If
                    ElseIf Mid(erge, 3, 1) = "x" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            Zwisch = 100
                        End If
                        If CInt(Mid(erge1, 2)) = 2 Then
                            Zwisch = 300
                        End If
                        If CInt(Mid(erge1, 2)) = 3 Then
                            Zwisch = 500
                        End If
                        If CInt(Mid(erge1, 2)) > 3 Then
                            Zwisch = 500 + ((Mid(erge1, 2) - 3) * 300)
                        End If
                    Else
                        ' Undoubled and not vulnerable, so 50 per undertrick; e.g. 2 down is 100.
                        Zwisch = Mid(erge1, 2) * 50
                    End If
                End If
            ElseIf uz = 3 Or uz = 6 Or uz = 9 Or uz = 16 Then
                ' This mirrors the previous group with the sides swapped. East-West are
                ' vulnerable, so an East or West declarer gets the vulnerable formulas, and North
                ' or South the non-vulnerable tables.
                If erg = "E" Or erg = "W" Then
                    If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                        Zwisch = (CInt(Mid(erge1, 2)) * 600) - 200
                    ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 1) = "x" Then
                        Zwisch = (Mid(erge1, 2) * 300) - 100
                    ElseIf Mid(erge, 3, 2) = "xx" Then
                        Zwisch = (CInt(Mid(erge1, 2)) * 600) - 200
                    ElseIf Mid(erge, 3, 1) = "x" Then
                        Zwisch = (CInt(Mid(erge1, 2)) * 300) - 100
                    Else
                        Zwisch = Mid(erge1, 2) * 100
                    End If
                ElseIf erg = "N" Or erg = "S" Then
                    If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            Zwisch = 200
                        End If
                        If CInt(Mid(erge1, 2)) = 2 Then
                            Zwisch = 600
                        End If
                        If CInt(Mid(erge1, 2)) = 3 Then
                            Zwisch = 1000
                        End If
                        If CInt(Mid(erge1, 2)) > 3 Then
                            Zwisch = 1000 + ((Mid(erge1, 2) - 3) * 600)
                        End If
                    ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 1) = "x" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            Zwisch = 100
                        End If
                        If CInt(Mid(erge1, 2)) = 2 Then
                            Zwisch = 300
                        End If
                        If CInt(Mid(erge1, 2)) = 3 Then
                            Zwisch = 500
                        End If
                        If CInt(Mid(erge1, 2)) > 3 Then
                            Zwisch = 500 + ((Mid(erge1, 2) - 3) * 300)
                        End If
                    ElseIf Mid(erge, 3, 2) = "xx" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            Zwisch = 200
                        End If
                        If CInt(Mid(erge1, 2)) = 2 Then
                            Zwisch = 600
                        End If
                        If CInt(Mid(erge1, 2)) = 3 Then
                            Zwisch = 1000
                        End If
                        If CInt(Mid(erge1, 2)) > 3 Then
                            Zwisch = 1000 + ((Mid(erge1, 2) - 3) * 600)
                        End If
                    ElseIf Mid(erge, 3, 1) = "x" Then
                        If CInt(Mid(erge1, 2)) = 1 Then
                            Zwisch = 100
                        End If
                        If CInt(Mid(erge1, 2)) = 2 Then
                            Zwisch = 300
                        End If
                        If CInt(Mid(erge1, 2)) = 3 Then
                            Zwisch = 500
                        End If
                        If CInt(Mid(erge1, 2)) > 3 Then
                            Zwisch = 500 + ((Mid(erge1, 2) - 3) * 300)
                        End If
                    Else
                        Zwisch = Mid(erge1, 2) * 50
                    End If
                End If
            ElseIf uz = 4 Or uz = 7 Or uz = 10 Or uz = 13 Then
                ' Both sides are vulnerable, so erg is not consulted; e.g. 2 down doubled gives 2
                ' * 300 - 100 = 500 for any declarer.
                If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                    Zwisch = (CInt(Mid(erge1, 2)) * 600) - 200
                ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 1) = "x" Then
                    Zwisch = (Mid(erge1, 2) * 300) - 100
                ElseIf Mid(erge, 3, 2) = "xx" Then
                    Zwisch = (CInt(Mid(erge1, 2)) * 600) - 200
                ElseIf Mid(erge, 3, 1) = "x" Then
                    Zwisch = (CInt(Mid(erge1, 2)) * 300) - 100
                Else
                    ' Undoubled, vulnerable: 100 per undertrick, so 3 down is 300.
                    Zwisch = Mid(erge1, 2) * 100
                End If
            Else
            End If

            ' Undertrick points go to the defenders, so the score is negated only when North-South
            ' declared. The text "  -800" converts back to the Integer -800 when it is assigned.
            If erg = "N" Or erg = "S" Then
                Zwisch = "  -" & Zwisch
            End If
            ' For a North-South declarer Zwisch is negative by now. For an East-West declarer it
            ' stays positive, recording the gain of the North-South defenders.
            ScNS = Zwisch
        Else
            ' Trick score is 30 per trick in notrump plus 10 for the first (3NT gives 100), 30 in
            ' the majors and 20 in the minors. bz keeps the per-trick rate for undoubled
            ' overtricks.
            If Mid(erge, 2, 1) = "N" Then
                ' The level digit is multiplied through implicit conversion of the text; e.g. 1NT
                ' gives 40 and 7NT gives 220.
                Zwisch = (Mid(erge, 1, 1) * 30) + 10
                ' bz is used below only for undoubled overtricks, so it is set even when the
                ' contract is later found doubled.
                bz = 30
            ElseIf Mid(erge, 2, 1) = "S" Or Mid(erge, 2, 1) = "H" Then
                ' Majors score 30 per trick; e.g. 4S gives 120, enough for game on its own.
                Zwisch = Mid(erge, 1, 1) * 30
                bz = 30
            ElseIf Mid(erge, 2, 1) = "D" Or Mid(erge, 2, 1) = "C" Then
                Zwisch = Mid(erge, 1, 1) * 20
                ' Minors score 20 per trick; e.g. 5D gives 100 and 3C gives 60. When the second
                ' character is none of N, S, H, D or C, no branch runs, and Zwisch and bz stay 0
                ' for the Zwisch = 0 test further down.
                bz = 20
            Else

            End If
            ' Doubling multiplies the trick score by 2 and redoubling by 4; e.g. 2Hx gives 60 * 2
            ' = 120.
            If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                Zwisch = Zwisch * 4
                ' b2 holds the bonus for making a redoubled contract. It is added together with
                ' the part-score or game bonus, not here.
                b2 = 100
            ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 1) = "x" Then
                Zwisch = Zwisch * 2
                ' Doubling an NT contract doubles the trick score; e.g. 1NTx gives 40 * 2 = 80 and
                ' b2 = 50.
                b2 = 50
            ElseIf Mid(erge, 3, 2) = "xx" Then
                ' A redoubled suit contract can turn a small part-score into game; e.g. 1Sxx gives
                ' 30 * 4 = 120.
                Zwisch = Zwisch * 4
                b2 = 100
            ElseIf Mid(erge, 3, 1) = "x" Then
                Zwisch = Zwisch * 2
                b2 = 50
            End If

            ' The fold is repeated here because this branch never ran the one in the undertrick
            ' branch. If bbx is outside 1 to 80, uz stays 0. In the part-score path that only
            ' skips the doubled-overtrick step. In the game path no vulnerability group matches,
            ' and ScNS is not assigned.
            If bbx >= 1 And bbx <= 16 Then
                uz = bbx
            ElseIf bbx >= 17 And bbx <= 32 Then
                uz = bbx - 16
            ElseIf bbx >= 33 And bbx <= 48 Then
                uz = bbx - 32
            ElseIf bbx >= 49 And bbx <= 64 Then
                uz = bbx - 48
            ElseIf bbx >= 65 And bbx <= 80 Then
                uz = bbx - 64
            End If

            ' The game test runs before overtricks are added, because overtricks never count
            ' toward game. 2Hx at 120 reaches game, while 1NT+2 at 40 stays a part-score.
            If Zwisch < 100 Then
                ' Doubled or redoubled overtricks are paid by vulnerability, not strain. Checking
                ' "x" at position 3 or 4 covers both suit and NT contracts.
                If Mid(erge1, 1, 1) = "+" And (Mid(erge, 3, 1) = "x" Or Mid(erge, 4, 1) = "x") Then
                    ' On these boards neither side is vulnerable. Example: 1Cx+1 gives 40 + 100 =
                    ' 140 here, then 140 + 50 + 50 = 240 after the part-score bonus below.
                    If uz = 1 Or uz = 8 Or uz = 11 Or uz = 14 Then
                        If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                            ' Not vulnerable: 100 per doubled overtrick and 200 per redoubled one.
                            Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 200)
                        ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 1) = "x" Then
                            Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 100)
                        ElseIf Mid(erge, 3, 2) = "xx" Then
                            Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 200)
                        ElseIf Mid(erge, 3, 1) = "x" Then
                            Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 100)
                        End If
                    ElseIf uz = 2 Or uz = 5 Or uz = 12 Or uz = 15 Then
                        ' North-South are vulnerable, so a North or South declarer earns the
                        ' vulnerable rates. Example: 2Dx+1 gives 80 + 200 = 280, then 380 after
                        ' the bonus.
                        If erg = "N" Or erg = "S" Then
                            If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                                ' Vulnerable: 200 per doubled overtrick and 400 per redoubled one.
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 400)
                            ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 1) = "x" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 200)
                            ElseIf Mid(erge, 3, 2) = "xx" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 400)
                            ElseIf Mid(erge, 3, 1) = "x" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 200)
                            End If
                        ElseIf erg = "E" Or erg = "W" Then
                            ' East-West are not vulnerable here, so they get 100 or 200 per
                            ' overtrick. Mid(erge1, 2, 1) reads one digit, which covers the at
                            ' most six overtricks a contract can have. Mid(erge, 4, 2) = "x" holds
                            ' only when "x" is the last character, as in "1NTx". "1NTxx" is taken
                            ' by the test before it.
                            If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                                Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                            ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "x" Then
                                Zwisch = Zwisch + (Mid(erge1, 2, 1) * 100)
                            ElseIf Mid(erge, 3, 2) = "xx" Then
                                Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                            ElseIf Mid(erge, 3, 1) = "x" Then
                                Zwisch = Zwisch + (Mid(erge1, 2, 1) * 100)
                            End If
                        End If
                    ElseIf uz = 3 Or uz = 6 Or uz = 9 Or uz = 16 Then
                        ' East-West are vulnerable here, so an East or West declarer gets 200 or
                        ' 400 per doubled or redoubled overtrick.
                        If erg = "E" Or erg = "W" Then
                            If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 400)
                            ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 1) = "x" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 200)
                            ElseIf Mid(erge, 3, 2) = "xx" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 400)
                            ElseIf Mid(erge, 3, 1) = "x" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 200)
                            ElseIf Mid(erge1, 1, 1) = "+" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 100)
                            End If
                        ElseIf erg = "N" Or erg = "S" Then
                            ' North-South are not vulnerable on these boards, so their doubled
                            ' overtricks are paid at 100 and redoubled ones at 200.
                            If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                                Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                            ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "x" Then
                                Zwisch = Zwisch + (Mid(erge1, 2, 1) * 100)
                            ElseIf Mid(erge, 3, 2) = "xx" And Mid(erge1, 1, 1) = "+" Then
                                Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                            ElseIf Mid(erge, 3, 1) = "x" And Mid(erge1, 1, 1) = "+" Then
                                Zwisch = Zwisch + (Mid(erge1, 2, 1) * 100)
                            End If
                        End If
                    ElseIf uz = 4 Or uz = 7 Or uz = 10 Or uz = 13 Then
                        ' Both sides are vulnerable, so this test passes for any of the four seats
                        ' and the vulnerable overtrick rates apply.
                        If erg = "N" Or erg = "S" Or erg = "E" Or erg = "W" Then
                            If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 400)
                            ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 1) = "x" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 200)
                            ElseIf Mid(erge, 3, 2) = "xx" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 400)
                            ElseIf Mid(erge, 3, 1) = "x" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 200)
                            ElseIf Mid(erge1, 1, 1) = "+" Then
                                Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * 100)
                            End If
                        End If
                    End If
                ElseIf Mid(erge1, 1) = "=" Then
                ElseIf Zwisch = 0 Then
                    ' Zwisch is still 0 here only when no strain letter was recognized. ScNS is
                    ' then cleared and no score is stored.
                    ScNS = Nothing
                    ' Leaving here skips the part-score bonus, so ScNS stays cleared. An "="
                    ' result never reaches this test: the empty branch just above adds nothing and
                    ' goes straight on to the bonus.
                    Exit Sub
                Else
                    ' Undoubled overtricks are paid at the trick rate; e.g. 2H+1 gives 60 + 30 =
                    ' 90 before the part-score bonus.
                    Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * bz)
                End If

                ' Part-score bonus of 50, plus b2 when doubled; e.g. 1Cx= gives 40 + 50 + 50 =
                ' 140.
                Zwisch = Zwisch + (50 + b2)

                ' A made contract credits the declarers, so a contract made by East-West is
                ' negated.
                If erg = "E" Or erg = "W" Then
                    Zwisch = "  -" & Zwisch
                End If
                ' Example: 2S= by West gives 60 + 50 = 110, stored as -110. 1NT+1 by North gives
                ' 40 + 30 + 50 = 120, stored as 120.
                ScNS = Zwisch
            Else

                ' Not vulnerable: the game bonus is 300, the small slam adds 500 and the grand
                ' slam 1000. Example: 4S+1 gives 120 + 300 + 30 = 450, and 3NT= gives 100 + 300 =
                ' 400.
                If uz = 1 Or uz = 8 Or uz = 11 Or uz = 14 Then
                    ' b2 is added together with the game bonus, as in the part-score path.
                    Zwisch = Zwisch + (300 + b2)
                    ' Mid yields text, which is compared with the number 6 through implicit
                    ' conversion.
                    If Mid(erge, 1, 1) = 6 Then
                        ' Example: 6S= gives 180 + 300 + 500 = 980.
                        Zwisch = Zwisch + 500
                    End If
                    If Mid(erge, 1, 1) = 7 Then
                        ' Example: 7NT= gives 220 + 300 + 1000 = 1520.
                        Zwisch = Zwisch + 1000
                    End If
                    If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" And Mid(erge1, 1, 1) = "+" Then
                        ' A redoubled NT overtrick is paid 200 when not vulnerable. Example:
                        ' 3NTxx+1 gives 400 + 300 + 100 + 200 = 1000.
                        Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                        If erg = "E" Or erg = "W" Then
                            ' Each overtrick branch negates on its own for East-West declarers,
                            ' because ScNS is assigned only once, after the whole chain.
                            Zwisch = "  -" & Zwisch
                        End If
                    ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "x" And Mid(erge1, 1, 1) = "+" Then
                        ' Mid(erge, 4, 2) = "x" matches only a contract ending in one "x", such as
                        ' "3NTx". A doubled NT contract therefore lands here, and a redoubled one
                        ' in the branch before.
                        Zwisch = Zwisch + (Mid(erge1, 2, 1) * 100)
                        If erg = "E" Or erg = "W" Then
                            Zwisch = "  -" & Zwisch
                        End If
                    ElseIf Mid(erge, 3, 2) = "xx" And Mid(erge1, 1, 1) = "+" Then
                        ' Redoubled suit overtricks use the same 200 rate as redoubled NT ones.
                        Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                        If erg = "E" Or erg = "W" Then
                            Zwisch = "  -" & Zwisch
                        End If
                    ElseIf Mid(erge, 3, 1) = "x" And Mid(erge1, 1, 1) = "+" Then
                        ' Example: 4Hx+1 gives 240 + 300 + 50 + 100 = 690.
                        Zwisch = Zwisch + (Mid(erge1, 2, 1) * 100)
                        If erg = "E" Or erg = "W" Then
                            Zwisch = "  -" & Zwisch
                        End If
                    Else
                        ' Example: 4H+2 gives 120 + 300 + 2 * 30 = 480.
                        If Mid(erge1, 1, 1) = "+" Then
                            ' A result of "=" carries no "+" and leaves the score unchanged here.
                            Zwisch = Zwisch + CInt(Mid(erge1, 2) * bz)
                        End If
                        ' This negation covers both undoubled overtricks and "=" results by
                        ' East-West.
                        If erg = "E" Or erg = "W" Then
                            Zwisch = "  -" & Zwisch
                        End If
                    End If
                    ScNS = Zwisch
                ElseIf uz = 2 Or uz = 5 Or uz = 12 Or uz = 15 Then
                    ' On these boards North-South are vulnerable: the game bonus is 500 and slams
                    ' add 750 or 1500; e.g. 4S= gives 120 + 500 = 620.
                    If erg = "N" Or erg = "S" Then
                        ' Example: 4Hx= by South gives 240 + 500 + 50 = 790.
                        Zwisch = Zwisch + (500 + b2)
                        If Mid(erge, 1, 1) = 6 Then
                            ' Example: 6H= by North gives 180 + 500 + 750 = 1430.
                            Zwisch = Zwisch + 750
                        End If
                        ' A grand slam leaves no room for overtricks, so the score is stored right
                        ' after the slam bonus.
                        If Mid(erge, 1, 1) = 7 Then
                            Zwisch = Zwisch + 1500
                            ScNS = Zwisch
                            Exit Sub
                        End If
                        ' Each branch below stores ScNS and leaves at once, so only one overtrick
                        ' rate is ever added.
                        If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" And Mid(erge1, 1, 1) = "+" Then
                            ' A redoubled overtrick is paid 400 when vulnerable.
                            Zwisch = Zwisch + (Mid(erge1, 2, 1) * 400)
                            ScNS = Zwisch
                            Exit Sub
                        ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "x" And Mid(erge1, 1, 1) = "+" Then
                            ' A doubled NT overtrick is paid 200 when vulnerable; e.g. 3NTx+1 by
                            ' North gives 200 + 550 + 200 = 950.
                            Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                            ScNS = Zwisch
                            Exit Sub
                        ElseIf Mid(erge, 3, 2) = "xx" And Mid(erge1, 1, 1) = "+" Then
                            Zwisch = Zwisch + (Mid(erge1, 2, 1) * 400)
                            ScNS = Zwisch
                            Exit Sub
                        ElseIf Mid(erge, 3, 1) = "x" And Mid(erge1, 1, 1) = "+" Then
                            Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                            ScNS = Zwisch
                            Exit Sub
                        ElseIf Mid(erge1, 1, 1) = "+" Then
                            ' Undoubled overtricks are paid at the trick rate kept in bz; e.g.
                            ' 4S+1 by South gives 620 + 30 = 650.
                            Zwisch = Zwisch + CInt(Mid(erge1, 2) * bz)
                            ScNS = Zwisch
                            Exit Sub
                        End If
                        ' An "=" result matches no branch above and is stored with the bonuses
                        ' only.
                        ScNS = Zwisch
                        Exit Sub
                    ElseIf erg = "E" Or erg = "W" Then
                        ' East-West are not vulnerable on these boards. Overtricks are added
                        ' before the game bonus here, which gives the same sum as adding them
                        ' after.
                        If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" Then
                            ' Val reads the leading digits of the text, and CInt turns the result
                            ' into an Integer for the multiplication.
                            Zwisch = Zwisch + (CInt(Val(Mid(erge1, 2))) * 200)
                            ' CInt accepts the leading spaces and the minus sign, so a negative
                            ' Integer is stored.
                            ScNS = CInt("   -" & Zwisch)
                        ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 1) = "x" Then
                            Zwisch = Zwisch + (CInt(Val(Mid(erge1, 2))) * 100)
                            ScNS = CInt("   -" & Zwisch)
                        ElseIf Mid(erge, 3, 2) = "xx" Then
                            Zwisch = Zwisch + (CInt(Val(Mid(erge1, 2))) * 200)
                            ScNS = CInt("   -" & Zwisch)
                        ElseIf Mid(erge, 3, 1) = "x" Then
                            Zwisch = Zwisch + (CInt(Val(Mid(erge1, 2))) * 100)
                            ' These doubled branches set ScNS, but execution then continues past
                            ' the chain. The game bonus is added and ScNS is set again below, so
                            ' the value stored at the end is the one that remains.
                            ScNS = CInt("   -" & Zwisch)
                        ElseIf Mid(erge1, 1, 1) = "+" Then
                            ' Example: 4S+1 by East gives 120 + 30 = 150 here, then 450 after the
                            ' game bonus, stored as -450.
                            Zwisch = Zwisch + (CInt(Mid(erge1, 2)) * bz)
                        End If
                        ' The non-vulnerable game bonus plus b2, with 500 or 1000 added for small
                        ' or grand slams.
                        Zwisch = Zwisch + (300 + b2)
                        ' Example: 6D= by West gives 120 + 300 + 500 = 920, stored as -920.
                        If Mid(erge, 1, 1) = 6 Then
                            Zwisch = Zwisch + 500
                        End If
                        If Mid(erge, 1, 1) = 7 Then
                            Zwisch = Zwisch + 1000
                        End If
                        ' East-West made the contract, so the stored score is negative for
                        ' North-South.
                        ScNS = CInt("   -" & Zwisch)
                        ' Leaving here keeps the final blank Else branches and the outer End Ifs
                        ' from running.
                        Exit Sub
                    End If
                ElseIf uz = 3 Or uz = 6 Or uz = 9 Or uz = 16 Then
                    ' On these boards East-West are vulnerable: the game bonus is 500 and slams
                    ' add 750 or 1500.
                    If erg = "E" Or erg = "W" Then
                        ' Example: 3NT= by West gives 100 + 500 = 600, stored as -600.
                        Zwisch = Zwisch + (500 + b2)
                        If Mid(erge, 1, 1) = 6 Then
                            Zwisch = Zwisch + 750
                        End If
                        If Mid(erge, 1, 1) = 7 Then
                            ' Unlike the North-South vulnerable block, a grand slam does not leave
                            ' early here. It goes on through the overtrick tests, where none
                            ' applies to "=", and is stored at the end.
                            Zwisch = Zwisch + 1500
                        End If
                        If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" And Mid(erge1, 1, 1) = "+" Then
                            ' Vulnerable redoubled overtricks are paid 400 each, and the total is
                            ' stored negated.
                            Zwisch = Zwisch + (Mid(erge1, 2, 1) * 400)
                            ScNS = CInt("   -" & Zwisch)
                            Exit Sub
                        ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "x" And Mid(erge1, 1, 1) = "+" Then
                            Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                            ScNS = CInt("   -" & Zwisch)
                            Exit Sub
                        ElseIf Mid(erge, 3, 2) = "xx" And Mid(erge1, 1, 1) = "+" Then
                            Zwisch = Zwisch + (Mid(erge1, 2, 1) * 400)
                            ScNS = CInt("   -" & Zwisch)
                            Exit Sub
                        ElseIf Mid(erge, 3, 1) = "x" And Mid(erge1, 1, 1) = "+" Then
                            Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                            ScNS = CInt("   -" & Zwisch)
                            Exit Sub
                        ElseIf Mid(erge1, 1, 1) = "+" Then
                            ' Example: 4H+1 by East gives 120 + 500 + 30 = 650, stored as -650.
                            Zwisch = Zwisch + CInt(Mid(erge1, 2) * bz)
                            ScNS = CInt("   -" & Zwisch)
                            Exit Sub
                        End If
                        ' An "=" result by East-West matches no overtrick branch and is stored
                        ' negated with the bonuses only.
                        ScNS = CInt("   -" & Zwisch)
                        Exit Sub
                    ElseIf erg = "N" Or erg = "S" Then
                        ' North-South are not vulnerable on these boards; e.g. 4S= by North gives
                        ' 120 + 300 = 420.
                        Zwisch = Zwisch + (300 + b2)
                        If Mid(erge, 1, 1) = 6 Then
                            Zwisch = Zwisch + 500
                        End If
                        If Mid(erge, 1, 1) = 7 Then
                            Zwisch = Zwisch + 1000
                        End If
                        If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" And Mid(erge1, 1, 1) = "+" Then
                            Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                            ScNS = Zwisch
                            Exit Sub
                        ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "x" And Mid(erge1, 1, 1) = "+" Then
                            Zwisch = Zwisch + (Mid(erge1, 2, 1) * 100)
                            ScNS = Zwisch
                            Exit Sub
                        ElseIf Mid(erge, 3, 2) = "xx" And Mid(erge1, 1, 1) = "+" Then
                            Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                            ScNS = Zwisch

                            Exit Sub
                        ElseIf Mid(erge, 3, 1) = "x" And Mid(erge1, 1, 1) = "+" Then
                            Zwisch = Zwisch + (Mid(erge1, 2, 1) * 100)
                            ScNS = Zwisch

                            Exit Sub
                        ElseIf Mid(erge1, 1, 1) = "+" Then
                            ' Example: 3NT+2 by South gives 100 + 300 + 60 = 460.
                            Zwisch = Zwisch + CInt(Mid(erge1, 2) * bz)
                        End If
                        ' Both "=" results and undoubled overtricks are stored here, positive
                        ' because North-South declared.
                        ScNS = Zwisch
                        Exit Sub
                    End If
                ElseIf uz = 4 Or uz = 7 Or uz = 10 Or uz = 13 Then
                    ' Both sides are vulnerable, so any declarer gets the vulnerable bonuses; e.g.
                    ' 6NT= gives 190 + 500 + 750 = 1440.
                    Zwisch = Zwisch + (500 + b2)
                    If Mid(erge, 1, 1) = 6 Then
                        Zwisch = Zwisch + 750
                    End If
                    If Mid(erge, 1, 1) = 7 Then
                        ' Example: 7S= gives 210 + 500 + 1500 = 2210 before any negation.
                        Zwisch = Zwisch + 1500
                    End If
                    If Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "xx" And Mid(erge1, 1, 1) = "+" Then
                        ' Both sides are vulnerable, so redoubled overtricks are paid 400 for any
                        ' declarer.
                        Zwisch = Zwisch + (Mid(erge1, 2, 1) * 400)
                    ElseIf Mid(erge, 2, 1) = "N" And Mid(erge, 4, 2) = "x" And Mid(erge1, 1, 1) = "+" Then
                        Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                    ElseIf Mid(erge, 3, 2) = "xx" And Mid(erge1, 1, 1) = "+" Then
                        Zwisch = Zwisch + (Mid(erge1, 2, 1) * 400)
                    ElseIf Mid(erge, 3, 1) = "x" And Mid(erge1, 1, 1) = "+" Then
                        Zwisch = Zwisch + (Mid(erge1, 2, 1) * 200)
                    ElseIf Mid(erge1, 1, 1) = "+" Then
                        ' Example: 3NT+1 gives 100 + 500 + 30 = 630, or -630 when East or West
                        ' declared.
                        Zwisch = Zwisch + CInt(Mid(erge1, 2) * bz)
                    End If
                    ' The score is negated for East-West declarers so that it stays relative to
                    ' North-South.
                    If erg = "E" Or erg = "W" Then
                        Zwisch = "  -" & Zwisch
                    End If
                    ' This group assigns ScNS only after the negation step, so the stored value
                    ' already carries the North-South sign.
                    ScNS = Zwisch


                Else

                End If

            End If

        End If


    End Sub

End Class
