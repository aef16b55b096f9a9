Imports System.IO

Partial Public Class frmClubpunktsammler
    Inherits System.Windows.Forms.Form

    Private Sub BtmSamuebnehm_Click(sender As System.Object, e As System.EventArgs) Handles BtmSamuebnehm.Click
        Dim DBVi As Integer, ErstMal As String, Farbe As Color

        CheBoErstMG.BackColor = Color.DarkSlateGray
        BtmSamuebnehm.BackColor = Color.DarkSlateGray

        ' ### Plausibilitätskontrollen


        If TBName.Text = vbNullString Then
            MsgBox("Der Name ist unbedingt erforderlich", MsgBoxStyle.Critical)
            TBName.Focus()
            Exit Sub
        Else
            For DBVi = 0 To DGVCPList.RowCount - 1

                ' This is an exact comparison on column 1, so a name is only a duplicate if it
                ' matches character for character.
                If DGVCPList.Rows(DBVi).Cells(1).Value = TBName.Text Then
                    MsgBox("Der Name ist vorhanden, ein Unterscheidungsmerkmal ist erforderlich!" & vbCrLf & vbLf &
                           "z.B. Name,A (A = der Anfangsbuchstabe des Vornamens", MsgBoxStyle.Critical)
                    TBName.Focus()
                    Exit Sub
                End If

            Next

            If TBIDDBV.Text = vbNullString Then
                MsgBox("Die DBV-ID ist unbedingt erforderlich!", MsgBoxStyle.Critical)
                TBIDDBV.Focus()
                Exit Sub
            Else
                ' Every player is stored as two rows: a blank "R-K" row and the player's "CP" row.
                ' The sort relies on this pairing.
                DGVCPList.Rows.Add(vbNullString, vbNullString, vbNullString, vbNullString, vbNullString, "R-K")

                If CheBoErstMG.Checked = True Then
                    ErstMal = "Ja"
                Else
                    ErstMal = "Nein"
                End If

                DGVCPList.Rows.Add(ErstMal, TBName.Text, TBVornam.Text, TBIDDBV.Text,
                                                      vbNullString, "CP")

                ClubpunktSammlerListeSortieren()


                ' Shrinks the last row to one pixel so it is practically invisible.
                DGVCPList.Rows(DGVCPList.RowCount - 1).Height = 1

                CPDateiUndNamenSichern()

                'and Now try To Clean the mess up

                EingabefelderNeutral()

                TBName.Focus()

            End If

        End If

    End Sub

    Sub CPDateiUndNamenSichern()


        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\Aktuell.bri",
            FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        ' Aktuell.bri holds the list name, year and number joined together, which is the base name
        ' of the list file written next.
        Bw.Write(TBClubpunktlistenname.Text & TBEinreichjahr.Text & TBListennr.Text)
        Bw.Close()


        ' also First thing save da listelan

        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\" & TBClubpunktlistenname.Text & TBEinreichjahr.Text & TBListennr.Text & ".bri",
            FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)

        Bw.Write(TBClubpunktlistenname.Text)
        Bw.Write(TBEinreichjahr.Text)
        Bw.Write(TBListennr.Text)

        ' These are the highest row and column indexes, not counts. A reader must loop from 0 up
        ' to and including each value.
        Bw.Write(DGVCPList.RowCount - 1)
        Bw.Write(DGVCPList.ColumnCount - 1)

        Dim DBV As String
        For i As Integer = 0 To DGVCPList.RowCount - 1

            For j As Integer = 0 To DGVCPList.ColumnCount - 1
                DBV = DGVCPList.Rows(i).Cells(j).Value
                ' Empty cells are written as "leer", so a null cell never reaches Bw.Write.
                If DBV = vbNullString Then
                    DBV = "leer"
                End If
                Bw.Write(DBV)
            Next
        Next
        Bw.Close()

        ' The tournament list is only refilled from the folders while it has at most two rows.
        If DGVTurList.RowCount - 1 <= 1 Then

            Dim TurDIF As New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\")
            For Each TurDIF In TurDIF.GetDirectories()

                Dim TurnDIR As String = TurDIF.FullName

                If TurDIF.Name.StartsWith("Paar") Or TurDIF.Name.StartsWith("Team") Or TurDIF.Name.StartsWith("Indi") Then
                    For i As Integer = 0 To DGVTurList.RowCount - 1
                        ' The path from character 25 onward is the tournament key. A folder whose
                        ' key is already in column 0 is skipped.
                        If DGVTurList.Rows(i).Cells(0).Value = Mid(TurnDIR, 25) Then
                            GoTo d
                        End If
                    Next

                    Dim TurDate As String, TurDaum() As String, Turnierdatum As String

                    If TurnDIR.Length <= 30 Then
                        Turnierdatum = vbNullString
                    Else
                        ' The six characters from position 35 must contain a dot, otherwise
                        ' TurDaum(1) fails. The first two parts are swapped, e.g. "05.12." becomes
                        ' "12.05.".
                        TurDate = Mid(TurnDIR, 35, 6)
                        TurDaum = Split(TurDate, ".")
                        Turnierdatum = Trim(TurDaum(1)) & "." & Trim(TurDaum(0)) & "."
                    End If

                    DGVTurList.Rows.Add(Mid(TurnDIR, 25), Turnierdatum, vbNullString, vbNullString, vbNullString)

                End If

d:
            Next
            ' Sorts by the tournament key and then hides the last row the same way as the player
            ' list.
            DGVTurList.Sort(DGVTurList.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            DGVTurList.Rows(DGVTurList.RowCount - 1).Height = 1
        End If


    End Sub

    Sub ClubpunktSammlerListeSortieren()

        Dim i As Integer, j As Integer, k As Integer

        Dim bis As Integer
        bis = 3 * DGVCPList.ColumnCount - 1

        Dim strind(bis) As String

        ' If the first three rows have an empty name and an empty column 5, they are treated as
        ' header rows. They are taken out before sorting and put back at the top afterwards.
        If DGVCPList.Rows(0).Cells(1).Value = vbNullString And DGVCPList.Rows(0).Cells(5).Value = vbNullString And
            DGVCPList.Rows(1).Cells(1).Value = vbNullString And DGVCPList.Rows(1).Cells(5).Value = vbNullString And
            DGVCPList.Rows(2).Cells(1).Value = vbNullString And DGVCPList.Rows(2).Cells(5).Value = vbNullString Then

            i = 0
            For j = 0 To 2
                For k = 0 To DGVCPList.ColumnCount - 1
                    strind(i) = DGVCPList.Rows(j).Cells(k).Value
                    i = i + 1
                Next
            Next

            DGVCPList.Rows.Remove(DGVCPList.Rows(0))
            DGVCPList.Rows.Remove(DGVCPList.Rows(0))
            DGVCPList.Rows.Remove(DGVCPList.Rows(0))

        End If

        ' A row with no name is a separator. It borrows the next row's name plus "0", and that
        ' player gets the same name plus "1". Sorting by name then keeps each separator directly
        ' above its player, e.g. "Meier0" above "Meier1".
        For i = 0 To DGVCPList.RowCount - 2
            If DGVCPList.Rows(i).Cells(1).Value = vbNullString Then
                DGVCPList.Rows(i).Cells(1).Value = DGVCPList.Rows(i + 1).Cells(1).Value + "0"
                DGVCPList.Rows(i + 1).Cells(1).Value = DGVCPList.Rows(i + 1).Cells(1).Value + "1"
            End If
        Next

        'Now We Sort Them

        DGVCPList.Sort(DGVCPList.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        Dim st As String
        For i = 0 To DGVCPList.RowCount - 1
            st = DGVCPList.Rows(i).Cells(1).Value

            If st = vbNullString Then
            ElseIf st.EndsWith("0") Then
                DGVCPList.Rows(i).Cells(0).Value = ""
                DGVCPList.Rows(i).Cells(1).Value = ""
                DGVCPList.Rows(i).Cells(2).Value = ""
                DGVCPList.Rows(i).Cells(3).Value = ""
                DGVCPList.Rows(i).Cells(4).Value = ""

            ElseIf st.EndsWith("1") Then

                ' Drops the trailing "1" again, so "Meier1" becomes "Meier".
                DGVCPList.Rows(i).Cells(1).Value = Mid(DGVCPList.Rows(i).Cells(1).Value, 1, st.Length - 1)
            End If
        Next

        DGVCPList.Rows.Insert(0)
        DGVCPList.Rows.Insert(0)
        DGVCPList.Rows.Insert(0)
        i = 0
        For j = 0 To 2
            For k = 0 To DGVCPList.ColumnCount - 1
                DGVCPList.Rows(j).Cells(k).Value = strind(i)
                i = i + 1
            Next
        Next


    End Sub

    Sub DieGesicherteAuswertungÜbertragen()
        Dim i As Integer, j As Integer, TurnName As String, Ausgewählt As Boolean
        Dim TSZ As Integer

        Dim DatTurSi As New FileInfo(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\TurSich.bri")

        If DatTurSi.Exists = True Then

            st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\TurSich.bri",
                FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)

            ' TurSich.bri holds an Int32 count followed by that many pairs of tournament name and
            ' selected flag. Names not found in column 0 are ignored.
            TSZ = Br.ReadInt32
            For i = 0 To TSZ - 1
                TurnName = Br.ReadString
                Ausgewählt = Br.ReadBoolean

                For j = 0 To DGVTurList.RowCount - 1
                    If DGVTurList.Rows(j).Cells(0).Value = TurnName Then
                        DGVTurList.Rows(j).Cells(2).Value = Ausgewählt
                        Exit For
                    End If
                Next
            Next
            Br.Close()
        End If

    End Sub

    Private Sub CPSammlerinnenEingebenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CPSammlerinnenEingebenToolStripMenuItem.Click
        EingabeFelderEinblenden()
        TBName.Focus()
    End Sub

    Private Sub BtmZurück_Click(sender As System.Object, e As System.EventArgs) Handles BtmZurück.Click
        Close()
    End Sub

    Private Sub BtmCPBeend_Click(sender As System.Object, e As System.EventArgs) Handles BtmCPBeend.Click
        EingabeFelderAusblenden()
        DGVCPList.Focus()
    End Sub

End Class
