Partial Public Class frm3DGAddieren
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Fills cell 8 of the first rows of DGVGesList with club points, treating row order as rank
  ''' order, so the grid must already be sorted best-first. The units come from a fixed scale chosen
  ''' by x, are multiplied by one factor and are rounded up. Rows below the last awarded place are
  ''' never written, and when x is outside 3 to 41 no row is written at all, so whatever column 8
  ''' already holds there stays. Running it again with the same row count and factor gives the same
  ''' values.
  ''' </summary>
  Public Sub CPEinfügen()

    ' Scale key derived from the row count. A row count of 2x or 2x+1 maps to x.
    Dim x As Integer
    ' Decimal keeps the multiplication exact. 10 * 1.1 is exactly 11 here, so Ceiling gives 11. In
    ' Double the product comes out as 11.000000000000002, and Ceiling would give 12.
    Dim dezCpEinheiten As Decimal
    ' Read once, so every place is scaled by the same factor.
    Dim dezFaktor As Decimal

    ' CDec parses the text using the current culture, so "1,5" means 1.5 under a German setting.
    ' Empty or non-numeric text throws here, before any cell has been touched, which leaves the
    ' grid unchanged. A factor of 0 writes 0 to every awarded place. A negative factor rounds
    ' toward zero, e.g. -1.5 * 7 = -10.5 gives -10.
    dezFaktor = CDec(frmPaarturnier.TBxFach.Text)


    ' "/" divides in floating point, so the half survives and Ceiling rounds it up. 11 rows give
    ' 10 / 2 = 5, and 12 rows give 11 / 2 = 5.5, which becomes 6. The Double result is narrowed to
    ' Integer on assignment. 0 or 1 rows give 0, and anything under 6 rows gives less than 3, so
    ' nothing is written. 83 rows give 41, the highest handled key. 84 rows give 42, which falls
    ' through to the empty Else.
    x = Math.Ceiling((DGVGesList.RowCount - 1) / 2)

    ' Each branch writes a fixed number of places starting at row 0. That count is always below
    ' 2x, the smallest row count that yields x, so every Rows(i) index exists. Units never
    ' increase from one row to the next, so a lower-ranked row never gets more points than a
    ' higher one, and equal units always give equal points whatever the factor. The top unit is 7
    ' for x = 3, then 10 + 3 * (x - 4) for x = 4 to 8, then 24 + 2 * (x - 9) for x = 9 to 41. For
    ' x = 41 that gives 24 + 64 = 88. Keep these patterns when editing or adding a branch.
    If x = 3 Then
      ' x = 3, i.e. 6 or 7 rows: two places. With factor 1.5, 7 gives 10.5, rounded to 11, and 5
      ' gives 7.5, rounded to 8.
      dezCpEinheiten = 7
      ' Math.Ceiling on a Decimal returns a Decimal with no fraction, and that is what the cell
      ' holds. Rounding up means a positive factor always awards at least 1 point, e.g. 2 * 0.3 =
      ' 0.6 gives 1.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      ' The unit variable is overwritten before every write, so each cell depends only on the
      ' assignment just above it. Moving a write above its assignment would give that row the
      ' previous place's unit, here 7 instead of 5.
      dezCpEinheiten = 5
      ' This is the last write for x = 3. With 7 rows, rows 2 to 6 keep whatever column 8 held
      ' before. With factor 1 the two places get 7 and 5, 12 points in all.
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 4 Then
      ' x = 4, 8 or 9 rows: four places. With factor 0.5 the points are 5, 4, 3 (from 2.5) and 2
      ' (from 1.5).
      dezCpEinheiten = 10
      ' Both operands are Decimal, so the Decimal overload of Math.Ceiling runs and the cell
      ' receives a Decimal. If the factor is so large that a product leaves the Decimal range, the
      ' multiplication throws an OverflowException. In every branch the first place holds the
      ' largest unit, so that throw always comes at the row 0 write, before any cell is changed.
      ' With factor 1.25 this top place gets 13, from 12.5.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      ' The second place gets 8 units, four fifths of the top unit, so with factor 1.25 it gets
      ' exactly 10.
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      ' The third and fourth places get 5 and 3 units. With factor 1.3 they get 7, from 6.5, and
      ' 4, from 3.9.
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      ' This is the last of the four places. With 9 rows, rows 4 to 8 are left as they were. With
      ' factor 1 the places total 26 units.
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 5 Then
      ' x = 5, 10 or 11 rows: still four places, but the top unit rises by 3 to 13. With factor
      ' 1.1 the points are 15 (from 14.3), 11, 8 (from 7.7) and 6 (from 5.5).
      dezCpEinheiten = 13
      ' Against x = 4, each of the four places gains 2 or 3 units: 10, 8, 5 and 3 become 13, 10, 7
      ' and 5. So at factor 1, ten rows award 35 units where nine rows award 26.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 10
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      ' With 11 rows, rows 4 to 10 are not written. Growing from 9 to 10 rows raises the units but
      ' adds no place, and the next place appears only at 12 rows.
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 6 Then
      ' x = 6, 12 or 13 rows: five places. With factor 1.5 the points are 24, 18, 14 (from 13.5),
      ' 11 (from 10.5) and 8 (from 7.5).
      dezCpEinheiten = 16
      ' The units total 49. With factor 0.5 the places get 8, 6, 5, 4 and 3, because 4.5, 3.5 and
      ' 2.5 each round up.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 12
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      ' A small factor merges places. With factor 0.1 the five places get 2, 2, 1, 1 and 1: 1.6
      ' and 1.2 round up to 2, while 0.9, 0.7 and 0.5 round up to 1.
      dezCpEinheiten = 9
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      ' This fifth place is added at 12 rows. With 13 rows, rows 5 to 12 are left unchanged.
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 7 Then
      ' x = 7, 14 or 15 rows: five places. With factor 1.2 the points are 23, 17, 14, 10 and 8.
      dezCpEinheiten = 19
      ' The units total 58. With factor 0.1 the products 1.9, 1.4 and 1.1 all give 2, and 0.8 and
      ' 0.6 both give 1, so the five places collapse into two point levels.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 14
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      ' With 15 rows, rows 5 to 14 are not written. The lowest unit here is 6, one more than the
      ' lowest unit for x = 6.
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 8 Then
      ' x = 8, 16 or 17 rows: six places, and the last key where the top unit steps by 3. With
      ' factor 0.75 the points are 17, 13, 9, 7, 6 and 4.
      dezCpEinheiten = 22
      ' The units total 72. The step up from x = 7 adds a sixth place worth 5 units at factor 1.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 17
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      ' The third place has 12 units. At factor 0.75 it gets exactly 9, the only product in this
      ' branch at that factor that has no fraction to round.
      dezCpEinheiten = 12
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      ' This is the sixth place. With 17 rows, rows 6 to 16 keep their old values.
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 9 Then
      ' x = 9, 18 or 19 rows: six places, with a top unit of 24. From here on the top unit grows
      ' by 2 per step of x. With factor 2 every product is already whole, so the points are
      ' exactly double the units.
      dezCpEinheiten = 24
      ' The units total 80, so factor 2 hands out 160 points over the six places.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 18
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      ' The third place has 14 units. At factor 0.1 the six places get 3, 2, 2, 1, 1 and 1, from
      ' 2.4, 1.8, 1.4, 1.0, 0.8 and 0.6.
      dezCpEinheiten = 14
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 10
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      ' These are the same six places as x = 8, each with more units. With 19 rows, rows 6 to 18
      ' stay unwritten.
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 10 Then
      ' x = 10, 20 or 21 rows: seven places. With factor 0.3 the points are 8, 6, 5, 4, 3, 2 and
      ' 2; the last two come from 1.8 and 1.2.
      dezCpEinheiten = 26
      ' The units total 90. At factor 1.5 the top place gets 39 and the second gets exactly 30.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 20
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 15
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      ' The seventh place has 4 units. With 21 rows, rows 7 to 20 are left unchanged.
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 11 Then
      ' x = 11, 22 or 23 rows: eight places, with a lowest unit of 3. With factor 0.5 the points
      ' are 14, 11, 8, 6, 5, 4, 3 and 2.
      dezCpEinheiten = 28
      ' The units total 101. In every branch from x = 4 to 41 except x = 7, the second unit equals
      ' three quarters of the top unit, rounded up. Here 28 gives 21, and for x = 10 above, 26
      ' gave 20 from 19.5.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 21
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 16
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 12
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      ' The eighth place has 3 units. With 23 rows, rows 8 to 22 are not written.
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 12 Then
      ' x = 12, 24 or 25 rows: eight places, the same count as x = 11. With factor 1.5 the points
      ' are 45, 35, 26, 20, 14, 11, 8 and 5.
      dezCpEinheiten = 30
      ' The units total 107. Only the first four places differ from x = 11, with 30, 23, 17 and 13
      ' against 28, 21, 16 and 12. Places 5 to 8 repeat 9, 7, 5 and 3.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 23
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 17
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 13
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      ' With 25 rows, rows 8 to 24 keep their previous values.
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 13 Then
      ' x = 13, 26 or 27 rows: nine places. With factor 1 the places receive 119 points in total.
      dezCpEinheiten = 32
      ' With factor 0.5 the nine places get 16, 12, 9, 7, 5, 4, 3, 2 and 2, the last from 1.5.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 24
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 18
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 14
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 10
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      ' The ninth place has 3 units. With 27 rows, rows 9 to 26 are left unchanged.
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 14 Then
      ' x = 14, 28 or 29 rows: ten places, and the first scale whose lowest unit is 2. With factor
      ' 0.5 the points are 17, 13, 10, 7, 6, 4, 3, 2, 2 and 1.
      dezCpEinheiten = 34
      ' The units total 127, eight more than for x = 13, and one of those eight comes from the
      ' added tenth place.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 26
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 19
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 14
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the tenth place. With 29 rows, rows 10 to 28 are not written. Units 3 and 2 round
      ' to the same 1 point for any factor above 0 up to one third. At 0.3 they give 0.9 and 0.6,
      ' so rows 8 and 9 tie although their units differ.
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 15 Then
      ' x = 15, 30 or 31 rows: ten places, the same count as x = 14. Only the units of places 1 to
      ' 4 and 6 are higher.
      dezCpEinheiten = 36
      ' The units total 133, against 127 for x = 14. With factor 0.5 the top place gets exactly 18
      ' and the second 14, from 13.5.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 27
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 20
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 15
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' With 31 rows, rows 10 to 30 are not written.
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 16 Then
      ' x = 16, 32 or 33 rows: eleven places. Rows 9 and 10 both get 2 units.
      dezCpEinheiten = 38
      ' The units total 144. With factor 0.25 the top place gets 10, from 9.5, and the second gets
      ' 8, from 7.25.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 29
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 21
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 16
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 12
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This row has the same unit as row 10 below, so rows 9 and 10 always receive equal points,
      ' for example 3 each at factor 1.5.
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the eleventh place. With 33 rows, rows 11 to 32 are left as they were.
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 17 Then
      ' x = 17, 34 or 35 rows: twelve places. Rows 9 to 11 all get 2 units.
      dezCpEinheiten = 40
      ' The units total 153. At factor 1.1 the top place gets exactly 44 and the third gets 26,
      ' from 25.3.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 30
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 23
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 17
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 13
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the twelfth place. With 35 rows, rows 12 to 34 keep their old values.
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 18 Then
      ' x = 18, 36 or 37 rows: twelve places, the same count as x = 17, with a top unit of 42.
      dezCpEinheiten = 42
      ' The units total 160. Against x = 17, places 1 to 4 and 6 gain units, place 5 stays at 13,
      ' and places 7 to 12 are unchanged.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 32
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 24
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 18
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 13
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 10
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' With 37 rows, rows 12 to 36 are not written.
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 19 Then
      ' x = 19, 38 or 39 rows: thirteen places. Rows 10 to 12 get 2 units.
      dezCpEinheiten = 44
      ' The units total 172. With factor 0.5 the top three places get 22, 17 (from 16.5) and 13
      ' (from 12.5).
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 33
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 25
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 19
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 14
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 10
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the thirteenth place. With 39 rows, rows 13 to 38 keep whatever column 8 held.
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 20 Then
      ' x = 20, 40 or 41 rows: fourteen places. With factor 0.25, rows 8 to 13 all get 1 point,
      ' since 4, 3 and 2 units give 1, 0.75 and 0.5, and each rounds to 1.
      dezCpEinheiten = 46
      ' The units total 182. Rows 9 and 10 both carry 3 units, so they tie at every factor.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 35
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 26
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 19
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 15
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the fourteenth place. With 41 rows, rows 14 to 40 are not written.
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 21 Then
      ' x = 21, 42 or 43 rows: fourteen places, the same count as x = 20, with a top unit of 48.
      dezCpEinheiten = 48
      ' The units total 188, six more than x = 20. The top four places gain 2, 1, 1 and 1, and
      ' place 7 gains 1.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 36
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 27
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 20
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 15
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' With 43 rows, rows 14 to 42 keep their earlier values.
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 22 Then
      ' x = 22, 44 or 45 rows: fifteen places. With factor 1.5 the top place gets 75 and the
      ' lowest gets 3.
      dezCpEinheiten = 50
      ' The units total 200. The full list at factor 1.5 is 75, 57, 42, 32, 24, 18, 14, 11, 8, 5,
      ' 5 and then 3 four times. In that list 31.5, 13.5, 10.5, 7.5 and 4.5 are rounded up.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 38
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 28
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 21
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 16
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 12
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the fifteenth place. With 45 rows, rows 15 to 44 are left unchanged.
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 23 Then
      ' x = 23, 46 or 47 rows: sixteen places. Rows 11 to 15 get 2 units.
      dezCpEinheiten = 52
      ' The units total 207. With factor 0.2 the top place gets 11, from 10.4, and every 2-unit
      ' place gets 1, from 0.4.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 39
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 29
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 22
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 16
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 12
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the sixteenth place. With 47 rows, rows 16 to 46 are not written.
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 24 Then
      ' x = 24, 48 or 49 rows: sixteen places, the same count as x = 23. Rows 9 to 11 all get 3
      ' units.
      dezCpEinheiten = 54
      ' The units total 217. The place count stays at sixteen, so the extra 10 units go to
      ' existing places. One of them turns row 11 from a 2-unit into a third 3-unit place.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 41
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 30
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 23
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 17
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 13
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 10
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' With 49 rows, rows 16 to 48 keep their previous values.
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

    ElseIf x = 25 Then
      ' x = 25, 50 or 51 rows: seventeen places, with a top unit of 56.
      dezCpEinheiten = 56
      ' The units total 226. From row 5 down the units equal those of x = 24, plus one more 2-unit
      ' place at row 16.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 42
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 32
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 24
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 18
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 13
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 10
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the seventeenth place. With 51 rows, rows 17 to 50 are not written.
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 26 Then
      ' x = 26, 52 or 53 rows: eighteen places. Row 9 gets 4 units, rows 10 to 12 get 3, and rows
      ' 13 to 17 get 2.
      dezCpEinheiten = 58
      ' The units total 238. Rows 3 and 4 keep the 24 and 18 units they had at x = 25, so the gain
      ' sits in the other places.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 44
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 33
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 24
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 18
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 14
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 10
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the eighteenth place. With 53 rows, rows 18 to 52 are left unchanged.
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

    ElseIf x = 27 Then
      ' x = 27, 54 or 55 rows: eighteen places, the same count as x = 26. With factor 1.5 the top
      ' place gets 90.
      dezCpEinheiten = 60
      ' The units total 245. At factor 1.5 the second place gets 68, from 67.5, and the third gets
      ' exactly 51.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 45
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 34
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 25
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 19
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 14
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' With 55 rows, rows 18 to 54 keep their previous values.
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 28 Then
      ' x = 28, 56 or 57 rows: nineteen places. Rows 9 and 10 both get 4 units.
      dezCpEinheiten = 62
      ' The units total 257. With factor 0.75 the top place gets 47, from 46.5, and the second
      ' gets 36, from 35.25.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 47
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 35
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 26
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 20
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 15
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the nineteenth place. With 57 rows, rows 19 to 56 are not written.
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 29 Then
      ' x = 29, 58 or 59 rows: twenty places. With factor 1.25 the top place gets 80, the second
      ' 60, and each 2-unit place gets 3 (from 2.5).
      dezCpEinheiten = 64
      ' The units total 265. The full list at factor 1.25 is 80, 60, 45, 34, 25, 19, 14, 12, 8, 5,
      ' 5, then 4 three times and 3 six times.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 48
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 36
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 27
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 20
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 15
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the twentieth place. With 59 rows, rows 20 to 58 keep their old values.
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 30 Then
      ' x = 30, 60 or 61 rows: twenty places, the same count as x = 29, with a top unit of 66.
      dezCpEinheiten = 66
      ' The units total 278. The place count stays at twenty, yet row 9 now gets 5 units and the
      ' run of 2-unit places shrinks from six to five.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 50
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 37
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 28
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 21
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 16
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 12
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' With 61 rows, rows 20 to 60 are left unchanged.
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 31 Then
      ' x = 31, 62 or 63 rows: twenty-one places. With factor 0.5 the top two get 34 and 26 (from
      ' 25.5).
      dezCpEinheiten = 68
      ' The units total 286. From row 5 down the units repeat those of x = 30, with one more
      ' 2-unit place at row 20.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 51
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 38
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 29
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 22
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 16
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 12
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the twenty-first place. With 63 rows, rows 21 to 62 are not written.
      DGVGesList.Rows(20).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 32 Then
      ' x = 32, 64 or 65 rows: twenty-two places. Rows 12 to 15 all get 3 units.
      dezCpEinheiten = 70
      ' The units total 295. With factor 1.5 the top place gets 105 and the second gets 80, from
      ' 79.5.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 53
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 39
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 30
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 22
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 16
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 12
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(20).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the twenty-second place. With 65 rows, rows 22 to 64 keep their previous values.
      DGVGesList.Rows(21).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 33 Then
      ' x = 33, 66 or 67 rows: twenty-two places, the same count as x = 32, with a top unit of 72.
      dezCpEinheiten = 72
      ' The units total 304. Row 3 keeps the 30 units it had at x = 32, while rows 2 and 4 gain.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 54
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 41
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 30
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 23
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 17
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 13
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 10
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(20).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' With 67 rows, rows 22 to 66 are not written.
      DGVGesList.Rows(21).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 34 Then
      ' x = 34, 68 or 69 rows: twenty-three places. With factor 1.1 the top place gets 82 (from
      ' 81.4).
      dezCpEinheiten = 74
      ' The units total 313. At factor 1.1 the second place gets 62, from 61.6.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 56
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 42
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 31
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 23
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 18
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 13
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 10
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(20).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(21).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the twenty-third place. With 69 rows, rows 23 to 68 keep their old values.
      DGVGesList.Rows(22).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 35 Then
      ' x = 35, 70 or 71 rows: twenty-four places. Rows 13 to 16 get 3 units.
      dezCpEinheiten = 76
      ' The units total 327. Rows 11 and 12 share 4 units and rows 13 to 16 share 3, so at factor
      ' 1 these six rows form two tied groups.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 57
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 43
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 32
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 24
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 18
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 14
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 10
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(20).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(21).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(22).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the twenty-fourth place. With 71 rows, rows 24 to 70 are left unchanged.
      DGVGesList.Rows(23).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 36 Then
      ' x = 36, 72 or 73 rows: twenty-four places, the same count as x = 35, with a top unit of
      ' 78.
      dezCpEinheiten = 78
      ' The units total 335. From row 6 down the units match x = 35 exactly, so only the top six
      ' places gain.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 59
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 44
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 33
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 25
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 19
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 14
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 10
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(20).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(21).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(22).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' With 73 rows, rows 24 to 72 are not written.
      DGVGesList.Rows(23).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 37 Then
      ' x = 37, 74 or 75 rows: twenty-five places. Rows 13 to 17 get 3 units.
      dezCpEinheiten = 80
      ' The units total 344. With factor 0.5 the top two places get 40 and 30, and each 3-unit
      ' place gets 2, from 1.5.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 60
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 45
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 34
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 25
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 19
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 14
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(20).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(21).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(22).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(23).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the twenty-fifth place. With 75 rows, rows 25 to 74 keep their previous values.
      DGVGesList.Rows(24).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 38 Then
      ' x = 38, 76 or 77 rows: twenty-six places. Rows 11 to 13 get 4 units.
      dezCpEinheiten = 82
      ' The units total 355. With factor 0.75 the top place gets 62, from 61.5.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 62
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 46
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 35
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 26
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 19
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 15
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 8
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(20).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(21).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(22).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(23).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(24).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the twenty-sixth place. With 77 rows, rows 26 to 76 are not written.
      DGVGesList.Rows(25).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 39 Then
      ' x = 39, 78 or 79 rows: twenty-six places, the same count as x = 38, with a top unit of 84.
      dezCpEinheiten = 84
      ' The units total 363. Against x = 38, only rows 0 to 5 and row 8 gain units, and everything
      ' from row 9 on is identical.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 63
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 47
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 36
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 27
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 20
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 15
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(20).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(21).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(22).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(23).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(24).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' With 79 rows, rows 26 to 78 keep their old values.
      DGVGesList.Rows(25).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 40 Then
      ' x = 40, 80 or 81 rows: twenty-seven places. Rows 14 to 18 get 3 units.
      dezCpEinheiten = 86
      ' The units total 371. Rows 3 to 13 repeat the units of x = 39. The top three places gain,
      ' row 18 becomes a fifth 3-unit place, and a new 2-unit place appears at row 26.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 65
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 48
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 36
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 27
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 20
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 15
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 11
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(20).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(21).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(22).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(23).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(24).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(25).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the twenty-seventh place. With 81 rows, rows 27 to 80 are not written.
      DGVGesList.Rows(26).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    ElseIf x = 41 Then
      ' x = 41, 82 or 83 rows: the largest scale, with twenty-eight places. Rows 15 to 20 get 3
      ' units and rows 21 to 27 get 2. Any higher x writes nothing.
      dezCpEinheiten = 88
      ' The units total 389, the most of any branch. With factor 1.5 the top place gets 132 and
      ' each of the last seven places gets 3.
      DGVGesList.Rows(0).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 66
      DGVGesList.Rows(1).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 50
      DGVGesList.Rows(2).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 37
      DGVGesList.Rows(3).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 28
      DGVGesList.Rows(4).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 21
      DGVGesList.Rows(5).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 16
      DGVGesList.Rows(6).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 12
      DGVGesList.Rows(7).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 9
      DGVGesList.Rows(8).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 7
      DGVGesList.Rows(9).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 6
      DGVGesList.Rows(10).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 5
      DGVGesList.Rows(11).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(12).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(13).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 4
      DGVGesList.Rows(14).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(15).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(16).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(17).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(18).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(19).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 3
      DGVGesList.Rows(20).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(21).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(22).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(23).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(24).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(25).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      DGVGesList.Rows(26).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)

      dezCpEinheiten = 2
      ' This is the twenty-eighth and last place in the table. With 83 rows, rows 28 to 82 keep
      ' their previous values. Across all branches a given row's unit never falls as x rises; row
      ' 9, for example, goes through 2, 3, 4, 5, 6 and 7 as x grows from 14 to 41. So adding a row
      ' to the grid never lowers an awarded place's unit.
      DGVGesList.Rows(27).Cells(8).Value = Math.Ceiling(dezCpEinheiten * dezFaktor)
    Else

    End If


  End Sub


End Class
