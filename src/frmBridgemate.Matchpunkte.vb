' Matchpoint scoring and saving of the score sheet grid for one board. MatchPunktScoren and
' ErsatzScoreZettelScoren compare each scored row's column 2 result with every other scored row.
' They give 2 points per lower result and 1 per equal one, writing the totals to column 0 (MPNS)
' and column 4 (MPOW). Rows whose column 2 contains "Paar fehlt", "§", "&" or "%" are neither
' scored nor compared against. NullMPPruefen tidies columns 0 and 4, and BoardGemNrSichern writes
' DGVScoreZet to a binary file named after board SichBo.
Imports System.IO
Imports System.Math
Partial Public Class frmBridgemate
    Inherits System.Windows.Forms.Form
    Sub BoardGemNrSichern()
        ' OpenOrCreate reuses an existing board file instead of creating a fresh one.
        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmPaarturnier.TBTurNam.Text & "\Board" & SichBo & ".bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        Try
            ' The count leaves out the grid's trailing new-entry row, matching the loop bound
            ' below.
            Bw.Write(DGVScoreZet.RowCount - 1)
            For i As Integer = 0 To DGVScoreZet.RowCount - 2
                For j As Integer = 0 To 4
                    If j = 1 Or j = 3 Then
                        ' Columns 1 and 3 are written late-bound, so the BinaryWriter overload
                        ' follows the cell value's runtime type.
                        Bw.Write(DGVScoreZet.Rows(i).Cells(j).Value)
                    Else
                        ' Empty cells in columns 0, 2 and 4 become "leer" so a string is always
                        ' written for them.
                        If DGVScoreZet.Rows(i).Cells(j).Value = Nothing Then DGVScoreZet.Rows(i).Cells(j).Value = "leer"
                        Bw.Write(CStr(DGVScoreZet.Rows(i).Cells(j).Value))
                        If j = 0 Or j = 4 Then
                            ' Only columns 0 and 4 are turned back to Nothing; an empty column 2
                            ' keeps "leer" in the grid.
                            If CStr(DGVScoreZet.Rows(i).Cells(j).Value) = "leer" Then DGVScoreZet.Rows(i).Cells(j).Value = Nothing
                            ' Value * 1 turns a string cell into a number before rounding to one
                            ' decimal, e.g. 7.26 becomes 7.3.
                            If DGVScoreZet.Rows(i).Cells(j).Value <> Nothing Then DGVScoreZet.Rows(i).Cells(j).Value = Math.Round(DGVScoreZet.Rows(i).Cells(j).Value * 1, 1)
                        End If
                    End If
                Next
            Next
        Finally
            ' Closing the writer also closes the stream st.
            Bw.Close()
        End Try
    End Sub
    Public Sub NullMPPruefen()
        Dim Zeile As Integer
        For Zeile = 0 To DGVScoreZet.RowCount - 1
            ' Clears the "leer" placeholder that BoardGemNrSichern leaves in columns 0 and 4.
            If CStr(DGVScoreZet.Rows(Zeile).Cells(0).Value) = "leer" Then DGVScoreZet.Rows(Zeile).Cells(0).Value = Nothing
            If CStr(DGVScoreZet.Rows(Zeile).Cells(4).Value) = "leer" Then DGVScoreZet.Rows(Zeile).Cells(4).Value = Nothing
            ' Both empty: the row stays as it is. Exactly one empty: that side gets "0,0" and
            ' rounding is skipped.
            If DGVScoreZet.Rows(Zeile).Cells(0).Value = Nothing And DGVScoreZet.Rows(Zeile).Cells(4).Value = Nothing Then
            ElseIf DGVScoreZet.Rows(Zeile).Cells(0).Value = Nothing And DGVScoreZet.Rows(Zeile).Cells(4).Value <> Nothing Then
                DGVScoreZet.Rows(Zeile).Cells(0).Value = "0,0" : GoTo IstGeschehen
            ElseIf DGVScoreZet.Rows(Zeile).Cells(4).Value = Nothing And DGVScoreZet.Rows(Zeile).Cells(0).Value <> Nothing Then
                DGVScoreZet.Rows(Zeile).Cells(4).Value = "0,0" : GoTo IstGeschehen
            End If
            ' Reached only when both sides hold values.
            If DGVScoreZet.Rows(Zeile).Cells(0).Value <> Nothing Then DGVScoreZet.Rows(Zeile).Cells(0).Value = Round(DGVScoreZet.Rows(Zeile).Cells(0).Value * 1, 1)
            If DGVScoreZet.Rows(Zeile).Cells(4).Value <> Nothing Then DGVScoreZet.Rows(Zeile).Cells(4).Value = Round(DGVScoreZet.Rows(Zeile).Cells(4).Value * 1, 1)
IstGeschehen:
        Next
    End Sub
    Public Sub MatchPunktScoren()
        MPNS = 0
        MPOW = 0
        Dim i1 As Integer
        Dim i2 As Integer
        For i1 = 0 To DGVScoreZet.RowCount - 2
            ' InStr returns a position, so any nonzero match skips the row and leaves its columns
            ' 0 and 4 untouched.
            If InStr(DGVScoreZet.Rows(i1).Cells(2).Value, "Paar fehlt") Or InStr(DGVScoreZet.Rows(i1).Cells(2).Value, "§") Or InStr(DGVScoreZet.Rows(i1).Cells(2).Value, "&") Or InStr(DGVScoreZet.Rows(i1).Cells(2).Value, "%") Then GoTo IstHier
            i2 = i1 + 1
            ' Both statements belong to the single-line If. When i1 is also row 0, there is only
            ' one row, and it gets 0 and 0.
            If i2 > (DGVScoreZet.RowCount - 2) Then i2 = 0 : If i2 = i1 Then GoTo Ende
Anfang:     If InStr(DGVScoreZet.Rows(i2).Cells(2).Value, "Paar fehlt") Or InStr(DGVScoreZet.Rows(i2).Cells(2).Value, "§") Or InStr(DGVScoreZet.Rows(i2).Cells(2).Value, "&") Or InStr(DGVScoreZet.Rows(i2).Cells(2).Value, "%") Then GoTo Rundlaeufig
            ' Val reads the leading number of column 2. With results 420, 420 and 50, row 0 gets
            ' one tie and one win, giving 3 in column 0 and 1 in column 4.
            If Val(DGVScoreZet.Rows(i1).Cells(2).Value) > Val(DGVScoreZet.Rows(i2).Cells(2).Value) Then MPNS = MPNS + 2 : GoTo Rundlaeufig
            If Val(DGVScoreZet.Rows(i1).Cells(2).Value) = Val(DGVScoreZet.Rows(i2).Cells(2).Value) Then MPNS = MPNS + 1 : MPOW = MPOW + 1 : GoTo Rundlaeufig
            MPOW = MPOW + 2
Rundlaeufig:
            i2 = i2 + 1
            If i2 > (DGVScoreZet.RowCount - 2) Then i2 = 0
            ' The walk wraps past the last row to row 0 and stops when it is back at i1.
            If i2 <> i1 Then GoTo Anfang
Ende:
            DGVScoreZet.Rows(i1).Cells(0).Value = Math.Round(MPNS * 1, 1)
            DGVScoreZet.Rows(i1).Cells(4).Value = Math.Round(MPOW * 1, 1)
            ' Reset here so each scored row starts from zero.
            MPNS = 0
            MPOW = 0
IstHier:
        Next
    End Sub
    Public Sub ErsatzScoreZettelScoren()
        MPNS = 0
        MPOW = 0
        Dim i1 As Integer
        Dim i2 As Integer
        For i1 = 0 To DGVScoErsZet.RowCount - 2
            ' A row carrying "§" has it replaced by a space, which Val ignores, so this row is
            ' scored below.
            If InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "§") Then : DGVScoErsZet.Rows(i1).Cells(2).Value = Replace(DGVScoErsZet.Rows(i1).Cells(2).Value, "§", " ") : GoTo IstReingepfuscht : End If
            If InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "Paar fehlt") Or InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "&") Or _
            InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "%") Then GoTo IstReingepfuscht
            ' Every other unmarked row gets a "§" prefix and is excluded below. Calling the method
            ' again flips both groups back.
            DGVScoErsZet.Rows(i1).Cells(2).Value = "§" & Trim(DGVScoErsZet.Rows(i1).Cells(2).Value)
IstReingepfuscht:
        Next
        For i1 = 0 To DGVScoErsZet.RowCount - 2
            ' Rows given "§" by the first pass are skipped here.
            If InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "Paar fehlt") Or InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "§") Or InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "&") Or InStr(DGVScoErsZet.Rows(i1).Cells(2).Value, "%") Then GoTo IstHier
            i2 = i1 + 1
            If i2 > (DGVScoErsZet.RowCount - 2) Then i2 = 0 : If i2 = i1 Then GoTo Ende
Anfang:     If InStr(DGVScoErsZet.Rows(i2).Cells(2).Value, "Paar fehlt") Or InStr(DGVScoErsZet.Rows(i2).Cells(2).Value, "&") Or InStr(DGVScoErsZet.Rows(i2).Cells(2).Value, "§") Or InStr(DGVScoErsZet.Rows(i2).Cells(2).Value, "%") Then GoTo Rundlaeufig
            If Val(DGVScoErsZet.Rows(i1).Cells(2).Value) > Val(DGVScoErsZet.Rows(i2).Cells(2).Value) Then MPNS = MPNS + 2 : GoTo Rundlaeufig
            If Val(DGVScoErsZet.Rows(i1).Cells(2).Value) = Val(DGVScoErsZet.Rows(i2).Cells(2).Value) Then MPNS = MPNS + 1 : MPOW = MPOW + 1 : GoTo Rundlaeufig
            MPOW = MPOW + 2
Rundlaeufig:
            i2 = i2 + 1
            If i2 > (DGVScoErsZet.RowCount - 2) Then i2 = 0
            If i2 <> i1 Then GoTo Anfang
Ende:
            DGVScoErsZet.Rows(i1).Cells(0).Value = Math.Round(MPNS * 1, 1)
            DGVScoErsZet.Rows(i1).Cells(4).Value = Math.Round(MPOW * 1, 1)
            MPNS = 0
            MPOW = 0
IstHier:
        Next
    End Sub
End Class
