' Manages the club points collector list in DGVCPList: three header rows, then two rows for each
' collector, a blank separator tagged "R-K" in column 5 followed by a data row tagged "CP", with
' tournament and sum columns to the right. Collectors come from the input fields or from the
' member list and are kept sorted by name. Each change is written by CPDateiUndNamenSichern to a
' binary file named after list name, year and list number, and that name is also stored in
' Aktuell.bri. Tournament results are read from the tournament folders and handed to
' frmCPTurnierspalte as new columns. The stream fields st, Bw and Br are shared by all routines
' and reassigned on each use.
Imports System.IO

Partial Public Class frmClubpunktsammler
    Inherits System.Windows.Forms.Form

    Private Sub BtmSamuebnehm_Click(sender As System.Object, e As System.EventArgs) Handles BtmSamuebnehm.Click
        Dim DBVi As Integer, ErstMal As String, Farbe As Color

        ' Resets the red highlight that DGVMitGlied_CellClick puts on the checkbox and the button,
        ' even when the checks below reject the entry.
        CheBoErstMG.BackColor = Color.DarkSlateGray
        BtmSamuebnehm.BackColor = Color.DarkSlateGray

        ' ### Plausibilitätskontrollen


        If TBName.Text = vbNullString Then
            MsgBox("Der Name ist unbedingt erforderlich", MsgBoxStyle.Critical)
            TBName.Focus()
            Exit Sub
        Else
            ' The name is compared as exact text against column 1 of every row, so a second
            ' "Meier" is refused while "Meier,A" is accepted. After sorting, separator rows hold
            ' an empty name and do not match a non-empty input.
            For DBVi = 0 To DGVCPList.RowCount - 1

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
                ' The blank separator row is added first, directly before its data row, so that
                ' the sort below can tie it to the row that follows it.
                DGVCPList.Rows.Add(vbNullString, vbNullString, vbNullString, vbNullString, vbNullString, "R-K")

                If CheBoErstMG.Checked = True Then
                    ErstMal = "Ja"
                Else
                    ErstMal = "Nein"
                End If

                DGVCPList.Rows.Add(ErstMal, TBName.Text, TBVornam.Text, TBIDDBV.Text,
                                                      vbNullString, "CP")

                ' Pairs the two new rows by name and moves them into alphabetical place below the
                ' three header rows.
                ClubpunktSammlerListeSortieren()


                ' Shrinks the last grid row to one pixel; loops elsewhere stop at RowCount - 2 and
                ' leave that row out.
                DGVCPList.Rows(DGVCPList.RowCount - 1).Height = 1

                ' Saved before the input fields are cleared, so the file already holds the new
                ' collector when the form is ready for the next name.
                CPDateiUndNamenSichern()

                'and Now try To Clean the mess up

                EingabefelderNeutral()

                TBName.Focus()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Writes the list name to Aktuell.bri, then the whole grid to a file named list name + year +
    ''' number, e.g. "Clubpunkte", "2026" and "3" give "Clubpunkte20263.bri". Layout: three strings,
    ''' two Int32 upper indexes, then every cell row by row as a string. When the tournament table
    ''' has at most two rows, it is also refilled from the tournament folders.
    ''' </summary>
    Sub CPDateiUndNamenSichern()


        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\Aktuell.bri",
            FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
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
        ' to and including each value. The two sum columns are not saved: opening a list adds them.
        Dim letzte As Integer = DGVCPList.ColumnCount - 1
        If DGVCPList.Columns(letzte).HeaderText = "Summe seit Einr" Then letzte = letzte - 2
        Bw.Write(DGVCPList.RowCount - 1)
        Bw.Write(letzte)

        Dim DBV As String
        For i As Integer = 0 To DGVCPList.RowCount - 1

            For j As Integer = 0 To letzte
                ' Nothing and empty cells both become "leer", so a reader cannot tell them apart.
                ' All rows are written, e.g. RowCount 10 and letzte 6 give 70 strings.
                DBV = DGVCPList.Rows(i).Cells(j).Value
                If DBV = vbNullString Then
                    DBV = "leer"
                End If
                Bw.Write(DBV)
            Next
        Next
        Bw.Close()

        ' The table is rebuilt from the folders only while it is nearly empty, at most two rows. A
        ' filled table is left as it is on later saves.
        If DGVTurList.RowCount - 1 <= 1 Then

            Dim TurDIF As New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\")
            If TurDIF.Exists Then
            ' GetDirectories is evaluated once before the loop starts, so reusing TurDIF as the
            ' loop variable does not change what is enumerated.
            For Each TurDIF In TurDIF.GetDirectories()

                Dim TurnDIR As String = TurDIF.Name

                ' Only folders whose names start with Paar, Team or Indi are taken as tournaments.
                If TurDIF.Name.StartsWith("Paar") Or TurDIF.Name.StartsWith("Team") Or TurDIF.Name.StartsWith("Indi") Then
                    For i As Integer = 0 To DGVTurList.RowCount - 1
                        ' The folder name is the tournament key. A folder whose key is already in
                        ' column 0 is skipped.
                        If DGVTurList.Rows(i).Cells(0).Value = TurnDIR Then
                            GoTo d
                        End If
                    Next

                    Dim TurDate As String, TurDaum() As String, Turnierdatum As String

                    ' Names of six characters or fewer get an empty date.
                    If TurnDIR.Length <= 6 Then
                        Turnierdatum = vbNullString
                    Else
                        ' The six characters from position 11 must contain a dot, otherwise
                        ' TurDaum(1) fails. The first two parts are swapped, e.g. "12.05." of
                        ' "Paar 2026.12.05. - Sa" becomes "05.12.".
                        TurDate = Mid(TurnDIR, 11, 6)
                        TurDaum = Split(TurDate, ".")
                        Turnierdatum = Trim(TurDaum(1)) & "." & Trim(TurDaum(0)) & "."
                    End If

                    ' Columns 2 and 3 start empty; DieGesicherteAuswertungÜbertragen can later
                    ' restore column 2 from TurSich.bri.
                    DGVTurList.Rows.Add(TurnDIR, Turnierdatum, vbNullString, vbNullString, vbNullString)

                End If

d:
            Next
            End If
            ' The sort is by folder name as text, so the rows are grouped by the type prefix
            ' first.
            DGVTurList.Sort(DGVTurList.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            DGVTurList.Rows(DGVTurList.RowCount - 1).Height = 1
        End If


    End Sub

    ''' <summary>
    ''' Moves the three header rows aside and tags each blank separator with the name of the row
    ''' below plus "0", and that row with its name plus "1". It then sorts by column 1 and strips
    ''' the tags, so each pair stays together in name order. Example: a separator above "Meier"
    ''' becomes "Meier0" and the data row "Meier1"; after the sort, "Meier0" comes first and is
    ''' emptied again, and "Meier1" returns to "Meier".
    ''' </summary>
    Sub ClubpunktSammlerListeSortieren()

        Dim i As Integer, j As Integer, k As Integer

        Dim bis As Integer
        ' Room for three full rows: with 8 columns, bis is 23 and strind holds 24 cells.
        bis = 3 * DGVCPList.ColumnCount - 1

        Dim strind(bis) As String

        ' Rows 0 to 2 count as header rows when name and tag columns are empty in all three; only
        ' then are they copied and removed.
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

            ' Removing index 0 three times takes off the first three rows, because each removal
            ' shifts the rest up.
            DGVCPList.Rows.Remove(DGVCPList.Rows(0))
            DGVCPList.Rows.Remove(DGVCPList.Rows(0))
            DGVCPList.Rows.Remove(DGVCPList.Rows(0))

        End If

        ' Stopping at RowCount - 2 keeps row i + 1 valid. An empty name compares equal to
        ' vbNullString, so separators emptied by earlier sorts are tagged again each time.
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

            ' Rows with an empty name are left alone. A trailing "0" marks a separator, which gets
            ' cells 0 to 4 emptied, and a trailing "1" is cut off.
            If st = vbNullString Then
            ElseIf st.EndsWith("0") Then
                DGVCPList.Rows(i).Cells(0).Value = ""
                DGVCPList.Rows(i).Cells(1).Value = ""
                DGVCPList.Rows(i).Cells(2).Value = ""
                DGVCPList.Rows(i).Cells(3).Value = ""
                DGVCPList.Rows(i).Cells(4).Value = ""

            ElseIf st.EndsWith("1") Then

                DGVCPList.Rows(i).Cells(1).Value = Mid(DGVCPList.Rows(i).Cells(1).Value, 1, st.Length - 1)
            End If
        Next

        ' Inserting at index 0 three times and then filling rows 0 to 2 from strind in order
        ' restores the header rows in their former order.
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

    ''' <summary>
    ''' Reads TurSich.bri as an Int32 count followed by pairs of tournament name and Boolean. Each
    ''' Boolean goes into column 2 of the row with that name, and names without a row are read and
    ''' skipped. A missing file leaves the table unchanged.
    ''' </summary>
    Sub DieGesicherteAuswertungÜbertragen()
        Dim i As Integer, j As Integer, TurnName As String, Ausgewählt As Boolean
        Dim TSZ As Integer

        Dim DatTurSi As New FileInfo(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\TurSich.bri")

        If DatTurSi.Exists = True Then

            st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\TurSich.bri",
                FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)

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

    Private Sub EineTurnierspalteEinfügenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EineTurnierspalteEinfügenToolStripMenuItem.Click
        frmCPTurnierspalte.Show()
    End Sub

    Private Sub ClubpunktelisteBeimDBVEinreichenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ClubpunktelisteBeimDBVEinreichenToolStripMenuItem.Click
        frmCPMeldelisteDBV.Show()
    End Sub

    Private Sub CPSammlerinAusDerMitgliederlisteÜbernehmenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CPSammlerinAusDerMitgliederlisteÜbernehmenToolStripMenuItem.Click
        ' Die aktuelle Mitgliederliste über das Mitgliederformular einlesen und anzeigen
        frmMitglieder.test = 0
        frmMitglieder.DieAktuelleMitgliederlisteEinlesen()
        If frmMitglieder.test = 1 Then
            MsgBox("Es ist keine Mitgliederliste vorhanden", MsgBoxStyle.Critical)
            Exit Sub
        End If
        DGVMitGlied.Rows.Clear()
        ' Member columns 1 to 4 of every row except the last go into columns 0 to 3 here, where
        ' DGVMitGlied_CellClick reads name, first name and DBV-ID from columns 1 to 3.
        For z = 0 To frmMitglieder.DGVMitGlied.RowCount - 2
            DGVMitGlied.Rows.Add(frmMitglieder.DGVMitGlied.Rows(z).Cells(1).Value, frmMitglieder.DGVMitGlied.Rows(z).Cells(2).Value,
                                 frmMitglieder.DGVMitGlied.Rows(z).Cells(3).Value, frmMitglieder.DGVMitGlied.Rows(z).Cells(4).Value)
        Next
        DGVMitGlied.Visible = True
        DGVMitGlied.BringToFront()
        EingabeFelderEinblenden()
    End Sub

    Private Sub DGVMitGlied_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVMitGlied.CellClick
        ' Das angeklickte Mitglied in die Eingabefelder, übernommen wird mit BtmSamuebnehm
        If e.RowIndex < 0 Then Exit Sub
        TBName.Text = DGVMitGlied.Rows(e.RowIndex).Cells(1).Value
        TBVornam.Text = DGVMitGlied.Rows(e.RowIndex).Cells(2).Value
        TBIDDBV.Text = DGVMitGlied.Rows(e.RowIndex).Cells(3).Value
        ' Red marks the entry as not yet taken over; BtmSamuebnehm_Click sets both colours back.
        CheBoErstMG.BackColor = Color.Red
        BtmSamuebnehm.BackColor = Color.Red
        BtmSamuebnehm.Focus()
    End Sub

    Private Sub DGVCPList_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVCPList.CellClick
        ' Nach einer Korrektur in der Liste die Summen neu bilden und die Liste sichern
        celr = e.RowIndex
        celc = e.ColumnIndex
        CPSummeUndSummeNachEinreichungBildenUAnhängen()
        CPDateiUndNamenSichern()
    End Sub

    ''' <summary>
    ''' Transfers the ticked ("CP jetzt übertragen") tournaments not yet marked "CP fertig" as
    ''' tournament columns through frmCPTurnierspalte. An individual tournament's CPListe.bri holds
    ''' x-fach, type with tables, a count and per row place, DBV-ID and CP; a pair tournament's
    ''' Siegerliste.bri holds a count and 14 strings per pair: place 0, CP 7, DBV-IDs 8 and 9.
    ''' </summary>
    Private Sub BtmCPVertUeb_Click(sender As System.Object, e As System.EventArgs) Handles BtmCPVertUeb.Click
        Dim Zeile(13) As String, TurOrd As String
        ' The last row is left out. An empty column 2 counts as not done.
        For t = 0 To DGVTurList.RowCount - 2
            If DGVTurList.Rows(t).Cells(3).Value = True And DGVTurList.Rows(t).Cells(2).Value <> True Then
                TurOrd = LW & "Alles Bridge 2.0\Turnier\" & DGVTurList.Rows(t).Cells(0).Value & "\"
                frmCPTurnierspalte.DGVCPPunkte.Rows.Clear()
                frmCPTurnierspalte.TBTurDat.Text = DGVTurList.Rows(t).Cells(1).Value
                If File.Exists(TurOrd & "CPListe.bri") Then
                    Br = New BinaryReader(New FileStream(TurOrd & "CPListe.bri", FileMode.Open, FileAccess.Read))
                    frmCPTurnierspalte.TBxfach.Text = Br.ReadString
                    frmCPTurnierspalte.TBTurArtTi.Text = Br.ReadString
                    ' The bound Br.ReadInt32 is read once before the loop. Each entry holds place,
                    ' DBV-ID and CP and becomes a row in the order DBV-ID, place, CP.
                    For i = 1 To Br.ReadInt32
                        Zeile(0) = Br.ReadString
                        Zeile(8) = Br.ReadString
                        frmCPTurnierspalte.DGVCPPunkte.Rows.Add(Zeile(8), Zeile(0), Br.ReadString)
                    Next
                ElseIf File.Exists(TurOrd & "Siegerliste.bri") Then
                    Br = New BinaryReader(New FileStream(TurOrd & "Siegerliste.bri", FileMode.Open, FileAccess.Read))
                    Dim Anz As Integer = Br.ReadInt32
                    For i = 1 To Anz
                        For j = 0 To 13
                            Zeile(j) = Br.ReadString
                        Next
                        ' A pair whose CP is "leer" is skipped. Otherwise each player gets a row
                        ' with their own DBV-ID and the pair's place and CP.
                        If Zeile(7) <> "leer" Then
                            frmCPTurnierspalte.DGVCPPunkte.Rows.Add(Zeile(8), Zeile(0), Zeile(7))
                            frmCPTurnierspalte.DGVCPPunkte.Rows.Add(Zeile(9), Zeile(0), Zeile(7))
                        End If
                    Next
                    ' Half the pair count, rounded up, e.g. 9 pairs give "P 5". x-fach is cleared
                    ' because this file has no such field.
                    frmCPTurnierspalte.TBTurArtTi.Text = "P " & Math.Ceiling(Anz / 2)
                    frmCPTurnierspalte.TBxfach.Text = Nothing
                Else
                    MsgBox("Für das Turnier " & DGVTurList.Rows(t).Cells(0).Value & " ist keine Siegerliste vorhanden", MsgBoxStyle.Critical)
                    ' A tournament without either file keeps its flags and is offered again on the
                    ' next click.
                    Continue For
                End If
                Br.Close()
                ' After the transfer the row is marked done and unticked, so a second click does
                ' not add the column again.
                frmCPTurnierspalte.DieSpalteDesTurniersÜbertragen()
                DGVTurList.Rows(t).Cells(2).Value = True
                DGVTurList.Rows(t).Cells(3).Value = False
            End If
        Next
        ' The tournament table is saved once after the loop, also when nothing was transferred.
        TurniertabelleSichern()
    End Sub

    Private Sub EineVorhandeneClubpunktsammlerlisteÖffnenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EineVorhandeneClubpunktsammlerlisteÖffnenToolStripMenuItem.Click
        CPListenAnzeigen(LiBoCPListen)
    End Sub

    Private Sub EineCPSammlerlisteLöschenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EineCPSammlerlisteLöschenToolStripMenuItem.Click
        CPListenAnzeigen(LiBoLoeschList)
    End Sub

    Sub CPListenAnzeigen(LiBo As ListBox)
        ' Alle gesicherten CP-Sammlerlisten (ohne Aktuell.bri und TurSich.bri) in die ListBox
        LiBo.Items.Clear()
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler")
        For Each Datei In Diro.GetFiles("*.bri")
            ' Mid drops the four characters ".bri", so the box shows bare list names in the same
            ' form as stored in Aktuell.bri.
            If Datei.Name <> "Aktuell.bri" And Datei.Name <> "TurSich.bri" Then LiBo.Items.Add(Mid(Datei.Name, 1, Len(Datei.Name) - 4))
        Next
        LiBo.Visible = True
        LiBo.BringToFront()
        LiBo.Focus()
    End Sub

    Private Sub LiBoCPListen_Click(sender As Object, e As System.EventArgs) Handles LiBoCPListen.Click
        ' Die gewählte Liste als aktuelle Liste eintragen und öffnen
        LiBoCPListen.Visible = False
        If LiBoCPListen.SelectedItem = Nothing Then Exit Sub
        ' FileMode.Create truncates Aktuell.bri, so it holds only the chosen name. The grid and
        ' tournament columns are cleared before CPSammlerlistePrüfenUndÖffnen runs.
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\Aktuell.bri", FileMode.Create, FileAccess.Write)
        Bw = New BinaryWriter(st)
        Bw.Write(CStr(LiBoCPListen.SelectedItem))
        Bw.Close()
        DGVCPList.Rows.Clear()
        TurnierspaltenEntfernen()
        CPSammlerlistePrüfenUndÖffnen()
    End Sub

    Private Sub LiBoLoeschList_Click(sender As Object, e As System.EventArgs) Handles LiBoLoeschList.Click
        LiBoLoeschList.Visible = False
        If LiBoLoeschList.SelectedItem = Nothing Then Exit Sub
        antwort = MsgBox("Soll die Liste " & LiBoLoeschList.SelectedItem & " wirklich gelöscht werden?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical)
        If antwort = MsgBoxResult.Yes Then
            ' The entry is a bare list name, so ".bri" is appended to rebuild the file name.
            File.Delete(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\" & LiBoLoeschList.SelectedItem & ".bri")
            ' Die geöffnete Liste gelöscht: beim nächsten Öffnen beginnt eine neue Liste
            If LiBoLoeschList.SelectedItem = TBClubpunktlistenname.Text & TBEinreichjahr.Text & TBListennr.Text Then
                File.Delete(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\Aktuell.bri")
            End If
        End If
    End Sub

    Private Sub DieCPSammlerlisteNachEinreichungNeuEinrichtenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DieCPSammlerlisteNachEinreichungNeuEinrichtenToolStripMenuItem.Click
        antwort = MsgBox("Sollen die Clubpunkte nach der Einreichung auf Null gesetzt werden?" & vbCrLf & vbLf &
                         "Die Liste beginnt wieder mit der Listennummer 1", MsgBoxStyle.YesNo + MsgBoxStyle.Critical)
        If antwort <> MsgBoxResult.Yes Then Exit Sub
        ' After rows 0 to 2, each collector takes a separator row and a data row, so data rows sit
        ' at 4, 6, 8 and so on. With RowCount 8, z takes 4 and 6, the data rows of two collectors,
        ' and only their column 4 is cleared.
        For z = 4 To DGVCPList.RowCount - 2 Step 2
            DGVCPList.Rows(z).Cells(4).Value = Nothing
        Next z
        TBListennr.Text = "1"
        ' Tournament columns are removed before the save, so the file holds only the remaining
        ' columns.
        TurnierspaltenEntfernen()
        CPDateiUndNamenSichern()
    End Sub

    Private Sub DieAngezeigteListeInHTMLKonvertierenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DieAngezeigteListeInHTMLKonvertierenToolStripMenuItem.Click
        ' The HTML is built in RTBCPSam and then written, replacing any earlier export of the same
        ' list name, year and number.
        Dim sw As StreamWriter, Finlie As String = TBClubpunktlistenname.Text & TBEinreichjahr.Text & TBListennr.Text
        RTBCPSam.Text = "<Head><meta charset=" & Chr(34) & "utf-8" & Chr(34) & "><Body>"
        RTBCPSam.Text += "<h2>" & TBClubpunktlistenname.Text & " " & TBEinreichjahr.Text & " &nbsp Liste " & TBListennr.Text & "</h2>"
        RTBCPSam.Text += "</Body></Head><Body><table border=" & Chr(34) & "1.0" & Chr(34) & " bgcolor=" & Chr(34) & "white" & Chr(34) & ">"
        RTBCPSam.Text += "<tr style=" & Chr(34) & "font-size:12px" & Chr(34) & ">"
        For s = 0 To DGVCPList.ColumnCount - 1
            RTBCPSam.Text += "<th>" & DGVCPList.Columns(s).HeaderText & "</th>"
        Next s
        RTBCPSam.Text += "</tr>"
        ' The last grid row is left out. Empty cells get a non-breaking space instead of text.
        For z = 0 To DGVCPList.RowCount - 2
            RTBCPSam.Text += "<tr>"
            For s = 0 To DGVCPList.ColumnCount - 1
                If DGVCPList.Rows(z).Cells(s).Value = Nothing Then
                    RTBCPSam.Text += "<td>&nbsp</td>"
                Else
                    RTBCPSam.Text += "<td align=" & Chr(34) & "Center" & Chr(34) & ">" & DGVCPList.Rows(z).Cells(s).Value & "</td>"
                End If
            Next s
            RTBCPSam.Text += "</tr>"
        Next z
        RTBCPSam.Text += "</table></Body>"
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\" & Finlie & ".HTML", FileMode.Create, FileAccess.Write)
        ' StreamWriter writes UTF-8 by default, which matches the charset in the meta tag.
        sw = New StreamWriter(st)
        sw.Write(RTBCPSam.Text)
        sw.Close()
        MsgBox("Die Liste wurde als " & Finlie & ".HTML im Ordner Listen\Clubpunktsammler gesichert", MsgBoxStyle.Information)
    End Sub

    Private Sub CPSammlerlisteDruckenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CPSammlerlisteDruckenToolStripMenuItem.Click
        ' 16 Punkte je Zeile, eine Seite im Querformat bis y = 780, DCPS ist die nächste Zeile
        DCPS = 0
        ' DCPS keeps its value between PrintPage calls, so it is reset before Print starts;
        ' PrintPage then runs once per page.
        PrintDocument1.DefaultPageSettings.Landscape = True
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Die Spalten werden mit der Breite der Spalten im DataGridView gedruckt, die Turnierspalten
        ' ohne Kopf (Datum, Turnierart und x-fach stehen in den ersten drei Zeilen)
        fnt1 = New Font("Arial", 12, FontStyle.Bold)
        fnt2 = New Font("Arial", 7, FontStyle.Regular)
        gr = e.Graphics
        ' Every page repeats the title and the column header.
        gr.DrawString(frmStart.TBClubname.Text & "   " & TBClubpunktlistenname.Text & " " & TBEinreichjahr.Text & "   Liste " & TBListennr.Text, fnt1, Brushes.Black, 40, 30)
        xpos = 40
        For s = 0 To DGVCPList.ColumnCount - 1
            ' Tournament columns get no header text, but xpos still advances by every column's
            ' width, so all columns stay aligned with the rows below.
            If s < 5 Or s >= DGVCPList.ColumnCount - 2 Then
                ' Each space in a header starts a new line, e.g. "Summe seit Einr" prints on three
                ' lines.
                gr.DrawString(Join(DGVCPList.Columns(s).HeaderText.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries), vbCrLf), fnt2, Brushes.Black, xpos, 60)
            End If
            xpos = xpos + DGVCPList.Columns(s).Width
        Next s
        ' The rule's length is estimated from the total width at one underscore per four units,
        ' e.g. 840 gives 210.
        gr.DrawString(StrDup(CInt(xpos / 4), "_"), fnt2, Brushes.Black, 40, 86)
        ypos = 102
        Do While DCPS < DGVCPList.RowCount - 1
            xpos = 40
            For s = 0 To DGVCPList.ColumnCount - 1
                gr.DrawString(CStr(DGVCPList.Rows(DCPS).Cells(s).Value), fnt2, Brushes.Black, xpos, ypos)
                xpos = xpos + DGVCPList.Columns(s).Width
            Next s
            ypos = ypos + 16
            DCPS = DCPS + 1
            ' Rows start at y 102 and step by 16, so ypos passes 780 after the 43rd row (102 + 43
            ' x 16 = 790), and a page holds 43 rows. A new page is requested only while rows
            ' remain.
            If ypos > 780 And DCPS < DGVCPList.RowCount - 1 Then
                e.HasMorePages = True
                Exit Sub
            End If
        Loop
        e.HasMorePages = False
    End Sub

End Class
