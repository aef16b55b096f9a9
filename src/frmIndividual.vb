''' <summary>
''' Sets up a bridge tournament in a folder under LW &amp; "Alles Bridge 2.0\Turnier\". It creates
''' or reopens that tournament, collects player, round and board counts and a factor, and builds a
''' numbered start list from names in a member list. On load the member list is read into
''' DGVTurMGlied and the CBNam suggestions, and the tournament name is taken from the new-tournament
''' or open-tournament menu. CBSpiRu then fills the counts, and each Enter in CBNam adds a player.
''' BtmWeiter checks all inputs, writes Turnierdaten.bri and Startliste.bri, and only then shows
''' frmIndiScoren. The stream, reader and writer fields are reused for every file, and each one is
''' closed before the next is opened.
''' </summary>
Public Class frmIndividual
    ''' <summary>
    ''' Path prefix put in front of every file and folder path; copied from frmStart.LW on load.
    ''' </summary>
    Dim LW As String
    ''' <summary>
    ''' Shared by every read and write; closing the reader or writer on top of it also closes this
    ''' stream.
    ''' </summary>
    Dim st As IO.FileStream
    Dim Br As IO.BinaryReader
    Dim Bw As IO.BinaryWriter
    Dim Dat As IO.FileInfo
    Dim Diro As IO.DirectoryInfo
    ''' <summary>
    ''' Name of the current member list, read from Aktuell.bri; the list file is this name plus
    ''' ".bri".
    ''' </summary>
    Dim TurMitgliedList As String
    Dim TurNam As String
    Dim antwort As MsgBoxResult

    Private Sub frmIndividual_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must be set before the member list is read below, since every path starts with it.
        LW = frmStart.LW
        ' Spieler und Runden kommen nur aus der Auswahl der Tischläufe.
        TBAnzSpi.ReadOnly = True
        TBAnzRu.ReadOnly = True
        ' An empty factor becomes 1, while a value already in the box is kept.
        If TBxFach.Text = Nothing Then TBxFach.Text = 1
        RBMitNam.Checked = True
        Call DieMitgliederInDieComboBoxenEinlesen()
    End Sub

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub

    Public Sub DieMitgliederInDieComboBoxenEinlesen()
        '*************** beim Start des Turniers in die Combo-Box einlesen ********************************
        Dat = New System.IO.FileInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri")
        If Dat.Exists Then
            st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New System.IO.BinaryReader(st)
            TurMitgliedList = Br.ReadString()
            Br.Close()
            Dat = New System.IO.FileInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & TurMitgliedList & ".bri")
            If Dat.Exists Then
                DGVTurMGlied.Rows.Clear()
                st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & TurMitgliedList & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
                Br = New System.IO.BinaryReader(st)
                Try
                    ' List layout: an Int32 count, then for each member an Int32 and four strings
                    ' for cells 1 to 4.
                    Dim Anz1 As Integer = Br.ReadInt32()
                    For q As Integer = 0 To Anz1 - 1
                        DGVTurMGlied.Rows.Add(Br.ReadInt32(), Br.ReadString(), Br.ReadString(), Br.ReadString(), Br.ReadString())
                        ' "leer" marks an empty field in the file and becomes an empty cell here.
                        If DGVTurMGlied.Rows.Item(q).Cells(1).Value = "leer" Then DGVTurMGlied.Rows.Item(q).Cells(1).Value = Nothing
                        If DGVTurMGlied.Rows.Item(q).Cells(2).Value = "leer" Then DGVTurMGlied.Rows.Item(q).Cells(2).Value = Nothing
                        If DGVTurMGlied.Rows.Item(q).Cells(3).Value = "leer" Then DGVTurMGlied.Rows.Item(q).Cells(3).Value = Nothing
                        If DGVTurMGlied.Rows.Item(q).Cells(4).Value = "leer" Then DGVTurMGlied.Rows.Item(q).Cells(4).Value = Nothing
                    Next q
                Finally
                    ' Finally closes the reader even when the file ends early; the read error
                    ' still propagates.
                    Br.Close()
                End Try
                lblHinweisMitGlListe.Text = "Die Mitgliederliste >" & TurMitgliedList & "< steht zur Verfügung"
                lblHinweisMitGlListe.Visible = True
                ' frmIndiScoren zeigt vom Namen das erste und das dritte Wort: Anrede Vorname Name.
                CBNam.Items.Clear()
                ' RowCount - 2 leaves out the grid's last row, the new-entry row.
                For q As Integer = 0 To DGVTurMGlied.RowCount - 2
                    ' Entries are built from cells 1, 3, 2; NamenAufnehmen matches a typed name
                    ' back against the cells in this same order.
                    CBNam.Items.Add(DGVTurMGlied.Rows.Item(q).Cells(1).Value & " " & DGVTurMGlied.Rows.Item(q).Cells(3).Value & " " & DGVTurMGlied.Rows.Item(q).Cells(2).Value)
                Next q
            Else
                MsgBox("Es ist keine Mitgliederliste vorhanden", MsgBoxStyle.Critical)
            End If
        Else
            MsgBox("Es ist keine Mitgliederliste vorhanden", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub RBNurTurdat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBNurTurdat.CheckedChanged
        ' In "nur Turnierdaten" mode no names can be entered, and TurnierdatenSichern then skips
        ' the start list.
        CBNam.Enabled = Not RBNurTurdat.Checked
        DGVStartliste.Enabled = Not RBNurTurdat.Checked
    End Sub

    Private Sub CBSpiRu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSpiRu.SelectedIndexChanged
        ' The text has the form "12 Spieler, 10 Runden", the same text used when an existing
        ' tournament is opened. Two characters are taken from each part, so only counts of up to
        ' two digits fit: "8 Spieler" gives "8 " and then "8", and " 10 Runden" gives "10".
        Dim daten() As String = Split(CBSpiRu.Text, ",")
        TBAnzSpi.Text = Trim(Mid(daten(0), 1, 2))
        TBAnzRu.Text = Trim(Mid(daten(1), 2, 2))
        ' Bis 9 Runden 3 Boards pro Runde, sonst 2 (wie die Laufkarten).
        If CInt(TBAnzRu.Text) <= 9 Then
            TBAnzBoRu.Text = 3
        Else
            TBAnzBoRu.Text = 2
        End If
    End Sub

    Private Sub NeuturnierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuturnierToolStripMenuItem.Click
        ' A name in this box means a tournament is already open.
        If TBIndiTurNam.Text <> Nothing Then
            MsgBox("Es ist ein Turnier in Arbeit" & ControlChars.CrLf & ControlChars.Lf & "Bitte das vorhandene Turnier über >Datei< mit >Seite schließen< beenden", MsgBoxStyle.Critical)
        Else
            Dim TagDatum As DateTime
            Dim heute As String
            TagDatum = Today()
            ' DayOfWeek.ToString gives English names. Their first two letters are swapped for the
            ' German ones where they differ; "Mo", "Fr" and "Sa" already match.
            heute = Mid(TagDatum.DayOfWeek.ToString(), 1, 2)
            If heute = "Su" Then heute = "So"
            If heute = "Tu" Then heute = "Di"
            If heute = "We" Then heute = "Mi"
            If heute = "Th" Then heute = "Do"
            ' With a day.month.year date text, the parts are reversed into year.month.day, so the
            ' name becomes "Indi " + year.month.day. + " - " + weekday.
            Dim Datum As String() = Split(Date.Today, ".")
            TBIndiTurNam.Text = "Indi " & Datum(2) & "." & Datum(1) & "." & Datum(0) & ". - " & heute
            TurNam = TBIndiTurNam.Text
            Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBIndiTurNam.Text)
            If Diro.Exists Then
                antwort = MsgBox("Der Turniername ist vorhanden, alle eventuell vorhandenen" & ControlChars.CrLf & "Namen und/oder Turnierdaten werden gelöscht" & ControlChars.CrLf & ControlChars.Lf & "Trotzdem weiter ?", _
                                 MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Critical)
                If Me.antwort = MsgBoxResult.Cancel Or Me.antwort = MsgBoxResult.No Then
                    TBIndiTurNam.Focus()
                    Exit Sub
                ElseIf Me.antwort = MsgBoxResult.Yes Then
                    ' Yes removes the folder with all its files; it is then created again empty
                    ' below.
                    System.IO.Directory.Delete(LW & "Alles Bridge 2.0\Turnier\" & TBIndiTurNam.Text, True)
                End If
            End If
            ' Creating an existing folder does nothing, so this line also serves a folder that was
            ' kept.
            System.IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Turnier\" & TBIndiTurNam.Text)
            DGVStartliste.Rows.Clear()
            CBSpiRu.Focus()
        End If
    End Sub

    Private Sub VorhandenesTurnierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VorhandenesTurnierToolStripMenuItem.Click
        CBTurniere.Items.Clear()
        Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\")
        If Diro.Exists Then
            ' Only folders whose names start with "Indi ", as built by the new-tournament menu,
            ' are offered.
            For Each d In Diro.GetDirectories("Indi *")
                CBTurniere.Items.Add(d.Name)
            Next
        End If
        CBTurniere.Visible = True
        CBTurniere.Focus()
        ' Picking an entry runs CBTurniere_SelectedIndexChanged, which loads that tournament.
        CBTurniere.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Öffnet ein vorhandenes Turnier: Turnierdaten.bri (Spieler, Clubpunkte-Faktor, Runden, Boards
    ''' pro Runde) und, falls vorhanden, die Startliste.
    ''' </summary>
    Private Sub CBTurniere_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBTurniere.SelectedIndexChanged
        TBIndiTurNam.Text = CBTurniere.Text
        TurNam = TBIndiTurNam.Text
        CBTurniere.Visible = False
        Dat = New System.IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Turnierdaten.bri")
        If Not Dat.Exists Then
            MsgBox("Für das ausgewählte Turnier sind keine Daten vorhanden!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Turnierdaten.bri", IO.FileMode.Open, IO.FileAccess.Read)
        Br = New System.IO.BinaryReader(st)
        ' Read in the same order as TurnierdatenSichern writes: players, factor, rounds, boards
        ' per round.
        Dim Spi As String = Br.ReadString()
        TBxFach.Text = Br.ReadString()
        Dim Ru As String = Br.ReadString()
        Dim BoRu As String = Br.ReadString()
        Br.Close()
        ' Selecting the item runs CBSpiRu_SelectedIndexChanged, which sets boards per round by its
        ' rule. The stored value must be written after this so that it wins.
        CBSpiRu.SelectedItem = Spi & " Spieler, " & Ru & " Runden"
        TBAnzBoRu.Text = BoRu
        DGVStartliste.Rows.Clear()
        Dat = New System.IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Startliste.bri")
        If Dat.Exists Then
            RBMitNam.Checked = True
            st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Startliste.bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New System.IO.BinaryReader(st)
            ' Start list layout: an Int32 count, then number, name and DBV ID as strings for each
            ' player.
            Dim Anz As Integer = Br.ReadInt32()
            For q = 0 To Anz - 1
                DGVStartliste.Rows.Add(Br.ReadString(), Br.ReadString(), Br.ReadString())
                If DGVStartliste.Rows(q).Cells(2).Value = "leer" Then DGVStartliste.Rows(q).Cells(2).Value = Nothing
            Next
            Br.Close()
        Else
            ' Without a start list the tournament is reopened in "nur Turnierdaten" mode.
            RBNurTurdat.Checked = True
        End If
    End Sub

    Private Sub CBNam_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CBNam.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call NamenAufnehmen()
        End If
    End Sub

    ''' <summary>
    ''' Nimmt den Namen als nächste Spieler-Nr. in die Startliste; die DBV ID kommt aus der
    ''' Mitgliederliste, ein Gast bleibt ohne.
    ''' </summary>
    Sub NamenAufnehmen()
        Dim Namstr() As String
        Dim DBVID1 As String = Nothing
        If CBNam.Text = Nothing Then Exit Sub
        ' Splitting on single spaces means a double space inside the name adds an empty part, so
        ' the count no longer equals 3.
        Namstr = Split(Trim(CBNam.Text), " ")
        If Namstr.Count <> 3 Then
            MsgBox("Der Name kann nicht ordnungsgemäß bearbeitet werden" & ControlChars.CrLf & ControlChars.Lf & "Beispiel für die Nameneingabe: Frau Anna Muster oder Herr Max Muster", MsgBoxStyle.Critical)
            CBNam.Focus()
            Exit Sub
        End If
        ' The loop runs over all members, so when several match, the last one's DBV ID is used.
        For j = 0 To DGVTurMGlied.RowCount - 1
            If Namstr(0) = DGVTurMGlied.Rows(j).Cells(1).Value And Namstr(1) = DGVTurMGlied.Rows(j).Cells(3).Value And Namstr(2) = DGVTurMGlied.Rows(j).Cells(2).Value Then
                DBVID1 = DGVTurMGlied.Rows(j).Cells(4).Value
            End If
        Next j
        ' Only a real DBV ID is checked for duplicates; guests with no ID or XXXXX may appear more
        ' than once.
        If Not (DBVID1 = Nothing Or DBVID1 = "XXXXX" Or DBVID1 = "xxxxx") Then
            For k = 0 To DGVStartliste.RowCount - 1
                If DGVStartliste.Rows(k).Cells(2).Value = DBVID1 Then
                    MsgBox("Der Name und die DBV ID sind in Spieler-Nr " & CStr(DGVStartliste.Rows(k).Cells(0).Value) & " vorhanden!", MsgBoxStyle.Critical)
                    CBNam.Focus()
                    Exit Sub
                End If
            Next k
        End If
        ' Ein Gast bekommt den Platzhalter XXXXX statt einer DBV ID.
        If DBVID1 = Nothing Then DBVID1 = "XXXXX"
        ' RowCount still counts the new-entry row, so the first player gets number 1, the next 2,
        ' and so on.
        DGVStartliste.Rows.Add(DGVStartliste.RowCount, Trim(CBNam.Text), DBVID1)
        CBNam.Text = Nothing
        CBNam.Focus()
    End Sub

    Private Sub BtmWeiter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmWeiter.Click
        If TBIndiTurNam.Text = Nothing Then
            MsgBox("Es ist kein Turniername vorhanden", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Not IsNumeric(TBAnzSpi.Text) Or Not IsNumeric(TBAnzRu.Text) Then
            MsgBox("Bitte die Spieler und Runden auswählen", MsgBoxStyle.Critical)
            CBSpiRu.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TBAnzBoRu.Text) Or Not IsNumeric(TBxFach.Text) Then
            MsgBox("Boards pro Runde und Clubpunkte-Faktor müssen Zahlen sein", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If RBMitNam.Checked Then
            ' RowCount - 1 leaves out the new-entry row; for 12 players there must be exactly 12
            ' filled rows.
            If DGVStartliste.RowCount - 1 <> CInt(TBAnzSpi.Text) Then
                MsgBox("Startliste und Spielerzahl stimmen nicht überein", MsgBoxStyle.Critical)
                CBNam.Focus()
                Exit Sub
            End If
            For q = 0 To DGVStartliste.RowCount - 2
                If Not IsNumeric(DGVStartliste.Rows(q).Cells(0).Value) Or Split(Trim(CStr(DGVStartliste.Rows(q).Cells(1).Value)), " ").Count <> 3 Then
                    MsgBox("In Zeile " & q + 1 & " fehlt die Spieler-Nr. oder der Name (Frau Anna Muster)", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            Next
        End If
        ' The files are written before frmIndiScoren is shown. This form is only hidden, so its
        ' fields and grids keep their values.
        Call TurnierdatenSichern()
        frmIndiScoren.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Legt den Turnierordner an und schreibt Turnierdaten.bri (Spieler, Clubpunkte-Faktor, Runden,
    ''' Boards pro Runde) und, außer bei "nur Spielernummern", Startliste.bri (Anzahl, dann je
    ''' Spieler Nr., Name und DBV ID; XXXXX für eine fehlende DBV ID, die Clubpunktliste braucht
    ''' eine).
    ''' </summary>
    Sub TurnierdatenSichern()
        System.IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Turnier\" & TBIndiTurNam.Text)
        ' FileMode.Create empties an existing file before writing.
        st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBIndiTurNam.Text & "\Turnierdaten.bri", IO.FileMode.Create, IO.FileAccess.Write)
        Bw = New System.IO.BinaryWriter(st)
        Bw.Write(TBAnzSpi.Text)
        Bw.Write(TBxFach.Text)
        Bw.Write(TBAnzRu.Text)
        Bw.Write(TBAnzBoRu.Text)
        Bw.Close()
        If RBNurTurdat.Checked Then Exit Sub
        st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBIndiTurNam.Text & "\Startliste.bri", IO.FileMode.Create, IO.FileAccess.Write)
        Bw = New System.IO.BinaryWriter(st)
        ' The count leaves out the new-entry row, matching the loop below that writes rows 0 to
        ' RowCount - 2.
        Bw.Write(DGVStartliste.RowCount - 1)
        For q = 0 To DGVStartliste.RowCount - 2
            For z = 0 To 2
                Dim pruf As String = CStr(DGVStartliste.Rows(q).Cells(z).Value)
                If pruf = Nothing Then pruf = If(z = 2, "XXXXX", "leer")
                Bw.Write(pruf)
            Next
        Next
        Bw.Close()
    End Sub
End Class
