Imports System.IO
Imports Microsoft.Win32
Imports System.Data.OleDb

Partial Public Class frmClubpunktsammler
    Inherits System.Windows.Forms.Form


    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click

        Me.Close()

    End Sub


    ''' <summary>
    ''' End stops the whole program at once; unlike Close above, no FormClosing or FormClosed
    ''' handlers run.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub frmClubpunktsammler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Variable für Laufwerk aus Form2 holen und zuweisen 
        LW = frmStart.LW

        ' Einstellungen.bri must exist; FileMode.Open throws otherwise. Closing the reader also
        ' closes st.
        st = New FileStream(LW & "Alles Bridge 2.0\Einstellungen.bri", FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)

        CPTurNam = Br.ReadString
        CPTurNum = Br.ReadString
        Br.Close()

        ' DVGCPList wegen die Rasche Formwechsel auf ZurücK-Button leeren, sonst hat sich die Liste doppelt  
        DGVCPList.Rows.Clear()

        ' Aufrufen der Prozedur um CPSammlerlisten zu prüfen, die Form zu öffnen oder anzulegen unter EingabefelderNeutral() erstellen und erst später Anpassen
        CPSammlerlistePrüfenUndÖffnen()

        ' CP Turnierliste für neue Liste bauen oder existierende Liste aufbauen
        CPTurnierlisteAufbauen()

        ' Alle evtl markierten Rows des DataGridView Selected = false setzen
        For r = 0 To DGVCPList.RowCount - 1
            DGVCPList.Rows(r).Selected = False
        Next

    End Sub


    ''' <summary>
    ''' Reads the name of the last list from Aktuell.bri and loads that list file into DGVCPList.
    ''' File layout: three strings, Int32 rows, Int32 columns, then AnzSp + 1 strings per row, with
    ''' "leer" for an empty cell. A missing Aktuell.bri or at most one stored row starts a new list.
    ''' </summary>
    Public Sub CPSammlerlistePrüfenUndÖffnen()
        Dim Anz As Integer
        Dim AnzSp As Integer

        ' 1. Directory "Listen" prüfen, wenn nicht vorhanden anlegen
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Listen")
        If Diro.Exists Then
            ' Directory existert 
        Else
            ' Directory "Listen" anlegen 
            Directory.CreateDirectory(LW & "Alles Bridge 2.0\Listen")
        End If
        ' 2. Directory "CPSammler" in "Listen" prüfen, wenn nicht vorhanden anlegen 
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler")
        If Diro.Exists Then
            ' Directory existert 
        Else
            ' Directory "Clubpunktsammler" anlegen 
            Directory.CreateDirectory(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler")
        End If
        ' 3. .bri Datei "Aktuell" existent? wenn ja dessen Inhalt ist Name der Turnierliste MSGBox ausgeben und die aktuelle Turnierliste laden, wenn nein Turnierliste anlegen
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\Aktuell.bri")
        If Dat.Exists Then
            ' Aktuell.bri Datei exitiert und Inhalt-Name der Turnierliste holen  
            st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\Aktuell.bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)

            ' 1. vom File Namen der letzten Clubpunktsammlerliste einlesen 
            TBClubpunktlistenname.Text = Br.ReadString
            Br.Close()

            ' Prüfungsdatei = Name der letzten CPSammlerliste 
            prüfdat = TBClubpunktlistenname.Text
            ' Name der Datei und Name der aktuellen CPSammlerliste laden, 
            ' wenn nicht exitiert leeres Datagridview= CPNeueListe erstellen
            Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\" & TBClubpunktlistenname.Text & ".bri")

            ' The file is found by the name read from Aktuell.bri; the name stored inside the file
            ' then replaces it in the text box.
            If Dat.Exists Then
                st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\" & TBClubpunktlistenname.Text & ".bri", FileMode.Open, FileAccess.Read)
                Br = New BinaryReader(st)

                TBClubpunktlistenname.Text = Br.ReadString
                TBEinreichjahr.Text = Br.ReadString
                TBListennr.Text = Br.ReadString

                ' Das Spaltenabgleich mit der letzten Anwendung der CPClubpunktliste -einfügen nach CB abfragen 
                ' 2. die Anzahl der Reihen einlesen   
                Anz = Br.ReadInt32
                ' 3. die Anzahl der Spalten einlesen 
                AnzSp = Br.ReadInt32
                ' a) Wenn die Anzahl der Reihen nicht größer 1 ist, dann BinaryReader schliessen und wie bei einer neuen Liste fortfahren 

                If Anz <= 1 Then

                    ' b) BinaryReader schliessen 
                    Br.Close()
                    ' With at most one stored row the list is started as new: the jump lands at
                    ' 3000, where the name, year and number just read are overwritten with
                    ' defaults.
                    GoTo 3000
                End If

                ' falls größer starten 
                If AnzSp > 5 Then
                    ' Appends one column per value above 5; AnzSp = 8 appends three, for i = 6, 7
                    ' and 8.
                    For i = 6 To AnzSp
                        EineNeueSpalteAnhaengen()
                    Next i
                End If

                For i = 0 To Anz - 1
                    ' Neue Zeile einfügen 
                    DGVCPList.Rows.Add()

                    ' k runs to AnzSp inclusive, so each row holds AnzSp + 1 strings; with AnzSp =
                    ' 7 that is 8 values per row.
                    For k = 0 To AnzSp
                        ' Die ersten drei Zeilen sind hellblau
                        If i = 0 Or i = 1 Or i = 2 Then
                            DGVCPList.Rows(i).Cells(k).Style.BackColor = Color.LightBlue
                        End If

                        ' 4. Werte einlesen und in die Zellen eintragen 
                        pruf = Br.ReadString

                        ' Falls leer der Zelleinhalt leer setzen 
                        If pruf = "leer" Then pruf = Nothing

                        ' Falls Reihe R-K färben
                        If DGVCPList.Rows(i).Cells(5).Value = "R-K" Then
                            ' Cell 5 of the new row is filled only when k reaches 5, and this test
                            ' runs before the value is set, so only cells from k = 6 on can get
                            ' red text.
                            DGVCPList.Rows(i).Cells(k).Style.ForeColor = Color.Red
                        End If

                        DGVCPList.Rows(i).Cells(k).Value = pruf

                    Next k

                Next i
                Br.Close()
                ' Alle evtl markierten Rows des DataGridView Selected = false setzen
                For r = 0 To DGVCPList.RowCount - 1
                    DGVCPList.Rows(r).Selected = False
                Next

                ' Hides the last row; the sum loop also stops before it.
                DGVCPList.Rows(DGVCPList.RowCount - 1).Height = 1

                ' Aufrufen der Funktionen damit die CPSummeUndSummeNachEinreichung etc nachträglich gefüllt wird
                Call CPSpaltenSumCPUndCPSumNachEinreichung()
                ' Must run after CPSpaltenSumCPUndCPSumNachEinreichung, since it writes into the
                ' last two columns that call adds.
                Call CPSummeUndSummeNachEinreichungBildenUAnhängen()

            Else
                ' In this case a new list is started as at 3000.
                MsgBox("Die Turnierliste existiert nicht!", vbCritical)
                GoTo 3000
            End If


        Else
            ' 3000 label zum springen wenn Datei leer ist 
3000:
            ' Datei existiert nicht also neue CPSammlerliste erstellen im noch existierendes Datagridview,  nicht existierende .bri (Speicherdatei) und 
            ' Aktuell.bri - und bis zu Speicherung in der .bri Datei passiv bleiben
            TBClubpunktlistenname.Text = "CP-Sammler"
            ' Today is turned into text with the current culture; with a dd.MM.yyyy short date,
            ' the characters from position 7 on are the four-digit year. Other formats give other
            ' text.
            TBEinreichjahr.Text = Mid(Today, 7)
            TBListennr.Text = "1"

            ' Da leere neue Liste = direkt die Eingabefelder einblenden 
            Call EingabeFelderEinblenden()
            Call EingabefelderNeutral()
            ' die Selected eigenschaft aller Rows in DGV auf False setzen sodass die weiß wird 
            For r = 0 To DGVCPList.RowCount - 1
                DGVCPList.Rows(r).Selected = False
            Next

            ' Focus auf Name Textbox setzen 
            TBName.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Adds two columns on every call and needs rows 0 to 2 to exist. Programmatic sort mode means
    ''' a header click does not sort by itself.
    ''' </summary>
    Public Sub CPSpaltenSumCPUndCPSumNachEinreichung()
        ' CP-Summenspalte einfügen 
        DGVCPList.Columns.Add("SumCP", "Summe CP")
        ' Summe Spalten CP-Farbe  setzen 
        DGVCPList.Rows(0).Cells(DGVCPList.ColumnCount - 1).Style.BackColor = Color.LightBlue
        DGVCPList.Rows(1).Cells(DGVCPList.ColumnCount - 1).Style.BackColor = Color.LightBlue
        DGVCPList.Rows(2).Cells(DGVCPList.ColumnCount - 1).Style.BackColor = Color.LightBlue
        ' Zellbreite verringern 
        DGVCPList.Columns(DGVCPList.ColumnCount - 1).Width = 40
        ' Kopfzeile formatieren 
        DGVCPList.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.True
        DGVCPList.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Inhalt formatieren      
        DGVCPList.Columns(DGVCPList.ColumnCount - 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Spalte sortierbar  setzen 
        DGVCPList.Columns(DGVCPList.ColumnCount - 1).SortMode = DataGridViewColumnSortMode.Programmatic

        ' eine Spalte einfügen 
        DGVCPList.Columns.Add("SumSeitEinr", "Summe seit Einr")
        ' Summe Spalten CP-Farbe  setzen
        DGVCPList.Rows(0).Cells(DGVCPList.ColumnCount - 1).Style.BackColor = Color.LightBlue
        DGVCPList.Rows(1).Cells(DGVCPList.ColumnCount - 1).Style.BackColor = Color.LightBlue
        DGVCPList.Rows(2).Cells(DGVCPList.ColumnCount - 1).Style.BackColor = Color.LightBlue
        ' Zellbreite verringern 
        DGVCPList.Columns(DGVCPList.ColumnCount - 1).Width = 40
        ' Kopfzeile formatieren 
        DGVCPList.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.True
        DGVCPList.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Inhalt formatieren      
        DGVCPList.Columns(DGVCPList.ColumnCount - 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Spalte sortierbar  setzen 
        DGVCPList.Columns(DGVCPList.ColumnCount - 1).SortMode = DataGridViewColumnSortMode.Programmatic

    End Sub

    Public Sub EineNeueSpalteAnhaengen()
        ' Eine Turnierspalte an DGVCPList anhängen (wie in frmCPMeldelisteDBV)
        DGVCPList.Columns.Add("SpiTag", "Datum AnzTi x-fach")
        Dim coli As Integer = DGVCPList.ColumnCount - 1
        DGVCPList.Columns(coli).Width = 40
        DGVCPList.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.[True]
        DGVCPList.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVCPList.Columns(coli).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVCPList.Columns(coli).SortMode = DataGridViewColumnSortMode.Programmatic
    End Sub

    ''' <summary>
    ''' Runs after a tournament column and the two sum columns are added. With 15 tournament columns
    ''' the list is full: the next list number starts with the same collectors and no tournament
    ''' columns, and each collector's "Summe seit Einr" goes into column 4 (CP seit Einreich).
    ''' </summary>
    Public Sub PrüfenObDieCPSammlerlisteVollIst()
        ' 6 feste Spalten + Turnierspalten + 2 Summenspalten
        If DGVCPList.ColumnCount - 8 < 15 Then Exit Sub
        For z = 4 To DGVCPList.RowCount - 2 Step 2
            DGVCPList.Rows(z).Cells(4).Value = DGVCPList.Rows(z).Cells(DGVCPList.ColumnCount - 1).Value
        Next z
        TBListennr.Text = CInt(TBListennr.Text) + 1
        TurnierspaltenEntfernen()
        CPDateiUndNamenSichern()
    End Sub

    Sub TurnierspaltenEntfernen()
        ' Alle Turnier- und Summenspalten entfernen, die 6 festen Spalten bleiben
        Do While DGVCPList.ColumnCount > 6
            DGVCPList.Columns.RemoveAt(6)
        Loop
    End Sub

    ''' <summary>
    ''' Fills the two sum columns for rows marked "CP"; blank or zero totals leave the cell empty.
    ''' </summary>
    Public Sub CPSummeUndSummeNachEinreichungBildenUAnhängen()
        Dim m As Integer
        ' Summenwerte bilden

        ' falls nicht mehr als 6 Spalten (5 Turnierspalten plus Summe Spalten Turnier) existieren dann Ausstieg da keine Werte existieren 
        If DGVCPList.ColumnCount <= 6 Then
            ' nix da, nix bilden, d.h. ausstieg sofort
        Else


            ' RowCount minus -2 wegen Addierte Row mit den DS-Nummern "0"
            ' ColumnCount - 3 weil die beiden Summenspalten nicht Teil der Summenbildung sein dürfen 
            For z = 4 To DGVCPList.RowCount - 2

                ' falls nur Gast nix tun
                If DGVCPList.Rows(z).Cells(5).Value = "CP" Then
                    ' Columns 6 to ColumnCount - 3 are summed, leaving out the two sum columns at
                    ' the end. Rows before 4 are not summed.
                    For s = 6 To (DGVCPList.ColumnCount - 3)
                        ' Prüfen ob Zelle belegt ist, wenn ja den Wert/Summe bilden 
                        If DGVCPList.Rows(z).Cells(s).Value <> Nothing Then
                            ' CInt throws on a cell whose text is not a number.
                            m = m + CInt(DGVCPList.Rows(z).Cells(s).Value)
                        End If
                    Next s
                    ' falls m = 0, keine summen Belegung = blank lassen (sonst wir da 0) 
                    If m = 0 Then
                        m = 0
                    Else
                        ' Example: cells 3, 5 and empty give Summe CP 8; with 10 in column 4,
                        ' Summe seit Einr becomes 18. A total of 0 leaves the cell blank, also
                        ' when values cancel out.
                        DGVCPList.Rows(z).Cells(DGVCPList.ColumnCount - 2).Value = m
                    End If

                    ' Zur Summe den Spaltenwert addieren falls es einen Zellwert gibt 
                    ' Prüfen ob Zelle belegt ist, wenn ja den Wert/Summe bilden 
                    If DGVCPList.Rows(z).Cells(4).Value <> Nothing Then
                        m = m + CInt(DGVCPList.Rows(z).Cells(4).Value)
                    End If
                    ' falls m = 0, keine summen Belegung = blank lassen 
                    If m = 0 Then
                        m = 0
                    Else
                        DGVCPList.Rows(z).Cells(DGVCPList.ColumnCount - 1).Value = m
                    End If
                    ' Reset so the next row starts from zero; m only changes inside this branch.
                    m = 0
                End If
            Next z
            ' den Focus auf Name setzen
            TBName.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Merges TurSich.bri with the tournament folders, sorts by column 0, hides the last row and
    ''' saves the result.
    ''' </summary>
    Public Sub CPTurnierlisteAufbauen()

        ' Alle Reihen aus DGVTurList löschen 
        DGVTurList.Rows.Clear()
        ' Prüfung ob TurSich.bri existiert 
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\TurSich.bri")
        ' Without TurSich.bri the list is built from the folders alone.
        If Dat.Exists Then
            st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\TurSich.bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)

            'lesen der Anzahl der Reihen 
            Dim gelRow As Integer = Br.ReadInt32()
            ' Laden und einstellen der Rows 
            For i = 0 To gelRow - 1
                ' Arguments are evaluated left to right, so each row reads two strings then three
                ' Booleans, the same order TurniertabelleSichern writes them after the Int32 row
                ' count.
                DGVTurList.Rows.Add(Br.ReadString, Br.ReadString, Br.ReadBoolean, Br.ReadBoolean, Br.ReadBoolean)
            Next

            Br.Close()
        End If

        ' Directory mit den Turnieren benennen 
        Dim d As New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\")
        ' Inhalte aller directories erfassen und mit den neuen aus dem Verzeichniss ergänzen und die aktuelle Liste Sichern oder neue anlegen 
        If d.Exists Then
        For Each DI As DirectoryInfo In d.GetDirectories

            ' neue String AktDa deklarieren und als ContentName für die Vergleiche beschicken und anpassen  
            Dim AktDa As String
            ' AktDa is the folder name, e.g. "Paar 2026.12.10. - Do".
            AktDa = DI.Name

            Dim DaSplitArray() As String

            ' Vergleich direktory Namen "Paar", "Team" oder "Indi" 
            If DI.Name.StartsWith("Paar") Or DI.Name.StartsWith("Team") Or DI.Name.StartsWith("Indi") Then
                DaSplitArray = Split(AktDa, ".")
                Dim AktDaBez As String
                ' Needs at least three dot-separated parts, else DaSplitArray(2) throws.
                ' "Paare.2017.Herbst" gives AktDaBez = "Herbst.2017.".
                AktDaBez = Trim(DaSplitArray(2)) & "." & Trim(DaSplitArray(1)) & "."
                ' Vergleich und Entscheidung: Turniere die schon im DGVTurList stehen bleiben, neue werden angehängt 
                ' Schleife zur Durchsicht 
                For i = 0 To (DGVTurList.RowCount - 1)
                    ' Vergleich schon im DataGridview vorhandene Turniere mit den neu dazugekommen
                    If DGVTurList.Rows(i).Cells(0).Value = AktDa Then
                        ' nichts tun, weil schon im DGV vorhanden  
                        GoTo 2000
                    End If
                Next i

                ' New tournaments start with all three check columns empty.
                DGVTurList.Rows.Add(AktDa, AktDaBez, Nothing, Nothing, Nothing)
            End If

2000:
        Next DI
        End If

        ' der Liste nach Turniername sortieren  
        DGVTurList.Sort(DGVTurList.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        ' letzte Zeile setzen und Row höhe verkleinern - d.h. ausblenden 
        DGVTurList.Rows(DGVTurList.RowCount - 1).Height = 1

        ' Turnierliste sichern 
        Call TurniertabelleSichern()

    End Sub

    Public Sub TurniertabelleSichern()
        ' OpenOrCreate does not truncate, so bytes past the end of a shorter write stay in the
        ' file; the reader stops after the row count written first and never reaches them.
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\TurSich.bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)

        ' The last grid row is left out of the count and the loop below, as it is the row hidden
        ' at height 1. With RowCount = 0 this writes -1, and the reader's loop then adds no rows.
        Bw.Write(DGVTurList.RowCount - 1)
        ' Zeilen durchlaufen und schreiben 
        If DGVTurList.RowCount <= 0 Then
            Bw.Close()
        Else
            For i = 0 To DGVTurList.RowCount - 2
                Bw.Write(DGVTurList.Rows(i).Cells(0).Value)
                Bw.Write(DGVTurList.Rows(i).Cells(1).Value)
                ' These three values must stay Booleans to match the ReadBoolean calls that load
                ' the file.
                Bw.Write(DGVTurList.Rows(i).Cells(2).FormattedValue)
                Bw.Write(DGVTurList.Rows(i).Cells(3).FormattedValue)
                Bw.Write(DGVTurList.Rows(i).Cells(4).FormattedValue)
            Next
            Bw.Close()
        End If
    End Sub

    Public Sub EingabeFelderEinblenden()
        ' Alle Eingabefelder einblenden 
        LLIDBV.Visible = True
        TBIDDBV.Visible = True
        TBName.Visible = True
        TBVornam.Visible = True
        BtmCPBeend.Visible = True
        lblMitglNr.Visible = True
        lblName.Visible = True
        lblVornam.Visible = True
        CheBoErstMG.Visible = True
        BtmSamuebnehm.Visible = True
    End Sub

    Public Sub EingabeFelderAusblenden()
        ' Alle Eingabefelder ausblenden 
        LLIDBV.Visible = False
        TBIDDBV.Visible = False
        TBName.Visible = False
        TBVornam.Visible = False
        BtmCPBeend.Visible = False
        lblMitglNr.Visible = False
        lblName.Visible = False
        lblVornam.Visible = False
        CheBoErstMG.Visible = False
        BtmSamuebnehm.Visible = False
        DGVMitGlied.Visible = False
    End Sub

    Public Sub EingabefelderNeutral()
        ' Eingabefelder neutral Setzen 
        TBIDDBV.Text = Nothing
        TBName.Text = Nothing
        TBVornam.Text = Nothing
        ' Nothing turns into False; if the box was checked, this raises CheckedChanged, which
        ' recolours it and moves the focus to BtmSamuebnehm.
        CheBoErstMG.Checked = Nothing

    End Sub


    Private Sub LLIDBV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LLIDBV.Click
        ' Link zur DBV-Mitgliedernummer suche 

        Try
            ' Any exception from starting the browser lands in the Catch, not only a missing
            ' connection.
            System.Diagnostics.Process.Start("http://www.bridge-verband.de/web/dbvnr/")
            TBIDDBV.Focus()
        Catch ex As Exception
            MsgBox("Bitte die Internet-Verbindung prüfen", MsgBoxStyle.OkOnly)
        End Try

    End Sub


    Private Sub TBClubpunktlistenname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBClubpunktlistenname.KeyDown
        ' Nach Eingabe von Clubpunktlistenname den Focus auf Einreichjahr setzen 

        If e.KeyCode = Keys.Enter Then
            ' prüfen ob ClubpunktlistennameTB leer ist, wenn ja kein Enter zulassen 
            If TBClubpunktlistenname.Text = "" Then
                ' Only an empty string is refused; a name made of spaces passes.
                MsgBox("Der Clubpunktlistenname ist leer, bitte geben Sie einen Namen ein")
                ' Focus auf Clubpunktlistennamen
                TBClubpunktlistenname.Focus()
                Exit Sub
            End If
            TBEinreichjahr.Focus()
        End If

    End Sub

    Private Sub TBName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBName.KeyDown
        ' Nach Eingabe von Name den Focus auf Vorname setzen 

        ' Name
        If e.KeyCode = Keys.Enter Then

            TBVornam.Focus()

        End If

    End Sub

    Private Sub TBVornam_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBVornam.KeyDown
        ' Nach Eingabe von Vorname den Focus auf DBV Nummer setzen

        If e.KeyCode = Keys.Enter Then

            TBIDDBV.Focus()

        End If

    End Sub

    Private Sub TBIDDBV_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBIDDBV.KeyDown
        ' Nach Eingabe von DBV nummer die Erstnennung markieren und den Focus auf den Übernehmen-Button setzen 
        If e.KeyCode = Keys.Enter Then
            ' wechsel der background Farbe 
            CheBoErstMG.BackColor = Color.Red
            ' Focus auf nächster Box 
            BtmSamuebnehm.BackColor = Color.Red
            BtmSamuebnehm.Focus()
        End If


    End Sub

    Private Sub CheBoErstMG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheBoErstMG.CheckedChanged

        ' Runs on checking and unchecking alike, also when EingabefelderNeutral clears the box.
        CheBoErstMG.BackColor = Color.DarkSlateGray
        ' Focus auf Button Übernehmen
        BtmSamuebnehm.Focus()

    End Sub


End Class
