Imports System.IO                   'Notwendig zum Schreiben von Textdateien
Imports System.Convert
Imports System.String

''' <summary>
''' Builds the club point report from the current list, saves it as .bri and .HTML under DBVMeldung,
''' and prints it.
''' </summary>
Public Class frmCPMeldelisteDBV
    Public LW As String             'Für den Laufwerk-Buchstaben des Stammverzeichnisses, in dem das Programm installiert ist
    Public st As FileStream
    Public Br As BinaryReader
    Public Bw As BinaryWriter
    Public Diro As DirectoryInfo
    Dim pruf As String
    Dim DBVID1, DBVID2 As String
    Dim dat As FileInfo                     'für die Info ob das Verzeichnis schon vorhanden ist um es evtl. anzulegen
    Dim ord As DirectoryInfo                'für die Info ob das Verzeichnis schon vorhanden ist um es evtl. anzulegen
    Dim antwort As MsgBoxResult
    Dim schliessenBestaetigt As Boolean     'True, wenn das Schließen im Menü schon bestätigt wurde
    Dim kontr, seiten, DruckZeile As Integer       ' Variable für das Ausdrucken der Meldeliste notwendig

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        ' The close handlers treat a hidden save button as an unsaved list.
        If BtmListSich.Visible = False Then
            antwort = MsgBox("Die Meldeliste ist noch nicht gesichert!" & vbNewLine & vbLf &
                             "Trotzdem schließen?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical)
            If antwort = vbNo Then
                Exit Sub
            End If
            schliessenBestaetigt = True
        End If
        ' Me.Close raises FormClosing, which skips the question once it was answered here.
        Me.Close()
    End Sub

    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        If BtmListSich.Visible = False Then
            antwort = MsgBox("Die Meldeliste ist noch nicht gesichert!" & vbNewLine & vbLf &
                              "Das Programm trotzdem beenden?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical)
            ' End stops the program at once, without raising FormClosing.
            If antwort = vbYes Then End
        Else : End
        End If
    End Sub

    Private Sub frmCPMeldelisteDBV_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BtmListSich.Visible = False And Not schliessenBestaetigt Then
            antwort = MsgBox("Die Meldeliste ist noch nicht gesichert!" & vbNewLine & vbLf &
                             "Trotzdem schließen?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical)
            If antwort = vbNo Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmCPMeldelisteDBV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LW = frmStart.LW
        DGVMeldeListe.Visible = True
        ' Aktuell.bri holds one string, the name of the current point list, which is opened next.
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\Aktuell.bri",
                      FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        pruf = Br.ReadString
        Br.Close()
        '-------------------------
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\" & pruf & ".bri",
                     FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        ' A list file starts with three strings, then the Int32 row count and the Int32 highest
        ' column index.
        Dim Name = Br.ReadString          'Name der früheren Datei aufnehmen
        Dim argh2 = Br.ReadString         'Die Anzahl der Spieltage im früheren Jahr überspringen
        ' The string is converted to Integer, so a non-numeric value throws here.
        Dim LeiTag As Integer = Br.ReadString
        Dim antw1 As Integer = Br.ReadInt32
        Dim antw2 As Integer = Br.ReadInt32
        Dim kont1, kont2, kont3 As Integer
        Dim argh4 As String
        ' With one row or fewer the form stays open with an empty report, and club name, number
        ' and period are not filled in.
        If antw1 <= 1 Then
            Br.Close()
            Exit Sub
        End If
        ' The designer grid has columns 0 to 5, and antw2 is the highest column index in the file.
        ' For example, antw2 = 8 appends columns 6, 7 and 8.
        If antw2 > 5 Then
            For kont1 = 6 To antw2
                EineNeueSpalteAnhaengen()
            Next
        End If
        For kont2 = 0 To antw1 - 1
            DGVCPList.Rows.Add()                    'nach jeden Einlesen einer Zeile soll eine neue angefügt werden im DGV
            ' Cells are stored row by row, antw2 + 1 strings per row.
            For kont3 = 0 To antw2                  'Hier wird eine Zeile von der Binärdatei in den DGV eingelesen
                argh4 = Br.ReadString()
                ' "leer" is the token the files use for an empty cell (also written at 703), so a
                ' cell that really holds "leer" reads back empty.
                If argh4 = "leer" Then argh4 = Nothing 'für ein "leer" soll wieder Nothing/Nichts eingefügt werden sonst
                DGVCPList.Rows(kont2).Cells(kont3).Value = argh4 'wird fehlerhaft ein Zeichen eingetragen
            Next
        Next
        Br.Close()
        ' The two sum columns must be added after the day columns are loaded. The sums go into the
        ' last two columns, and the day columns are read from 6 up to ColumnCount - 3.
        CPSpaltenSumCPUndCPSumNachEinreichung()
        CPSummeUndSummeNachEinreichungBildenUAnhängen()
        DGVMeldeListe.Rows.Clear()
        ' Member rows start at row 4 and take every second row. This first pass lists everyone
        ' whose Erstmitglied cell is not "Nein" or "nein". An empty cell (Nothing or "") closes
        ' the form.
        For kont1 = 4 To DGVCPList.RowCount - 1 Step 2
            If DGVCPList.Rows(kont1).Cells(0).Value = Nothing Then
                MsgBox("In der Liste der Clubpunktsammler fehlt in der Zeile" & vbNewLine & vbLf &
                                "> " & DGVCPList.Rows(kont1).Cells(1).Value & ", " & DGVCPList.Rows(kont1).Cells(2).Value & " <" & Chr(13) & vbLf & vbLf &
                                "der Eintrag für Erst- oder Zweitmitglied:" & Chr(13) & vbLf & vbLf &
                                "Ja oder ja  bzw. Nein oder nein", MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
            ElseIf DGVCPList.Rows(kont1).Cells(0).Value = "Nein" Or DGVCPList.Rows(kont1).Cells(0).Value = "nein" Then
            Else
                If DGVCPList.ColumnCount <= 7 Then
                    DGVMeldeListe.Rows.Add(DGVCPList.Rows(kont1).Cells(3).Value,
                                       DGVCPList.Rows(kont1).Cells(1).Value,
                                       DGVCPList.Rows(kont1).Cells(2).Value,
                                       DGVCPList.Rows(kont1).Cells(4).Value +
                                       DGVCPList.Rows(kont1).Cells(6).Value,
                                       DGVCPList.Rows(kont1).Cells(0).Value)
                Else
                    DGVMeldeListe.Rows.Add(DGVCPList.Rows(kont1).Cells(3).Value,
                                       DGVCPList.Rows(kont1).Cells(1).Value,
                                         DGVCPList.Rows(kont1).Cells(2).Value,
                                         DGVCPList.Rows(kont1).Cells(DGVCPList.ColumnCount - 1).Value,
                                         DGVCPList.Rows(kont1).Cells(0).Value)
                End If
            End If
        Next kont1

        '---------------------Jetzt erst anhängen
        For kont1 = 4 To DGVCPList.RowCount - 1 Step 2
            ' The second pass appends everyone whose cell is not "Ja" or "ja", so first members
            ' stay on top of the report.
            If DGVCPList.Rows(kont1).Cells(0).Value = "Ja" Or DGVCPList.Rows(kont1).Cells(0).Value = "ja" Then
                'Nicht alle Eintragungen übertragen, da schon abgerechnet oder aber nicht gemeldete
            Else
                If DGVCPList.ColumnCount <= 7 Then
                    DGVMeldeListe.Rows.Add(DGVCPList.Rows(kont1).Cells(3).Value, 'DBV-ID -Nummer
                                       DGVCPList.Rows(kont1).Cells(1).Value,
                                       DGVCPList.Rows(kont1).Cells(2).Value,
                                       DGVCPList.Rows(kont1).Cells(4).Value +
                                       DGVCPList.Rows(kont1).Cells(6).Value,
                                       DGVCPList.Rows(kont1).Cells(0).Value)
                ElseIf DGVCPList.Rows(kont1).Cells(DGVCPList.ColumnCount - 1).Value = "0" Then
                Else
                    DGVMeldeListe.Rows.Add(DGVCPList.Rows(kont1).Cells(3).Value, 'DBV-ID -Nummer
                                       DGVCPList.Rows(kont1).Cells(1).Value,
                                         DGVCPList.Rows(kont1).Cells(2).Value,
                                         DGVCPList.Rows(kont1).Cells(DGVCPList.ColumnCount - 1).Value,
                                         DGVCPList.Rows(kont1).Cells(0).Value)
                End If
            End If
        Next kont1

        ' The report grid keeps its empty new-row line at the end. It is shrunk to 1 pixel here,
        ' and printing, HTML and saving leave it out by using RowCount - 1 or stopping at RowCount
        ' - 2.
        DGVMeldeListe.Rows(DGVMeldeListe.RowCount - 1).Height = 1
        '----------------------------
        st = New FileStream(LW & "Alles Bridge 2.0\Einstellungen.bri",
                      FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        ' Einstellungen.bri starts with the club name, then the club number.
        lblClubNam.Text = Br.ReadString
        lblClubNum.Text = Br.ReadString
        Br.Close()
        '---------------Prüfen ob die letzte Meldeliste offen ist------
        'diese ist immer die LetzteMeldeliste.bri
        dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\DBVMeldung\LetzteMeldeliste.bri")
        If dat.Exists = True Then
            st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\DBVMeldung\LetzteMeldeliste.bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            TBMeldeZR.Text = Br.ReadString
            Br.Close()
            ' Mid from position 13 drops the first 12 characters of the stored string.
            TBMeldeZR.Text = Mid(TBMeldeZR.Text, 13)
            ' The other form's grid is indexed with this grid's ColumnCount - 3, its last day
            ' column, so both grids must have the same number of columns.
            TBMeldeZR.Text += " - " + frmClubpunktsammler.DGVCPList.Rows(0).Cells(DGVCPList.ColumnCount - 3).Value + frmClubpunktsammler.TBEinreichjahr.Text
            'die Liste muss natürlich vor dem Erstellen die aktuell Meldeliste gesichert worden sein
            BtmListSich.Visible = True      'daher auch diese Liste so ausgeben aber nicht neu sichern
            BtmListSich.Focus()
        Else
            Dim prudiff As String = Nothing
            ' This compares text, not numbers: "10" > "1" and "2" > "1" are True, while "1" and ""
            ' are not.
            If frmClubpunktsammler.TBListennr.Text > "1" Then
                '------------Hier den Auswertestring Meldezeitraum bilden-----------
                'Gefahr gibt es hier, dass die erste Meldeliste einer Abrechnungsperiode nicht mitgemeldet wurde!
                'Da das ermitteln des Meldezeitraums aus der Liste erfolgt: TBMeldeZR
                dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\" & frmClubpunktsammler.TBClubpunktlistenname.Text & frmClubpunktsammler.TBEinreichjahr.Text & "1.bri")
                If dat.Exists = True Then
                    st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\" & frmClubpunktsammler.TBClubpunktlistenname.Text & frmClubpunktsammler.TBEinreichjahr.Text & "1.bri", FileMode.Open, FileAccess.Read)
                    Br = New BinaryReader(st)
                    prudiff = Br.ReadString
                    prudiff = Br.ReadString
                    prudiff = Br.ReadString
                    Dim prud5, prud6 As Integer
                    prud5 = Br.ReadInt32() ' NullSpalte
                    prud6 = Br.ReadInt32() ' fixe und einzutragende Spalten
                    For kont1 = 0 To 6
                        prudiff = Br.ReadString()
                    Next kont1
                    Br.Close()
                End If        'hier endet die erste prufung ob die Liste gespeichert wurde
            Else
                ' Liste 1: der Zeitraum beginnt mit dem ersten Turnier dieser Liste (so wie oben in Liste 1)
                prudiff = DGVCPList.Rows(0).Cells(6).Value
            End If    'hier endet die zweite und wichtige prüfung, nur wenn die 2te, 3te usw. abgespeichert werden soll--    
            If prudiff = Nothing Then prudiff = DGVCPList.Rows(0).Cells(6).Value
            ' The period text is first day + year + " - " + last day + year. It also becomes part
            ' of both saved file names, so it must be valid in a file name.
            TBMeldeZR.Text = prudiff + frmClubpunktsammler.TBEinreichjahr.Text + " - " + frmClubpunktsammler.DGVCPList.Rows(0).Cells(DGVCPList.ColumnCount - 3).Value + frmClubpunktsammler.TBEinreichjahr.Text
            BtmListSich.Focus()
        End If
    End Sub

    Public Sub EineNeueSpalteAnhaengen()       'Funktion um eine Spalte und an den Datagridview anzuhängen
        DGVCPList.Columns.Add("SpiTag", "Datum AnzTi x-fach")                            'Eine Spalte mit dem Namen hinzuFügen
        Dim coli As Integer = DGVCPList.ColumnCount - 1
        DGVCPList.Columns(coli).Width = 40                        'Set Width according to your needs
        DGVCPList.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.[True]
        DGVCPList.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVCPList.Columns(coli).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Programmatic sort mode stops header clicks from sorting, which keeps the row order that
        ' the step-2 walk from row 4 relies on.
        DGVCPList.Columns(coli).SortMode = DataGridViewColumnSortMode.Programmatic 'Nicht editierbar machen
    End Sub

    ''' <summary>
    ''' Adds "Summe CP" and "Summe seit Einr" as the last two columns. Rows 0 to 2 must exist for
    ''' the colouring.
    ''' </summary>
    Public Sub CPSpaltenSumCPUndCPSumNachEinreichung()       'für die Spalte Erst- bzw. Zweitmitglied
        DGVCPList.Columns.Add("SumCP", "Summe CP")
        DGVCPList.Rows(0).Cells(DGVCPList.ColumnCount - 1).Style.BackColor = Color.LightBlue
        DGVCPList.Rows(1).Cells(DGVCPList.ColumnCount - 1).Style.BackColor = Color.LightBlue 'Nameneingabesp.
        DGVCPList.Rows(2).Cells(DGVCPList.ColumnCount - 1).Style.BackColor = Color.LightBlue 'Nameneingabesp.
        DGVCPList.Columns(DGVCPList.ColumnCount - 1).Width = 40                        'Set Width according to your needs
        DGVCPList.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.[True]
        DGVCPList.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVCPList.Columns(DGVCPList.ColumnCount - 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVCPList.Columns(DGVCPList.ColumnCount - 1).SortMode = DataGridViewColumnSortMode.Programmatic 'Nicht editierbar machen
        DGVCPList.Columns.Add("SumSeitEinr", "Summe seit Einr")
        DGVCPList.Rows(0).Cells(DGVCPList.ColumnCount - 1).Style.BackColor = Color.LightBlue
        DGVCPList.Rows(1).Cells(DGVCPList.ColumnCount - 1).Style.BackColor = Color.LightBlue 'Nameneingabesp.
        DGVCPList.Rows(2).Cells(DGVCPList.ColumnCount - 1).Style.BackColor = Color.LightBlue 'Nameneingabesp.
        DGVCPList.Columns(DGVCPList.ColumnCount - 1).Width = 40                        'Set Width according to your needs
        DGVCPList.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.[True]
        DGVCPList.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVCPList.Columns(DGVCPList.ColumnCount - 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVCPList.Columns(DGVCPList.ColumnCount - 1).SortMode = DataGridViewColumnSortMode.Programmatic 'Nicht editierbar machen
    End Sub

    ''' <summary>
    ''' Only rows with "CP" in column 5 are summed. Example: day cells 3, blank and 5 with column 4
    ''' = 10 give Summe CP 8 and Summe seit Einr 18. A zero total leaves the cell empty, and
    ''' non-numeric text makes CInt throw.
    ''' </summary>
    Public Sub CPSummeUndSummeNachEinreichungBildenUAnhängen() 'Die Summenspalte bilden mittels Eingabe der x-fach-spalte

        Dim sum As Integer
        If DGVCPList.ColumnCount <= 6 Then ' da eine Spalte sowieso immer manuell eingetragen ist
        Else
            For i = 4 To DGVCPList.RowCount - 2
                If DGVCPList.Rows(i).Cells(5).Value = "CP" Then
                    For j = 6 To DGVCPList.ColumnCount - 3 ':   geht bis CP-Spalte-2
                        If DGVCPList.Rows(i).Cells(j).Value <> Nothing Then
                            sum = sum + CInt(DGVCPList.Rows(i).Cells(j).Value)
                        End If
                    Next j
                    If sum = Nothing Then
                        sum = Nothing
                    Else
                        DGVCPList.Rows(i).Cells(DGVCPList.ColumnCount - 2).Value = sum
                    End If
                    If DGVCPList.Rows(i).Cells(4).Value <> Nothing Then
                        sum = sum + CInt(DGVCPList.Rows(i).Cells(4).Value)
                    End If
                    If sum = Nothing Then
                        sum = Nothing
                    Else
                        DGVCPList.Rows(i).Cells(DGVCPList.ColumnCount - 1).Value = sum
                    End If
                    ' sum is declared once for the whole loop, so it must be cleared here or the
                    ' next CP row would start with this row's total.
                    sum = Nothing
                End If
            Next i
        End If
    End Sub

    Private Sub BtmListSich_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmListSich.Click
        '----------------------BEGINN Sichern der Liste ---Prüfung ob eine Liste gleichen Namens vorhanden ist
        dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\DBVMeldung\Meldeliste" & TBMeldeZR.Text & ".bri")
        If dat.Exists = True Then
            antwort = MsgBox("Die Meldeliste ist vorhanden" & vbNewLine & vbLf &
            "Soll die Liste überschrieben werden?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical)
            If antwort = vbNo Then
                BtmListSich.Focus()
                Exit Sub
            ElseIf antwort = vbYes Then
            End If
        Else
            ' The folder is only checked when the file is missing, because an existing file means
            ' the folder exists.
            ord = New DirectoryInfo(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\DBVMeldung")
            If ord.Exists Then
            Else
                Directory.CreateDirectory(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\DBVMeldung")
            End If
        End If
        '------------------------Ende des Prüfens, ob Liste gleichen Namens vorhanden ist.
        Dim kontj, kont As Integer
        ' File layout: club name, club number, Int32 row count, then five strings per row, with
        ' "leer" for empty cells.
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\DBVMeldung\Meldeliste" & TBMeldeZR.Text & ".bri", FileMode.Create, FileAccess.Write)
        Bw = New BinaryWriter(st)
        Bw.Write(lblClubNam.Text)
        Bw.Write(lblClubNum.Text)
        ' The count written leaves out the empty new-row line, but the loop below also writes that
        ' line as five "leer" entries, so the file holds one row more than this count.
        Bw.Write(DGVMeldeListe.RowCount - 1)

        For kontj = 0 To DGVMeldeListe.RowCount - 1
            For kont = 0 To 4                              'Die 5 Spalten mittels for schleife übertragen
                pruf = DGVMeldeListe.Rows(kontj).Cells(kont).Value
                ' This test is true for Nothing and "" alike.
                If pruf = vbNullString Then pruf = "leer"
                Bw.Write(pruf)
            Next
        Next
        Bw.Close()
        ' Der Meldezeitraum der letzten Meldung, die nächste Meldeliste beginnt mit dessen Ende
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\DBVMeldung\LetzteMeldeliste.bri", FileMode.Create, FileAccess.Write)
        Bw = New BinaryWriter(st)
        Bw.Write(TBMeldeZR.Text)
        Bw.Close()
        DieMeldeListeInHTMLKonvertieren()
        MsgBox("Die Meldeliste wurde erfolgreich gesichert und in HTML konvertiert", MsgBoxStyle.Critical)
        MsgBox("In der CP-Sammlerliste müssen unter >Datei< die >CP nach Einreichung auf Null< und die Listen-Nr wieder auf 1 gesetzt werden!", MsgBoxStyle.Critical)
        BtmListSich.Focus()
    End Sub

    Public Sub DieMeldeListeInHTMLKonvertieren()        'das Cp-ie Meldeliste (5 Spalten) direkt in RTBMeldeListe schreiben
        Dim kontz As Integer
        Dim txComp, Finlie As String
        Dim sw As StreamWriter         'Textwriter zuAbschluss für HTML-Datei erstellen
        RTBMeldeListe.Text = "<Head><Body>"
        RTBMeldeListe.Text += "<h2> Clubpunkte-Einreichung </h2>"
        RTBMeldeListe.Text += "<h2>" & lblClubNam.Text & "&nbsp &nbsp Clubnummer:   " & lblClubNum.Text & "</h2>"
        RTBMeldeListe.Text += "<h2>Einreichungszeitraum:  " & TBMeldeZR.Text & "</h2>"
        RTBMeldeListe.Text += "</Body></Head>"
        RTBMeldeListe.Text += "<Body>"
        RTBMeldeListe.Text += "<table border=" & Chr(34) & "1.0" & Chr(34) & " bgcolor=" & Chr(34) & "white" & Chr(34) & " width=" & Chr(34) & "420" & Chr(34) & ">"
        RTBMeldeListe.Text += "<tr style=" & Chr(34) & "font-size:12px" & Chr(34) & " font-variant=" & Chr(34) & "normal" & Chr(34) & " line-height=" & Chr(34) & "1.0" & Chr(34) & ">"
        RTBMeldeListe.Text += "<th align=" & Chr(34) & "center" & Chr(34) & "; width =" & Chr(34) & "35" & Chr(34) & "> DBV-Nr</th>"
        RTBMeldeListe.Text += "<th align=" & Chr(34) & "left" & Chr(34) & "; width =" & Chr(34) & "100" & Chr(34) & "> Name</th>"
        RTBMeldeListe.Text += "<th align=" & Chr(34) & "left" & Chr(34) & "; width =" & Chr(34) & "100" & Chr(34) & "> Vorname</th>"
        RTBMeldeListe.Text += "<th align=" & Chr(34) & "center" & Chr(34) & "; width =" & Chr(34) & "60" & Chr(34) & "> CP Ges</th>"
        RTBMeldeListe.Text += "<th align=" & Chr(34) & "center" & Chr(34) & "; width =" & Chr(34) & "60" & Chr(34) & "> Erst Mitgl</th></tr>"
        'Die Kopfspalte ist nun erstellt und die Zeilen werden folgendermaßen befüllt
        For kont = 0 To DGVMeldeListe.RowCount - 2
            RTBMeldeListe.Text += "<tr>"
            For kontz = 0 To 4
                If kontz = 1 Or kontz = 2 Then
                    txComp = DGVMeldeListe.Rows(kont).Cells(kontz).Value
                    ' Only the name columns get entities, and only for ö Ö ä Ä ü Ü é ß. Other
                    ' characters and other columns are written unchanged.
                    If InStr(txComp, ChrW(246)) Then txComp = txComp.Replace(ChrW(246), "&ouml;")      'ö-Ersatz-string eintragen
                    If InStr(txComp, ChrW(214)) Then txComp = txComp.Replace(ChrW(214), "&Ouml;")      'Ö-Ersatz-string eintragen
                    If InStr(txComp, ChrW(228)) Then txComp = txComp.Replace(ChrW(228), "&auml;")      'ä-Ersatz-string eintragen
                    If InStr(txComp, ChrW(196)) Then txComp = txComp.Replace(ChrW(196), "&Auml;")      'Ä-Ersatz-string eintragen
                    If InStr(txComp, ChrW(252)) Then txComp = txComp.Replace(ChrW(252), "&uuml;")      'ü-Ersatz-string eintragen
                    If InStr(txComp, ChrW(220)) Then txComp = txComp.Replace(ChrW(220), "&Uuml;")      'Ü-Ersatz-string eintragen
                    If InStr(txComp, ChrW(233)) Then txComp = txComp.Replace(ChrW(233), "&eacute;")    'é-Ersatz-string eintragen
                    If InStr(txComp, ChrW(223)) Then txComp = txComp.Replace(ChrW(223), "&szlig;")     'ß-Ersatz-string eintragen
                    ' The test uses the cell, not txComp. An empty cell is written as &nbsp.
                    If DGVMeldeListe.Rows(kont).Cells(kontz).Value = Nothing Then
                        RTBMeldeListe.Text += "<td>&nbsp</td>"
                    Else
                        RTBMeldeListe.Text += "<td align=" & Chr(34) & "left" & Chr(34) & ">" & txComp & "</td>"
                    End If
                Else
                    If DGVMeldeListe.Rows(kont).Cells(kontz).Value = Nothing Then
                        RTBMeldeListe.Text += "<td>&nbsp</td>"
                    Else
                        RTBMeldeListe.Text += "<td align=" & Chr(34) & "Center" & Chr(34) & ">" & DGVMeldeListe.Rows(kont).Cells(kontz).Value & "</td>"
                    End If
                End If
            Next kontz
            RTBMeldeListe.Text += "</tr>"
        Next kont
        RTBMeldeListe.Text += "</table></Body>"
        Finlie = "Meldeliste" & TBMeldeZR.Text
        '----------------------- Datei über StreamWriter mit RTB erstellen ----------
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\DBVMeldung\" & Finlie & ".HTML", FileMode.Create, FileAccess.Write)
        sw = New StreamWriter(st)
        sw.Write(RTBMeldeListe.Text)
        sw.Close()
    End Sub

    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        'Neue Programmzeile zwecks ordnungsgemäßer Seitengröße----
        seiten = CInt(Math.Ceiling(Decimal.Divide(DGVMeldeListe.RowCount - 1, 50)))
        ' DruckZeile keeps its value across PrintPage calls, so each page continues with the next row. It
        ' is reset here before every print run.
        DruckZeile = 0
        PrintDocument1.DefaultPageSettings.Landscape = False
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        With PrintDocument1.PrinterSettings
            If seiten > 1 Then .PrintRange = Printing.PrintRange.SomePages    ' einen bestimmten Seitenbereich drucken
        End With

        ' Variablen deklarieren und einen Font (Schriftart) auswählen
        Dim Font As New Font("Arial", 12, FontStyle.Bold)
        Dim FontMeldeliste As New Font("Arial", 9, FontStyle.Bold)
        Dim FontFirmensatz As New Font("Arial", 8, FontStyle.Regular)
        Dim FontFirmenwort As New Font("Arial", 10, FontStyle.Regular)
        Dim graph As Graphics = e.Graphics
        Dim kontj As Integer = 0
        Dim XAxi, YAxi As Single

        graph.DrawString(lblClubNam.Text, Font, Brushes.Black, 50, 30)     ' Beginnschreiben des Clubnamen
        graph.DrawString("Clubnummer: " & lblClubNum.Text, Font, Brushes.Black, 50, 50)     ' Beginnschreiben der Clubnummer
        graph.DrawString("Meldezeitraum: " & TBMeldeZR.Text, Font, Brushes.Black, 50, 70)     ' Beginnschreiben des Meldezeitraum
        'Kopfspalte erstellen
        graph.DrawString("DBV     Name                  Vorname                   CP             Erst-", FontMeldeliste, Brushes.Black, 50, 98)
        graph.DrawString("Nr                                                                      Ges            Mitgl", FontMeldeliste, Brushes.Black, 50, 111)
        graph.DrawString("___________________________________________________", FontMeldeliste, Brushes.Black, 50, 112)
        YAxi = 130
        Dim kontk As Integer = 0
        Do While DruckZeile < DGVMeldeListe.RowCount - 1                                           ' Vorbereitung wegen der Meldeliste zum mehrseitigen Ausdruck

            kontk = 0                                       'Die Anzahl der Spalten soll immer bei 0 beginnen
            For kontj = 0 To 4                              'zählt die Anzahl der darzustellenden Spalten
                If kontk = 0 Then XAxi = 50
                If kontk = 1 Then XAxi = 97
                If kontk = 2 Then XAxi = 192
                If kontk = 3 Then XAxi = 308                           'YI-Achse wird nicht verschoben!
                If kontk = 4 Then XAxi = 375
                ' Values of 13 characters or more use the 8 pt font and are drawn 2 points lower.
                If Len(DGVMeldeListe.Rows(DruckZeile).Cells(kontk).Value) >= 13 Then       'kleinere Schrift bei einem Wert über 12 !
                    graph.DrawString(DGVMeldeListe.Rows(DruckZeile).Cells(kontk).Value, FontFirmensatz, Brushes.Black, XAxi, YAxi + 2)
                Else
                    graph.DrawString(DGVMeldeListe.Rows(DruckZeile).Cells(kontk).Value, FontFirmenwort, Brushes.Black, XAxi, YAxi)
                End If
                kontk = kontk + 1
            Next kontj

            YAxi = YAxi + 20                                ' Um 20 Punkte die YI-Achse verschieben!
            DruckZeile = DruckZeile + 1                                   ' Eine Zeile weiterschalten (wegen do while-schleife)

            ' A page holds 50 rows: Y starts at 130 and steps by 20, and 130 + 50 × 20 = 1130 is
            ' the first value past 1120.
            If YAxi > 1120 Then
                seiten = seiten - 1                             'Im Befehl Print wurde die Anzahl der Seiten ermittelt

                If seiten <= 0 Then
                    e.HasMorePages = Not True
                    Exit Do
                End If
                e.HasMorePages = True                       ' True = mehr Seiten drucken
                Exit Do
            End If
        Loop
        Font.Dispose()
        FontMeldeliste.Dispose()
        FontFirmensatz.Dispose()
        FontFirmenwort.Dispose()
    End Sub
End Class
