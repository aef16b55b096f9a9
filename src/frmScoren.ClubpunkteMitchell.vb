' Fills the club-point column of the DGVGetrSiLI grid for a pair tournament scored by the Mitchell
' formula. ClubpunkteMitchell works out how many pair places each list has from the row count of
' DGVSiegliste. It takes a fixed table of factors for that size, multiplies it by a value read
' from frmPaarturnier and rounds each product up. The same points go to the top places of two
' blocks in DGVGetrSiLI: one starting at row 1 and one starting after the first block. The second
' block starts one row earlier when a missing-pair number lies inside a table range; that number
' and range are also read as text from frmPaarturnier.
Partial Public Class frmScoren
    Inherits Form

    ''' <summary>
    ''' Dispatches on Anz through a single ElseIf chain with one branch for each value from 7 to 25.
    ''' For any other value, including Anz 0 from an empty DGVSiegliste, no cell is changed. Only
    ''' RowCount 14 to 51 lands in that range: 14 or 15 rows give Anz 7, and 50 or 51 rows give Anz
    ''' 25. Only column index 7 is written, and only for the top places. Rows below the last place
    ''' therefore keep whatever they held before this call. The method returns nothing; its result
    ''' is the grid contents.
    ''' </summary>
    Public Sub ClubpunkteMitchell()
        '===================================================================================
        ' Speichern der Clupunkte nach der Formel von Mitchell
        '===================================================================================
        Dim Anz As Integer = CInt(Math.Ceiling((DGVSiegliste.RowCount - 1) / 2)) 'Berechung der Paarstellen in der NS-Wertung
        ' Anz, set on the line above, is half of RowCount - 1 and is the number of pair places per
        ' list. Math.Ceiling rounds the halved value up. For example, 16
        ' rows give 15 / 2 = 7.5 and Anz 8, while 14 rows give 13 / 2 = 6.5 and Anz 7.
        ' Fach goes through CDec: empty or non-numeric text throws
        ' InvalidCastException, and a fractional entry is kept as it is for the
        ' multiplication.
        Dim Fach As Decimal = CDec(frmPaarturnier.TBxFach.Text)
        '---------------
        If Anz = 7 Then
            ' The first list's places start at row 1 and are written whether or not a pair is
            ' missing; only the second list moves. Math.Ceiling rounds each product up to a
            ' whole number. For example, Fach 2 gives 28, 18
            ' and 12 for places 1 to 3 here.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(14 * Fach) 'Platz 1
            ' Math.Ceiling on a Decimal returns a Decimal, so each written cell receives a Decimal
            ' value, not an Integer.
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(9 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 3
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                ' The missing pair shifts the second block only when its number lies in the closed
                ' range TBMiTiplNS to TBMiTiplNS - 1 + TBAnzTisch. For example, TBMiTiplNS 5 and
                ' TBAnzTisch 4 give the range 5 to 8, so missing pair 7 shifts the block and 9
                ' does not. The comparisons are joined with And, which does not short-circuit, so
                ' all three boxes are converted once TBFehlPaar has text. Non-numeric text in any
                ' of them then throws InvalidCastException. The outer test only covers an empty
                ' TBFehlPaar.
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' With the missing pair in range, the second block starts at row 8, which is
                    ' Anz + 1 and one row earlier than the usual row 9, so rows 8 to 10 get the
                    ' three places.
                    DGVGetrSiLI.Rows(8).Cells(7).Value = Math.Ceiling(14 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(9).Cells(7).Value = Math.Ceiling(9 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(10).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 3
                    ' Leaving here keeps the unshifted writes below from also running. Without it,
                    ' rows 9 and 10 would be overwritten with the first- and second-place values
                    ' and row 11 filled, leaving four point cells instead of three. Any statement
                    ' placed after the End If of the chain would also be skipped on this path.
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(9).Cells(7).Value = Math.Ceiling(14 * Fach) 'Platz 1
            ' No shift applies when TBFehlPaar is empty or its number is outside the range. The
            ' second block then starts at row 9, which is Anz + 2, so rows 9 to 11 get the points
            ' and row 8 is not written in this call.
            DGVGetrSiLI.Rows(10).Cells(7).Value = Math.Ceiling(9 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(11).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 3
            '---------------
        ElseIf Anz = 8 Then
            ' Anz 8 keeps three places but raises the factors to 17, 10 and 6. With a fractional
            ' multiplier the rounding shows: Fach 1.5 gives 25.5, 15 and 9, stored as 26, 15 and
            ' 9. All factors are whole numbers, so a whole-number Fach passes through Math.Ceiling
            ' unchanged.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(17 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 3
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                ' Same range test as in the Anz 7 branch; only the target rows move down by one
                ' because Anz is one larger.
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted start at row 9 (Anz + 1) puts the three places on rows 9 to 11.
                    DGVGetrSiLI.Rows(9).Cells(7).Value = Math.Ceiling(17 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(10).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(11).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 3
                    ' Leaves before the unshifted rows 10 to 12 are written as well.
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(10).Cells(7).Value = Math.Ceiling(17 * Fach) 'Platz 1
            ' Unshifted start at row 10 (Anz + 2); rows 10 to 12 carry the points and row 9 is
            ' left as it is.
            DGVGetrSiLI.Rows(11).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(12).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 3
            '---------------
        ElseIf Anz = 9 Then
            ' Anz 9 is the largest size with three places, using factors 17, 11 and 7. Unlike the
            ' neighbouring branches, it chooses the second block's rows with If/Else instead of
            ' Exit Sub. The outcome is the same: exactly one of the two row sets is written.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(17 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(11 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(7 * Fach) 'Platz 3
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" AndAlso (CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text)) Then
                ' Here the emptiness test and the range test share one condition joined by
                ' AndAlso, so an empty TBFehlPaar skips the conversions entirely. The inner And
                ' still converts all three boxes once TBFehlPaar has text. The shifted rows 10 to
                ' 12 start at Anz + 1.
                DGVGetrSiLI.Rows(10).Cells(7).Value = Math.Ceiling(17 * Fach) 'Platz 1
                DGVGetrSiLI.Rows(11).Cells(7).Value = Math.Ceiling(11 * Fach) 'Platz 2
                DGVGetrSiLI.Rows(12).Cells(7).Value = Math.Ceiling(7 * Fach) 'Platz 3
            Else
                '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                DGVGetrSiLI.Rows(11).Cells(7).Value = Math.Ceiling(17 * Fach) 'Platz 1
                ' Else path for an empty TBFehlPaar or an out-of-range number; the block starts at
                ' Anz + 2 = 11, so rows 11 to 13 are written.
                DGVGetrSiLI.Rows(12).Cells(7).Value = Math.Ceiling(11 * Fach) 'Platz 2
                DGVGetrSiLI.Rows(13).Cells(7).Value = Math.Ceiling(7 * Fach) 'Platz 3
            End If
            '---------------
        ElseIf Anz = 10 Then
            ' From Anz 10 on, a fourth place is paid. The number of places grows by one for every
            ' three steps of Anz: 3 for 7 to 9, 4 for 10 to 12, 5 for 13 to 15, up to 9 at Anz 25.
            ' This matches (Anz - 1) \ 3 + 1; for example, (10 - 1) \ 3 + 1 = 4.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(18 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(12 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 4
            ''+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                ' TBMiTiplNS.Text - 1 mixes text and a number, so the text is converted to a
                ' number before 1 is subtracted, and CInt turns the result back into an Integer. A
                ' box holding 6 with TBAnzTisch 3 therefore gives the range 6 to 8.
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted second block for Anz 10: start at row 11, with the four places on
                    ' rows 11 to 14.
                    DGVGetrSiLI.Rows(11).Cells(7).Value = Math.Ceiling(18 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(12).Cells(7).Value = Math.Ceiling(12 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(13).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(14).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 4
                    ' Skips the unshifted rows 12 to 15 below.
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(12).Cells(7).Value = Math.Ceiling(18 * Fach) 'Platz 1
            ' Unshifted block on rows 12 to 15, with the first place on row 12 (Anz + 2), just
            ' above this line.
            DGVGetrSiLI.Rows(13).Cells(7).Value = Math.Ceiling(12 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(14).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(15).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 4
            '---------------
        ElseIf Anz = 11 Then
            ' Anz 11 with Fach 0.5: 20, 13, 8 and 5 become 10, 6.5, 4 and 2.5. They are stored as
            ' 10, 7, 4 and 3, because Math.Ceiling rounds each fractional product up.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(20 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(13 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 4
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 12 to 15 for Anz 11.
                    DGVGetrSiLI.Rows(12).Cells(7).Value = Math.Ceiling(20 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(13).Cells(7).Value = Math.Ceiling(13 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(14).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(15).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 4
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(13).Cells(7).Value = Math.Ceiling(20 * Fach) 'Platz 1
            ' Unshifted rows 13 to 16; row 12 is not touched on this path.
            DGVGetrSiLI.Rows(14).Cells(7).Value = Math.Ceiling(13 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(15).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(16).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 4
            '---------------
        ElseIf Anz = 12 Then
            ' Anz 12 is the last size with four places: 21, 14, 9 and 6. A Fach of 0 writes 0 into
            ' all eight cells. A negative Fach is rounded toward positive infinity, so -1.5 times
            ' 21 = -31.5 is stored as -31.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(21 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(14 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(9 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 4
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 13 to 16.
                    DGVGetrSiLI.Rows(13).Cells(7).Value = Math.Ceiling(21 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(14).Cells(7).Value = Math.Ceiling(14 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(15).Cells(7).Value = Math.Ceiling(9 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(16).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 4
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(14).Cells(7).Value = Math.Ceiling(21 * Fach) 'Platz 1
            ' Unshifted rows 14 to 17. DGVGetrSiLI needs at least 18 rows here, otherwise Rows(17)
            ' throws ArgumentOutOfRangeException.
            DGVGetrSiLI.Rows(15).Cells(7).Value = Math.Ceiling(14 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(16).Cells(7).Value = Math.Ceiling(9 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(17).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 4
            '---------------
        ElseIf Anz = 13 Then
            ' Anz 13 brings a fifth place with factor 4. The first block covers rows 1 to 5 and
            ' the second starts at row 14 or 15. The two blocks cannot overlap: across all
            ' branches the first ends by row 9, while the second starts at Anz + 1 or later.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(23 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(15 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 5
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 14 to 18.
                    DGVGetrSiLI.Rows(14).Cells(7).Value = Math.Ceiling(23 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(15).Cells(7).Value = Math.Ceiling(15 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(16).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(17).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(18).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 5
                    ' Ends here so that rows 15 to 19 below are not written a second time.
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(15).Cells(7).Value = Math.Ceiling(23 * Fach) 'Platz 1
            ' Unshifted rows 15 to 19.
            DGVGetrSiLI.Rows(16).Cells(7).Value = Math.Ceiling(15 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(17).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(18).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(19).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 5
            '---------------
        ElseIf Anz = 14 Then
            ' Anz 14 uses the same lower factors as Anz 13 (10, 6 and 4) and differs only in the
            ' top two, 24 and 16.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(24 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(16 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 5
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 15 to 19.
                    DGVGetrSiLI.Rows(15).Cells(7).Value = Math.Ceiling(24 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(16).Cells(7).Value = Math.Ceiling(16 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(17).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(18).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(19).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 5
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(16).Cells(7).Value = Math.Ceiling(24 * Fach) 'Platz 1
            ' Unshifted rows 16 to 20.
            DGVGetrSiLI.Rows(17).Cells(7).Value = Math.Ceiling(16 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(18).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(19).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(20).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 5
            '-------------------------------
        ElseIf Anz = 15 Then
            ' Anz 15 has five places with 26, 17, 11, 7 and 4. With Fach 1.25 the first place
            ' gives 32.5 and is stored as 33, while the fifth gives exactly 5.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(26 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(17 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(11 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(7 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 5
            ''+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 16 to 20.
                    DGVGetrSiLI.Rows(16).Cells(7).Value = Math.Ceiling(26 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(17).Cells(7).Value = Math.Ceiling(17 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(18).Cells(7).Value = Math.Ceiling(11 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(19).Cells(7).Value = Math.Ceiling(7 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(20).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 5
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(17).Cells(7).Value = Math.Ceiling(26 * Fach) 'Platz 1
            ' Unshifted rows 17 to 21.
            DGVGetrSiLI.Rows(18).Cells(7).Value = Math.Ceiling(17 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(19).Cells(7).Value = Math.Ceiling(11 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(20).Cells(7).Value = Math.Ceiling(7 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(21).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 5
            '---------------
        ElseIf Anz = 16 Then
            ' Anz 16 adds a sixth place with factor 3, so Fach 1 writes 27, 18, 12, 8, 5 and 3
            ' into rows 1 to 6.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(27 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(18 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(12 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(6).Cells(7).Value = Math.Ceiling(3 * Fach) 'Platz 6
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 17 to 22.
                    DGVGetrSiLI.Rows(17).Cells(7).Value = Math.Ceiling(27 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(18).Cells(7).Value = Math.Ceiling(18 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(19).Cells(7).Value = Math.Ceiling(12 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(20).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(21).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 5
                    DGVGetrSiLI.Rows(22).Cells(7).Value = Math.Ceiling(3 * Fach) 'Platz 6
                    ' Returns before the unshifted rows 18 to 23 are filled.
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(18).Cells(7).Value = Math.Ceiling(27 * Fach) 'Platz 1
            ' Unshifted rows 18 to 23.
            DGVGetrSiLI.Rows(19).Cells(7).Value = Math.Ceiling(18 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(20).Cells(7).Value = Math.Ceiling(12 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(21).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(22).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(23).Cells(7).Value = Math.Ceiling(3 * Fach) 'Platz 6
            '---------------
        ElseIf Anz = 17 Then
            ' Anz 17: places 3 to 6 use the same factors as Anz 16 (12, 8, 5, 3); only places 1
            ' and 2 grow, to 29 and 19.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(29 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(19 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(12 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(6).Cells(7).Value = Math.Ceiling(3 * Fach) 'Platz 6
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 18 to 23.
                    DGVGetrSiLI.Rows(18).Cells(7).Value = Math.Ceiling(29 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(19).Cells(7).Value = Math.Ceiling(19 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(20).Cells(7).Value = Math.Ceiling(12 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(21).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(22).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 5
                    DGVGetrSiLI.Rows(23).Cells(7).Value = Math.Ceiling(3 * Fach) 'Platz 6
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(19).Cells(7).Value = Math.Ceiling(29 * Fach) 'Platz 1
            ' Unshifted rows 19 to 24.
            DGVGetrSiLI.Rows(20).Cells(7).Value = Math.Ceiling(19 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(21).Cells(7).Value = Math.Ceiling(12 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(22).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(23).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(24).Cells(7).Value = Math.Ceiling(3 * Fach) 'Platz 6
            '---------------
        ElseIf Anz = 18 Then
            ' Anz 18 is the last size with six places: 30, 20, 13, 8, 5 and 3.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(30 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(20 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(13 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(6).Cells(7).Value = Math.Ceiling(3 * Fach) 'Platz 6
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 19 to 24.
                    DGVGetrSiLI.Rows(19).Cells(7).Value = Math.Ceiling(30 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(20).Cells(7).Value = Math.Ceiling(20 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(21).Cells(7).Value = Math.Ceiling(13 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(22).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(23).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 5
                    DGVGetrSiLI.Rows(24).Cells(7).Value = Math.Ceiling(3 * Fach) 'Platz 6
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(20).Cells(7).Value = Math.Ceiling(30 * Fach) 'Platz 1
            ' Unshifted rows 20 to 25.
            DGVGetrSiLI.Rows(21).Cells(7).Value = Math.Ceiling(20 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(22).Cells(7).Value = Math.Ceiling(13 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(23).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(24).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(25).Cells(7).Value = Math.Ceiling(3 * Fach) 'Platz 6
            '---------------
        ElseIf Anz = 19 Then
            ' Anz 19 adds a seventh place with factor 2, so rows 1 to 7 of the first block are
            ' filled.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(32 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(21 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(14 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(9 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(6).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(7).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 20 to 26.
                    DGVGetrSiLI.Rows(20).Cells(7).Value = Math.Ceiling(32 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(21).Cells(7).Value = Math.Ceiling(21 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(22).Cells(7).Value = Math.Ceiling(14 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(23).Cells(7).Value = Math.Ceiling(9 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(24).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
                    DGVGetrSiLI.Rows(25).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
                    DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(21).Cells(7).Value = Math.Ceiling(32 * Fach) 'Platz 1
            ' Unshifted rows 21 to 27.
            DGVGetrSiLI.Rows(22).Cells(7).Value = Math.Ceiling(21 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(23).Cells(7).Value = Math.Ceiling(14 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(24).Cells(7).Value = Math.Ceiling(9 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(25).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
        ElseIf Anz = 20 Then
            ' Anz 20 differs from Anz 19 only in the top two factors: 33 and 22 instead of 32 and
            ' 21.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(33 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(22 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(14 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(9 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(6).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(7).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 21 to 27.
                    DGVGetrSiLI.Rows(21).Cells(7).Value = Math.Ceiling(33 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(22).Cells(7).Value = Math.Ceiling(22 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(23).Cells(7).Value = Math.Ceiling(14 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(24).Cells(7).Value = Math.Ceiling(9 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(25).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
                    DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
                    DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(22).Cells(7).Value = Math.Ceiling(33 * Fach) 'Platz 1
            ' Unshifted rows 22 to 28.
            DGVGetrSiLI.Rows(23).Cells(7).Value = Math.Ceiling(22 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(24).Cells(7).Value = Math.Ceiling(14 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(25).Cells(7).Value = Math.Ceiling(9 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(28).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
        ElseIf Anz = 21 Then
            ' Anz 21 is the last size with seven places: 35, 23, 15, 10, 6, 4 and 2.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(35 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(23 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(15 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(6).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(7).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 22 to 28.
                    DGVGetrSiLI.Rows(22).Cells(7).Value = Math.Ceiling(35 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(23).Cells(7).Value = Math.Ceiling(23 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(24).Cells(7).Value = Math.Ceiling(15 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(25).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
                    DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
                    DGVGetrSiLI.Rows(28).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(23).Cells(7).Value = Math.Ceiling(35 * Fach) 'Platz 1
            ' Unshifted rows 23 to 29.
            DGVGetrSiLI.Rows(24).Cells(7).Value = Math.Ceiling(23 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(25).Cells(7).Value = Math.Ceiling(15 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(28).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(29).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
            '---------------
        ElseIf Anz = 22 Then
            ' From Anz 22 on there are eight places, and places 7 and 8 share factor 2. Both cells
            ' therefore get the same value, for example 3 each for Fach 1.5 (2 × 1.5 = 3).
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(36 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(24 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(16 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(6).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(7).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
            DGVGetrSiLI.Rows(8).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 8
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 23 to 30.
                    DGVGetrSiLI.Rows(23).Cells(7).Value = Math.Ceiling(36 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(24).Cells(7).Value = Math.Ceiling(24 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(25).Cells(7).Value = Math.Ceiling(16 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
                    DGVGetrSiLI.Rows(28).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
                    DGVGetrSiLI.Rows(29).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
                    DGVGetrSiLI.Rows(30).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 8
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(24).Cells(7).Value = Math.Ceiling(36 * Fach) 'Platz 1
            ' Unshifted rows 24 to 31.
            DGVGetrSiLI.Rows(25).Cells(7).Value = Math.Ceiling(24 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(16 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(28).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(29).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(30).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
            DGVGetrSiLI.Rows(31).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 8
        ElseIf Anz = 23 Then
            ' Anz 23 raises only the top two factors to 38 and 25; places 3 to 8 keep the Anz 22
            ' factors.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(38 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(25 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(16 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(6).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(7).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
            DGVGetrSiLI.Rows(8).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 8
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 24 to 31.
                    DGVGetrSiLI.Rows(24).Cells(7).Value = Math.Ceiling(38 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(25).Cells(7).Value = Math.Ceiling(25 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(16 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(28).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
                    DGVGetrSiLI.Rows(29).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
                    DGVGetrSiLI.Rows(30).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
                    DGVGetrSiLI.Rows(31).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 8
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(25).Cells(7).Value = Math.Ceiling(38 * Fach) 'Platz 1
            ' Unshifted rows 25 to 32.
            DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(25 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(16 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(28).Cells(7).Value = Math.Ceiling(10 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(29).Cells(7).Value = Math.Ceiling(6 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(30).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(31).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
            DGVGetrSiLI.Rows(32).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 8
        ElseIf Anz = 24 Then
            ' Anz 24 has eight places with 39, 26, 17, 11, 7, 4, 2 and 2.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(39 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(26 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(17 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(11 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(7 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(6).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(7).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
            DGVGetrSiLI.Rows(8).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 8
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 25 to 32.
                    DGVGetrSiLI.Rows(25).Cells(7).Value = Math.Ceiling(39 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(26 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(17 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(28).Cells(7).Value = Math.Ceiling(11 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(29).Cells(7).Value = Math.Ceiling(7 * Fach) 'Platz 5
                    DGVGetrSiLI.Rows(30).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
                    DGVGetrSiLI.Rows(31).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
                    DGVGetrSiLI.Rows(32).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 8
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(39 * Fach) 'Platz 1
            ' Unshifted rows 26 to 33.
            DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(26 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(28).Cells(7).Value = Math.Ceiling(17 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(29).Cells(7).Value = Math.Ceiling(11 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(30).Cells(7).Value = Math.Ceiling(7 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(31).Cells(7).Value = Math.Ceiling(4 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(32).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 7
            DGVGetrSiLI.Rows(33).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 8
        ElseIf Anz = 25 Then
            ' Anz 25 is the largest size handled, reached with 50 or 51 rows in DGVSiegliste. It
            ' pays nine places, the last two both with factor 2. A larger Anz matches no branch,
            ' so no club points are written at all.
            DGVGetrSiLI.Rows(1).Cells(7).Value = Math.Ceiling(41 * Fach) 'Platz 1
            DGVGetrSiLI.Rows(2).Cells(7).Value = Math.Ceiling(27 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(3).Cells(7).Value = Math.Ceiling(18 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(4).Cells(7).Value = Math.Ceiling(12 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(5).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(6).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(7).Cells(7).Value = Math.Ceiling(3 * Fach) 'Platz 7
            DGVGetrSiLI.Rows(8).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 8
            DGVGetrSiLI.Rows(9).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 9
            '+++ Eine Reihe höher, falls Paar fehlt +++++++++++++++++++++++++++++++++++++++++++
            If frmPaarturnier.TBFehlPaar.Text <> "" Then
                If CInt(frmPaarturnier.TBFehlPaar.Text) >= CInt(frmPaarturnier.TBMiTiplNS.Text) And CInt(frmPaarturnier.TBFehlPaar.Text) <=
                        CInt(frmPaarturnier.TBMiTiplNS.Text - 1) + CInt(frmPaarturnier.TBAnzTisch.Text) Then
                    ' Shifted rows 26 to 34.
                    DGVGetrSiLI.Rows(26).Cells(7).Value = Math.Ceiling(41 * Fach) 'Platz 1
                    DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(27 * Fach) 'Platz 2
                    DGVGetrSiLI.Rows(28).Cells(7).Value = Math.Ceiling(18 * Fach) 'Platz 3
                    DGVGetrSiLI.Rows(29).Cells(7).Value = Math.Ceiling(12 * Fach) 'Platz 4
                    DGVGetrSiLI.Rows(30).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 5
                    DGVGetrSiLI.Rows(31).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 6
                    DGVGetrSiLI.Rows(32).Cells(7).Value = Math.Ceiling(3 * Fach) 'Platz 7
                    DGVGetrSiLI.Rows(33).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 8
                    DGVGetrSiLI.Rows(34).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 9
                    ' Ends here so the unshifted rows 27 to 35 stay unwritten.
                    Exit Sub '!!!!!
                End If
            End If
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            DGVGetrSiLI.Rows(27).Cells(7).Value = Math.Ceiling(41 * Fach) 'Platz 1
            ' The unshifted second block covers rows 27 to 35. Row 35 is the highest index written
            ' anywhere in the method, so DGVGetrSiLI must hold at least 36 rows for this case.
            DGVGetrSiLI.Rows(28).Cells(7).Value = Math.Ceiling(27 * Fach) 'Platz 2
            DGVGetrSiLI.Rows(29).Cells(7).Value = Math.Ceiling(18 * Fach) 'Platz 3
            DGVGetrSiLI.Rows(30).Cells(7).Value = Math.Ceiling(12 * Fach) 'Platz 4
            DGVGetrSiLI.Rows(31).Cells(7).Value = Math.Ceiling(8 * Fach) 'Platz 5
            DGVGetrSiLI.Rows(32).Cells(7).Value = Math.Ceiling(5 * Fach) 'Platz 6
            DGVGetrSiLI.Rows(33).Cells(7).Value = Math.Ceiling(3 * Fach) 'Platz 7
            DGVGetrSiLI.Rows(34).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 8
            DGVGetrSiLI.Rows(35).Cells(7).Value = Math.Ceiling(2 * Fach) 'Platz 9
        End If
    End Sub
End Class
