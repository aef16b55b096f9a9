Imports System.IO
Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds up the table counts of all session files for the day and writes the points for the top
    ''' places into column 7 of DGVSiegliste. Rows(0) is first place, Rows(1) second, and so on. The
    ''' grid must already hold at least as many rows as places are paid, or the Rows indexer throws.
    ''' Only the paid rows are written; rows below the last place keep whatever column 7 already
    ''' held.
    ''' </summary>
    Public Sub CPEinfügen()
        ' MPu1 and MPu2 are assigned once for every file read, so after the loop they hold the
        ' first two strings of the last file. They are declared outside the loop and the Try, so
        ' each pass overwrites the same variables.
        Dim MPu1 As String
        Dim MPu2 As String
        ' PTi holds the table count of the current file as text. It is added to GesTisch straight
        ' after it is read, so only its current value ever matters.
        Dim PTi As String

        ' The integer 1 is stored as the text "1". Each file read overwrites it, so after the loop
        ' it holds the factor of the last file read, not of the first one.
        Dim CPEFa As String = 1
        ' GesTisch is declared outside this method. Resetting it here keeps a second call from
        ' adding onto the total of the first.
        GesTisch = 0
        ' File numbers start at 1 and must run without gaps. The first missing number ends the
        ' loop, so a later file after a gap is never counted.
        Dim ddd = 1
        ' The loop has no condition of its own. It ends at the first missing file through Exit Do,
        ' or early when a read or a conversion throws. There is no Catch, so such an exception
        ' leaves this method. GesTisch then holds only the files summed so far, no points are
        ' written and TBScoNS is not focused.
        Do
            ' LW is joined without a separator, so it has to end in a backslash for the path to
            ' sit below it. This path and the one opened below must stay identical.
            Dat = New FileInfo(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Turnierdaten" & ddd & ".bri")
            ' A new FileInfo is built for each number, so Exists checks the disk for that file on
            ' every pass. Exists also returns False when the path names a folder or cannot be
            ' checked, and that ends the loop just like a missing file. If the file disappears
            ' between this check and the open below, the FileStream constructor throws instead.
            If Dat.Exists Then
                ' Opened read-only, so the file itself is never changed here.
                st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Turnierdaten" & ddd & ".bri", FileMode.Open, FileAccess.Read)
                ' st and Br are fields shared beyond this method and are replaced on each pass.
                ' This FileStream constructor uses FileShare.Read, so the open fails while another
                ' process holds the file open for writing. A BinaryReader built without an
                ' encoding decodes strings as UTF-8, and the files must use the same encoding for
                ' ReadString to return the same text.
                Br = New BinaryReader(st)
                ' The Try starts only after the stream and the reader exist. If the FileStream
                ' constructor throws, nothing is open yet and no Finally is needed. Once inside,
                ' the Finally closes the reader on every exit, including the EndOfStreamException
                ' of a short file.
                Try
                    ' The fields are read in the exact order the file holds them. BinaryReader can
                    ' only move forward, so these two strings and the four booleans below must be
                    ' read, in this order, to reach CPEFa and PTi. Dropping or reordering any read
                    ' shifts every later field. A file shorter than this layout throws
                    ' EndOfStreamException.
                    MPu1 = Br.ReadString
                    ' ReadString first reads a length prefix and then that many bytes, so where
                    ' the next field starts depends on the length of this one. A prefix that asks
                    ' for more bytes than the file still holds also ends in EndOfStreamException.
                    MPu2 = Br.ReadString
                    ' The four booleans go into one variable because only the position after them
                    ' matters here.
                    Dim CPE = Br.ReadBoolean
                    ' ReadBoolean takes exactly one byte and reads any nonzero byte as True. These
                    ' four reads therefore always advance the stream by four bytes, whatever the
                    ' flags hold.
                    CPE = Br.ReadBoolean
                    CPE = Br.ReadBoolean
                    CPE = Br.ReadBoolean
                    ' The factor is kept as text and is converted to a number only when it is
                    ' multiplied below.
                    CPEFa = Br.ReadString
                    ' CInt parses the text as a number and rounds halves to the nearest even
                    ' integer. With a dot as the culture's decimal separator, "7.5" adds 8 and
                    ' "6.5" adds 6. A whole number such as "6" is added unchanged.
                    PTi = Br.ReadString
                    ' The total over all files picks the points table. For example, files with 6 and 5
                    ' tables give 11. A PTi that is not numeric makes CInt throw, and nothing is
                    ' written.
                    GesTisch += CInt(PTi)
                Finally
                    ' Closing the BinaryReader also closes the FileStream under it, so st needs no
                    ' close of its own.
                    Br.Close()
                End Try
                ' The counter moves on only after a file was read without error. File names are
                ' built by plain concatenation with no padding, so after Turnierdaten9.bri the
                ' loop looks for Turnierdaten10.bri.
                ddd += 1
            Else
                ' Reached as soon as a numbered file is missing. If not even Turnierdaten1 exists,
                ' GesTisch stays 0.
                Exit Do
            End If
        Loop
        ' Only totals from 3 to 41 have a branch. Any other total, including 0 when no file was
        ' found, writes nothing. From 7 tables on, the number of paid places equals 2 × tables / 3
        ' rounded up: 20 tables give 40 / 3 = 13.33, so 14 places. First place gets 3 × tables − 2
        ' for 3 to 8 tables and 2 × tables + 6 from 8 tables on; both give 22 at 8, and 41 tables
        ' give 88. Within each branch the values never rise from one place to the next.
        ' Math.Ceiling keeps that order for any positive factor.
        If GesTisch = 3 Then
            ' The text is turned into a Double with the current culture, so its decimal separator
            ' has to match the system setting. Text that is not a number throws here. With 3
            ' tables two places are paid: at factor 1.5, 7 × 1.5 = 10.5 gives 11, and 5 × 1.5 =
            ' 7.5 gives 8.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            ' Each line converts the text box content again on its own. Math.Ceiling returns a
            ' Double here, so at factor 1 the cells receive 7 and 5 as Double values rather than
            ' integers. At factor 0.5 the two places get 3.5 → 4 and 2.5 → 3.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 4 Then
            ' For 4, 5 and 6 tables the factor is CPEFa, read from the last session file, not the
            ' text box on frmPaarturnier. Four places are paid. At factor 0.5 they get 5, 4, 2.5 →
            ' 3 and 1.5 → 2.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(10 * CPEFa)
            ' CPEFa is a String, so 8 * CPEFa converts the text to Double with the current
            ' culture, just as the text-box lines do. At factor 1 the four places sum to 26
            ' points. At factor 2 they get 20, 16, 10 and 6.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(8 * CPEFa)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(5 * CPEFa)
            ' When the grid has fewer rows than this branch pays, the Rows indexer throws on the
            ' first missing row. The rows above it have already been written by then. The
            ' exception then leaves the method before TBScoNS is focused.
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(3 * CPEFa)
        ElseIf GesTisch = 5 Then
            ' Five tables pay four places, as with four tables, but each value is 3 points higher
            ' at the top. At factor 1.25: 16.25 → 17, 12.5 → 13, 8.75 → 9 and 6.25 → 7.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(13 * CPEFa)
            ' Compared with four tables, the lower three places each gain 2: 10, 7 and 5 against
            ' 8, 5 and 3. At factor 1 the four places sum to 35.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(10 * CPEFa)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(7 * CPEFa)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(5 * CPEFa)
        ElseIf GesTisch = 6 Then
            ' Six tables pay five places. A whole-number factor such as 2 gives exact products
            ' (32, 24, 18, 14, 10), so Ceiling changes nothing there.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(16 * CPEFa)
            ' Six tables add a fifth place with base 5, the value of fourth place at five tables.
            ' At factor 0.5 the places get 8, 6, 4.5 → 5, 3.5 → 4 and 2.5 → 3. The gap of 2
            ' between the last two bases shrinks to 1 after rounding.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(12 * CPEFa)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(9 * CPEFa)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(7 * CPEFa)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(5 * CPEFa)
        ElseIf GesTisch = 7 Then
            ' From here on the factor is read from the text box again, on every line. Seven tables
            ' pay five places, from 19 down to 6. At factor 1.5: 28.5 → 29, 21, 16.5 → 17, 12 and
            ' 9.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(19 * frmPaarturnier.TBxFach.Text)
            ' The gaps between the five bases are 5, 3, 3 and 2, and the bases sum to 58 at factor
            ' 1. From six to seven tables, first place rises by 3, in line with 3 × tables − 2.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(14 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            ' Seven tables pay their last place base 6, one more than the last place at six
            ' tables. Eight tables drop back to 5.
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 8 Then
            ' Eight tables pay six places; 22 is where both first-place rules meet. At factor 0.5
            ' the last place gets 2.5 → 3.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(22 * frmPaarturnier.TBxFach.Text)
            ' At factor 1.5 the six places get 33, 25.5 → 26, 18, 13.5 → 14, 10.5 → 11 and 7.5 →
            ' 8. At factor 1 they sum to 72.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(17 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(12 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 9 Then
            ' Nine tables still pay six places, but the top value now grows by 2 per table instead
            ' of 3. At factor 0.5: 12, 9, 7, 5, 4, 3.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(24 * frmPaarturnier.TBxFach.Text)
            ' Against eight tables, the places gain 2, 1, 2, 1, 1 and 1. The number of paid places
            ' stays at six while every value rises.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(18 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(14 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(10 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 10 Then
            ' Ten tables pay seven places. At factor 1.5: 39, 30, 22.5 → 23, 16.5 → 17, 12, 9, 6.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(26 * frmPaarturnier.TBxFach.Text)
            ' Places 5 and 6 keep the bases 8 and 6 from nine tables, and the new seventh place
            ' gets 4. At factor 0.5 the seven places get 13, 10, 7.5 → 8, 5.5 → 6, 4, 3 and 2.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(20 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(15 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            ' From seven tables on, this is the first list whose last place falls below 5. The
            ' lists for seven, eight and nine tables end at 6, 5 and 6.
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 11 Then
            ' Eleven tables pay eight places, down to 3. At factor 1.5 the last place gets 4.5 →
            ' 5.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(28 * frmPaarturnier.TBxFach.Text)
            ' At factor 0.5 the eight places get 14, 10.5 → 11, 8, 6, 4.5 → 5, 3.5 → 4, 2.5 → 3
            ' and 1.5 → 2. Each odd base gains half a point from the rounding, and every paid
            ' place still gets at least 2.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(21 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(16 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(12 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            ' The last place has base 3, so factor 1.25 gives it 3.75 → 4 and factor 0.25 gives it
            ' 0.75 → 1.
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 12 Then
            ' Twelve tables pay eight places, the same count as eleven. Only places 1 to 4 differ
            ' from eleven tables. Place 5 gets 9 in both; the eleven-table list has 9 for place 5
            ' as well.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(30 * frmPaarturnier.TBxFach.Text)
            ' At factor 1.5 the first four places get 45, 34.5 → 35, 25.5 → 26 and 19.5 → 20.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(23 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(17 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(13 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 13 Then
            ' Thirteen tables pay nine places, down to 3. At factor 0.5 the last place gets 1.5 →
            ' 2.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(32 * frmPaarturnier.TBxFach.Text)
            ' At factor 1.5 the nine places get 48, 36, 27, 21, 15, 12, 9, 6 and 4.5 → 5. Only the
            ' last place needs rounding, because every other base in this list is even.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(24 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(18 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(14 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(10 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 14 Then
            ' Fourteen tables pay ten places. This is the first list whose last place gets 2.
            ' Because of Ceiling, any factor above zero still pays at least 1 point: 2 × 0.25 =
            ' 0.5 → 1. A factor of 0 pays 0 everywhere.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(34 * frmPaarturnier.TBxFach.Text)
            ' At factor 1.5 the ten places get 51, 39, 28.5 → 29, 21, 16.5 → 17, 12, 9, 6, 4.5 → 5
            ' and 3.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(26 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(19 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(14 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 15 Then
            ' Fifteen tables pay ten places, the same count as fourteen, from 36 down to 2.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(36 * frmPaarturnier.TBxFach.Text)
            ' Compared with fourteen tables, places 1 to 4 and place 6 rise, by 2, 1, 1, 1 and 1.
            ' Place 5 stays at 11, and places 7 to 10 keep 6, 4, 3 and 2.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(27 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(20 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(15 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 16 Then
            ' Sixteen tables pay eleven places; places 10 and 11 both get 2. At factor 1.5: 57,
            ' 43.5 → 44, 31.5 → 32.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(38 * frmPaarturnier.TBxFach.Text)
            ' At factor 0.5 the places get 19, 14.5 → 15, 10.5 → 11, 8, 6, 4.5 → 5, 3.5 → 4, 2.5 →
            ' 3 and 1.5 → 2. Each of the last two gets 1, because 2 × 0.5 is exactly 1 and Ceiling
            ' leaves it as it is.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(29 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(21 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(16 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(12 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            ' Places 10 and 11 share base 2, so they get the same points whatever the factor. Ties
            ' in column 7 arise from equal bases, from rounding, or from a factor of 0.
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 17 Then
            ' Seventeen tables pay twelve places, from 40 down to 2. The last three places tie at
            ' 2.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(40 * frmPaarturnier.TBxFach.Text)
            ' Against sixteen tables, only the top five bases change: 40, 30, 23, 17 and 13
            ' instead of 38, 29, 21, 16 and 12. Places 6 to 11 keep their bases, and a twelfth
            ' place is added.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(30 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(23 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(17 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(13 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 18 Then
            ' Eighteen tables pay twelve places, the same count as seventeen, from 42 down to 2.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(42 * frmPaarturnier.TBxFach.Text)
            ' At factor 1.5 the twelve places get 63, 48, 36, 27, 19.5 → 20, 15, 10.5 → 11, 7.5 →
            ' 8 and 4.5 → 5, then 3 for each of the last three.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(32 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(24 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(18 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(13 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(10 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 19 Then
            ' Nineteen tables pay thirteen places, so Rows(12) must exist. At factor 0.5 the top
            ' gets 22 and the last three get 1.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(44 * frmPaarturnier.TBxFach.Text)
            ' Compared with eighteen tables, places 9 and 10 rise from 3 and 2 to 4 and 3, and a
            ' thirteenth place with 2 is added.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(33 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(25 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(19 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(14 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(10 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 20 Then
            ' Twenty tables pay fourteen places. Places 10 and 11 both get 3. At factor 1.25: 57.5
            ' → 58 and 43.75 → 44.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(46 * frmPaarturnier.TBxFach.Text)
            ' At factor 0.5 the fourteen places get 23, 17.5 → 18, 13, 9.5 → 10, 7.5 → 8, 5.5 → 6,
            ' 4, 3 and 2. The two places with base 3 get 1.5 → 2, and each of the last three gets
            ' 1.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(35 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(26 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(19 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(15 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            ' A negative factor is not rejected. Ceiling rounds toward positive infinity, so 2 ×
            ' −0.5 gives −1 and 3 × −0.5 = −1.5 gives −1, and the order of the places turns
            ' around.
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 21 Then
            ' Twenty-one tables pay fourteen places, the same count as twenty. At factor 1.25: 60,
            ' 45 and 33.75 → 34.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(48 * frmPaarturnier.TBxFach.Text)
            ' Against twenty tables, only places 1 to 4 and place 7 change: 48, 36, 27, 20 and 9
            ' instead of 46, 35, 26, 19 and 8. Every other base is the same.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(36 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(27 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(20 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(15 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 22 Then
            ' Twenty-two tables pay fifteen places, from 50 down to 2. At factor 0.5: 25, 19, 14.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(50 * frmPaarturnier.TBxFach.Text)
            ' At factor 1.5 the fifteen places get 75, 57, 42, 31.5 → 32, 24, 18, 13.5 → 14, 10.5
            ' → 11 and 7.5 → 8. The two places with base 3 get 4.5 → 5, and each of the last four
            ' gets 3.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(38 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(28 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(21 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(16 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(12 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            ' The group of places with base 2 grows from three places at twenty-one tables to four
            ' here.
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 23 Then
            ' Twenty-three tables pay sixteen places, so Rows(15) must exist. At factor 1.5 the
            ' top two get 78 and 58.5 → 59.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(52 * frmPaarturnier.TBxFach.Text)
            ' Against twenty-two tables, only the top four bases change: 52, 39, 29 and 22 instead
            ' of 50, 38, 28 and 21. Places 5 to 15 keep their bases, and a sixteenth place with 2
            ' follows.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(39 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(29 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(22 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(16 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(12 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 24 Then
            ' Twenty-four tables pay sixteen places, the same count as twenty-three. Places 10 to
            ' 12 get 3 each.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(54 * frmPaarturnier.TBxFach.Text)
            ' At factor 0.5 the sixteen places get 27, 20.5 → 21, 15, 11.5 → 12, 8.5 → 9, 6.5 → 7,
            ' 5, 3.5 → 4 and 2.5 → 3. The three places with base 3 get 2, and the last four get 1.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(41 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(30 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(23 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(17 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(13 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(10 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 25 Then
            ' Twenty-five tables pay seventeen places, from 56 down to 2.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(56 * frmPaarturnier.TBxFach.Text)
            ' Against twenty-four tables, the top five bases rise to 56, 42, 32, 24 and 18, from
            ' 54, 41, 30, 23 and 17. Places 6 to 16 keep theirs, and a seventeenth place with 2 is
            ' added.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(42 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(32 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(24 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(18 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(13 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(10 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 26 Then
            ' Twenty-six tables pay eighteen places. Places 11 to 13 get 3 and the last five get
            ' 2.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(58 * frmPaarturnier.TBxFach.Text)
            ' At factor 1.5 the eighteen places get 87, 66, 49.5 → 50, 36, 27, 21, 15, 12, 9 and
            ' 6. The three places with base 3 get 4.5 → 5, and each of the last five gets 3.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(44 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(33 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(24 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(18 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(14 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(10 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 27 Then
            ' Twenty-seven tables pay eighteen places, the same count as twenty-six. At factor 1.5
            ' the top two get 90 and 67.5 → 68.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(60 * frmPaarturnier.TBxFach.Text)
            ' Against twenty-six tables, the bases of places 1 to 5 and place 7 rise, by 2, 1, 1,
            ' 1, 1 and 1. Place 6 stays at 14, and places 8 to 18 are unchanged.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(45 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(34 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(25 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(19 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(14 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 28 Then
            ' Twenty-eight tables pay nineteen places. Places 10 and 11 both get 4.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(62 * frmPaarturnier.TBxFach.Text)
            ' At factor 0.5 the nineteen places get 31, 23.5 → 24, 17.5 → 18, 13, 10, 7.5 → 8, 5.5
            ' → 6, 4 and 3. The two places with base 4 get 2, the three with base 3 get 1.5 → 2,
            ' and the last five get 1.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(47 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(35 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(26 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(20 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(15 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 29 Then
            ' Twenty-nine tables pay twenty places, so Rows(19) must exist. At factor 0.5 the top
            ' gets 32 and place 8 gets 4.5 → 5.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(64 * frmPaarturnier.TBxFach.Text)
            ' Against twenty-eight tables, places 1 to 4 and place 8 rise: 64, 48, 36, 27 and 9
            ' instead of 62, 47, 35, 26 and 8. Places 5 to 7 and 9 to 19 keep their bases, and a
            ' twentieth place with 2 is added.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(48 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(36 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(27 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(20 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(15 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 30 Then
            ' Thirty tables pay twenty places, the same count as twenty-nine, from 66 down to 2.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(66 * frmPaarturnier.TBxFach.Text)
            ' At factor 1.5 the twenty places get 99, 75, 55.5 → 56, 42, 31.5 → 32, 24, 18, 13.5 →
            ' 14, 10.5 → 11 and 7.5 → 8. The two places with base 4 get 6, the three with base 3
            ' get 4.5 → 5, and the last five get 3.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(50 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(37 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(28 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(21 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(16 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(12 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 31 Then
            ' Thirty-one tables pay twenty-one places. At factor 1.25 the top gets 85 and second
            ' place 63.75 → 64.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(68 * frmPaarturnier.TBxFach.Text)
            ' Against thirty tables, only the top five bases change: 68, 51, 38, 29 and 22 instead
            ' of 66, 50, 37, 28 and 21. Places 6 to 20 are the same, and a twenty-first place with
            ' 2 follows.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(51 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(38 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(29 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(22 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(16 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(12 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(20).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 32 Then
            ' Thirty-two tables pay twenty-two places. Places 13 to 16 get 3 each.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(70 * frmPaarturnier.TBxFach.Text)
            ' At factor 0.5 the twenty-two places get 35, 26.5 → 27, 19.5 → 20, 15, 11, 8, 6, 4.5
            ' → 5, 3.5 → 4 and 2.5 → 3. The two places with base 4 get 2, the four with base 3 get
            ' 1.5 → 2, and the last six get 1.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(53 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(39 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(30 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(22 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(16 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(12 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(20).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(21).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 33 Then
            ' Thirty-three tables pay twenty-two places, the same count as thirty-two, from 72
            ' down to 2.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(72 * frmPaarturnier.TBxFach.Text)
            ' Against thirty-two tables, first and third place gain 2, second place and places 5
            ' to 8 gain 1, and fourth place stays at 30. From place 9 down, the bases are the
            ' same.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(54 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(41 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(30 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(23 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(17 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(13 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(10 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(20).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(21).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 34 Then
            ' Thirty-four tables pay twenty-three places, so Rows(22) must exist.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(74 * frmPaarturnier.TBxFach.Text)
            ' At factor 1.5 the first six places get 111, 84, 63, 46.5 → 47, 34.5 → 35 and 27, and
            ' the last seven get 3 each.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(56 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(42 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(31 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(23 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(18 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(13 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(10 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(20).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(21).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(22).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 35 Then
            ' Thirty-five tables pay twenty-four places. Places 12 and 13 get 4 and places 14 to
            ' 17 get 3.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(76 * frmPaarturnier.TBxFach.Text)
            ' Against thirty-four tables, places 9 to 11 rise from 7, 5 and 4 to 8, 6 and 5. No
            ' smaller table count pays base 5 for place 11.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(57 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(43 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(32 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(24 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(18 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(14 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(10 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(20).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(21).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(22).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(23).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 36 Then
            ' Thirty-six tables pay twenty-four places, the same count as thirty-five. At factor
            ' 0.5 the top gets 39 and second place 29.5 → 30.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(78 * frmPaarturnier.TBxFach.Text)
            ' Against thirty-five tables, only the top six bases change, by 2, 2, 1, 1, 1 and 1.
            ' Places 7 to 24 are the same.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(59 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(44 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(33 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(25 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(19 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(14 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(10 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(20).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(21).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(22).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(23).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 37 Then
            ' Thirty-seven tables pay twenty-five places. Places 14 to 18 get 3 each.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(80 * frmPaarturnier.TBxFach.Text)
            ' At factor 1.5 the first eight places get 120, 90, 67.5 → 68, 51, 37.5 → 38, 28.5 →
            ' 29, 21 and 16.5 → 17. The five places with base 3 get 4.5 → 5.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(60 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(45 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(34 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(25 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(19 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(14 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(20).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(21).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(22).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(23).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(24).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 38 Then
            ' Thirty-eight tables pay twenty-six places. Places 12 to 14 get 4 each.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(82 * frmPaarturnier.TBxFach.Text)
            ' Against thirty-seven tables, the bases of places 1 to 5 and place 7 rise, by 2, 2,
            ' 1, 1, 1 and 1. Place 14 goes from 3 to 4, and the group of places with base 2 grows
            ' from seven to eight.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(62 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(46 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(35 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(26 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(19 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(15 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(8 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(20).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(21).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(22).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(23).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(24).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(25).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 39 Then
            ' Thirty-nine tables pay twenty-six places, the same count as thirty-eight, from 84
            ' down to 2.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(84 * frmPaarturnier.TBxFach.Text)
            ' At factor 0.5 the first eleven places get 42, 31.5 → 32, 23.5 → 24, 18, 13.5 → 14,
            ' 10, 7.5 → 8, 5.5 → 6, 4.5 → 5, 3 and 2.5 → 3. The three places with base 4 get 2,
            ' the four with base 3 get 1.5 → 2, and the last eight get 1.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(63 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(47 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(36 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(27 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(20 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(15 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(20).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(21).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(22).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(23).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(24).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(25).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 40 Then
            ' Forty tables pay twenty-seven places, so Rows(26) must exist. At factor 1.5: 129 and
            ' 97.5 → 98.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(86 * frmPaarturnier.TBxFach.Text)
            ' Against thirty-nine tables, only places 1 to 3 change, to 86, 65 and 48 instead of
            ' 84, 63 and 47, and place 19 moves from 2 to 3. A twenty-seventh place with 2 is
            ' added.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(65 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(48 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(36 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(27 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(20 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(15 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(11 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(20).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(21).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(22).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(23).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(24).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(25).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(26).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        ElseIf GesTisch = 41 Then
            ' Forty-one tables is the largest total with a list. It pays twenty-eight places, so
            ' the grid needs at least 28 rows. Any larger total leaves column 7 untouched.
            DGVSiegliste.Rows(0).Cells(7).Value = Math.Ceiling(88 * frmPaarturnier.TBxFach.Text)
            ' At factor 0.5 the first ten places get 44, 33, 25, 18.5 → 19, 14, 10.5 → 11, 8, 6,
            ' 4.5 → 5 and 3.5 → 4. The six places with base 3 get 1.5 → 2, and the last seven get
            ' 1.
            DGVSiegliste.Rows(1).Cells(7).Value = Math.Ceiling(66 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(2).Cells(7).Value = Math.Ceiling(50 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(3).Cells(7).Value = Math.Ceiling(37 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(4).Cells(7).Value = Math.Ceiling(28 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(5).Cells(7).Value = Math.Ceiling(21 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(6).Cells(7).Value = Math.Ceiling(16 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(7).Cells(7).Value = Math.Ceiling(12 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(8).Cells(7).Value = Math.Ceiling(9 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(9).Cells(7).Value = Math.Ceiling(7 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(10).Cells(7).Value = Math.Ceiling(6 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(11).Cells(7).Value = Math.Ceiling(5 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(12).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(13).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(14).Cells(7).Value = Math.Ceiling(4 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(15).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(16).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(17).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(18).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(19).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(20).Cells(7).Value = Math.Ceiling(3 * frmPaarturnier.TBxFach.Text)
            ' Forty-one tables pay six places at base 3 and seven at base 2, while forty tables
            ' pay five and eight. The extra paid place comes from the base-3 group.
            DGVSiegliste.Rows(21).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(22).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(23).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(24).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(25).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            DGVSiegliste.Rows(26).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
            ' The chain compares GesTisch with one value per ElseIf, from 3 upward, so at most one
            ' list is written per call. Adding a table count means a new ElseIf with one line per
            ' paid place, each of which needs its row in the grid.
            DGVSiegliste.Rows(27).Cells(7).Value = Math.Ceiling(2 * frmPaarturnier.TBxFach.Text)
        End If
        ' Runs on every path, including totals with no list, so input always continues in TBScoNS.
        TBScoNS.Focus()
    End Sub

End Class
