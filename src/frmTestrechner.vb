' A bridge score calculator form: the user types a board number, declarer, contract and result
' into a chain of text boxes, each Enter moving focus onward. The result box validates the entry,
' copies the inputs into form-level fields, has DasErgebnisAuswerten compute the score into ScNS,
' appends a five-column row to DGVScorerechner and rewrites the whole grid to Rechner.bri. On load
' the same file is read back into the grid, so the file format in DieRechnertabelleSichern and
' frmTestrechner_Load must stay in step.
Imports System.IO

Public Class frmTestrechner
    Public LW As String
    ''' <summary>
    ''' Shared stream, reader and writer for Rechner.bri; closing the reader or writer also closes
    ''' the underlying FileStream.
    ''' </summary>
    Public st As FileStream
    Public Br As BinaryReader
    Public Bw As BinaryWriter
    Public Diro As DirectoryInfo
    Public Dat As FileInfo
    ''' <summary>
    ''' Scratch string reused for each cell during load and save, and briefly in the scoring
    ''' routine.
    ''' </summary>
    Dim pruf As String
    ''' <summary>
    ''' erg (declarer), erge (contract) and erge1 (result) must be set before DasErgebnisAuswerten
    ''' runs, which reads only these fields and bbx.
    ''' </summary>
    Dim erg As String
    Dim erg1 As String
    Dim erge As String
    Dim erge1 As String
    ''' <summary>
    ''' Output of DasErgebnisAuswerten: the score text written into the fifth grid column, prefixed
    ''' "   - " when it counts against North/South.
    ''' </summary>
    Dim ScNS As String
    Dim SichBo As String
    Dim Nrx As Integer
    ''' <summary>
    ''' Board number typed by the user; copied into Nrx at the start of the scoring routine.
    ''' </summary>
    Dim bbx As Integer
    Dim antwort As MsgBoxResult

    ''' <summary>
    ''' Closes only this form, unlike the other menu item.
    ''' </summary>
    Private Sub SeiteSchließenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SeiteSchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, without raising the form's closing events.
    ''' </summary>
    Private Sub ProgrammBeendenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Creates the folder if needed, then rebuilds the grid from the file: an Int32 row count
    ''' followed by five length-prefixed strings per row.
    ''' </summary>
    Private Sub frmTestrechner_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Z As Integer
        Diro = New DirectoryInfo("C:\Alles Bridge 2.0\Testrechner") 'hier erzeuge ich einen neuen Ordner
        If Diro.Exists Then
        Else
            Directory.CreateDirectory("C:\Alles Bridge 2.0\Testrechner")

        End If

        Dat = New FileInfo("C:\Alles Bridge 2.0\Testrechner\Rechner.bri")
        If Dat.Exists Then
            st = New FileStream("C:\Alles Bridge 2.0\Testrechner\Rechner.bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            ' The count tells how many groups of five strings follow; if the file holds fewer,
            ' ReadString throws EndOfStreamException.
            Dim Zahl As Integer = Br.ReadInt32
            For Z = 0 To Zahl - 1
                DGVScorerechner.Rows.Add()
                For S = 0 To 4
                    pruf = Br.ReadString

                    ' "leer" is the placeholder the save routine writes for empty cells, turned
                    ' back into an empty cell here.
                    If pruf = "leer" Then
                        pruf = Nothing
                    End If

                    DGVScorerechner.Rows(Z).Cells(S).Value = pruf

                Next
            Next
            Br.Close()
        End If

        ' After the For loop Z equals the row count read (0 if there was no file), so the grid
        ' scrolls to the row after the last loaded one.
        DGVScorerechner.FirstDisplayedScrollingRowIndex = Z
        Me.TBBoNr.Focus()

    End Sub

    ''' <summary>
    ''' Accepts only N, S, E or W in either case and stores it upper-case, since the scoring
    ''' compares against upper-case letters only; an empty box is let through without an error.
    ''' </summary>
    Private Sub TBAlleinsp_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBAlleinsp.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Me.TBAlleinsp.Text = Nothing Then
            ElseIf Me.TBAlleinsp.Text = "N" Or Me.TBAlleinsp.Text = "n" Then
                Me.TBAlleinsp.Text = "N"
            ElseIf Me.TBAlleinsp.Text = "S" Or Me.TBAlleinsp.Text = "s" Then
                Me.TBAlleinsp.Text = "S"
            ElseIf Me.TBAlleinsp.Text = "E" Or Me.TBAlleinsp.Text = "e" Then
                Me.TBAlleinsp.Text = "E"
            ElseIf Me.TBAlleinsp.Text = "W" Or Me.TBAlleinsp.Text = "w" Then
                Me.TBAlleinsp.Text = "W"
            Else
                MsgBox("Fehler", MsgBoxStyle.Critical)
                Me.TBAlleinsp.Focus()
                Exit Sub
            End If
            Me.TBKontrakt.Focus()
        Else
        End If
    End Sub

    ''' <summary>
    ''' The contract text is not checked here; the scoring routine reads the level from character 1,
    ''' the strain from character 3 and x or xx from characters 5 and 6.
    ''' </summary>
    Private Sub TBKontrakt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBKontrakt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.TBErgebnis.Focus()
        Else
        End If

    End Sub

    Private Sub TBErgebnis_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBErgebnis.KeyDown
        'Soll erst das Ergebnis auswerten
        If e.KeyCode = Keys.Enter Then
            ' A result must start with =, + or - and end with a digit 1 to 6 or with =; the
            ' characters between are not checked, so "-13" passes while "+7" jumps to fehler.
            If Me.TBErgebnis.Text = Nothing Then

            ElseIf Me.TBErgebnis.Text.StartsWith("=") Or Me.TBErgebnis.Text.StartsWith("+") Or Me.TBErgebnis.Text.StartsWith("-") Then
                If Me.TBErgebnis.Text.EndsWith("1") Or Me.TBErgebnis.Text.EndsWith("2") Or Me.TBErgebnis.Text.EndsWith("3") Or Me.TBErgebnis.Text.EndsWith("4") Or Me.TBErgebnis.Text.EndsWith("5") Or Me.TBErgebnis.Text.EndsWith("6") Or Me.TBErgebnis.Text.EndsWith("=") Then
                Else
                    GoTo fehler
                End If
            Else
fehler:
                MsgBox("Fehler", MsgBoxStyle.Critical)
                Me.TBErgebnis.Focus()
                Exit Sub
            End If
            ' The board number is checked again here because the user can reach this box without
            ' pressing Enter in TBBoNr; only numeric is required here, not the 1 to 16 range.
            If Not IsNumeric(TBBoNr.Text) Then
                MsgBox("Fehler", MsgBoxStyle.Critical)
                Me.TBBoNr.Focus()
                Exit Sub
            End If
            bbx = CInt(TBBoNr.Text) ' sichert die Boardnummer in bbx
            erg = Me.TBAlleinsp.Text  'sichert den Alleinspieler in erg
            erge = Me.TBKontrakt.Text
            erge1 = Me.TBErgebnis.Text

            ' Must run after the four fields above are set and before the row is added, because
            ' the row takes ScNS as its score column.
            Call DasErgebnisAuswerten()

            'Jetzt wird das Ergebnis in die DGVScorerechner eingetragen

            DGVScorerechner.Rows.Add(Me.TBBoNr.Text, Me.TBAlleinsp.Text, Me.TBKontrakt.Text, Me.TBErgebnis.Text, ScNS)
            ' The whole grid is rewritten after every new row.
            Call DieRechnertabelleSichern()
        End If

    End Sub
    ''' <summary>
    ''' Writes the grid in the format frmTestrechner_Load reads; the count and loop stop one short
    ''' of RowCount, leaving out the grid's last row.
    ''' </summary>
    Sub DieRechnertabelleSichern()
        Dim Z As Integer
        'die DGVScorerechner (Ergebnistabelle) sichern
        Diro = New DirectoryInfo("C:\Alles Bridge 2.0\Testrechner") 'hier erzeuge ich einen neuen Ordner
        If Diro.Exists Then
        Else
            Directory.CreateDirectory("C:\Alles Bridge 2.0\Testrechner")
        End If

        'Jetzt wir die Ergebnistabelle mit der Speicherung gefüllt
        st = New FileStream("C:\Alles Bridge 2.0\Testrechner\Rechner.bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        Bw.Write(DGVScorerechner.RowCount - 1)

        For Z = 0 To DGVScorerechner.RowCount - 2 'Zeile
            For S = 0 To 4  'Spalte
                pruf = DGVScorerechner.Rows(Z).Cells(S).Value
                ' Empty cells are stored as "leer" so every row has exactly five strings and the
                ' loader keeps its place.
                If pruf = Nothing Then
                    pruf = "leer"
                Else
                End If
                Bw.Write(pruf)
            Next
        Next
        Bw.Close()
        ' Z is RowCount - 1 after the loop, the index of the last grid row.
        DGVScorerechner.FirstDisplayedScrollingRowIndex = Z
    End Sub
    
    ''' <summary>
    ''' Turns the board number, declarer, contract and result fields into a score in ScNS;
    ''' undertricks jump to gross1 (negative for North/South), made contracts end at Q1 (positive
    ''' for North/South).
    ''' </summary>
    Sub DasErgebnisAuswerten()
        Dim Z As Integer
        Dim Y As Integer
        Dim EArr As Integer
        Dim SArr As Integer

        Nrx = bbx
        'Die Testtabelle ausfüllen
        If Nrx >= 1 And Nrx <= 16 Then
            EArr = Nrx
        ElseIf Nrx >= 17 And Nrx <= 32 Then
            EArr = Nrx - 16
        ElseIf Nrx >= 33 And Nrx <= 48 Then
            EArr = Nrx - 32
        ElseIf Nrx >= 49 And Nrx <= 64 Then
            EArr = Nrx - 48
        ElseIf Nrx >= 65 And Nrx <= 80 Then
            EArr = Nrx - 64
        End If

        ' A passed-out board scores zero and skips all other evaluation.
        If erge = "PASS" Then
            ScNS = "0"
            Exit Sub
        End If

        ' Wenn erg1 50 und 100 und 300 als ganzzahliges Vielfaches erhält, dann alle Teiler 50, 100, 300 und die ganzzahligen Vielfachen bilden und umrechnen

        If InStr(erge1, "-", CompareMethod.Binary) Then   'also wenn die Rede von einem Mininterger ist

            ' Undertrick penalties on this scale: 50 per trick undoubled; doubled 100, 300, 500,
            ' then 300 more each; redoubled twice the doubled figures. Example "-4" doubled: 500 +
            ' (4 - 3) * 300 = 800.
            If (erg = "N" Or erg = "S") And (EArr = 1 Or EArr = 3 Or EArr = 6 Or EArr = 8 Or EArr = 9 Or EArr = 11 Or EArr = 14 Or EArr = 16) Then
                'Returnschlüssel im Kontrakt immer EINS erhalten
                If Mid(erge, 5, 2) = "xx" Then
                    'dabei handelt es sich um den gr. Kreis
                    If CInt(Mid(erge1, 2)) = 1 Then
                        SArr = 200
                        GoTo gross1
                    ElseIf CInt(Mid(erge1, 2)) = 2 Then
                        SArr = 600
                        GoTo gross1
                    ElseIf CInt(Mid(erge1, 2)) = 3 Then
                        SArr = 1000
                        GoTo gross1
                    ElseIf CInt(Mid(erge1, 2)) > 3 Then
                        SArr = 1000 + CInt((CDbl(Mid(erge1, 2)) - 3) * 600)
                        GoTo gross1
                    End If

                ElseIf Mid(erge, 5, 1) = "x" Then
                    If CInt(Mid(erge1, 2)) = 1 Then
                        SArr = 100
                        GoTo gross1
                    ElseIf CInt(Mid(erge1, 2)) = 2 Then
                        SArr = 300
                        GoTo gross1
                    ElseIf CInt(Mid(erge1, 2)) = 3 Then
                        SArr = 500
                        GoTo gross1
                    ElseIf CInt(Mid(erge1, 2)) > 3 Then
                        SArr = 500 + CInt((CDbl(Mid(erge1, 2)) - 3) * 300)
                        GoTo gross1
                    End If
                End If
                SArr = CInt(Mid(erge1, 2)) * 50
                GoTo gross1
            ElseIf (erg = "N" Or erg = "S") And (EArr = 2 Or EArr = 4 Or EArr = 5 Or EArr = 7 Or EArr = 10 Or EArr = 12 Or EArr = 13 Or EArr = 15) Then
                ' "xx" is tested before "x" because a redoubled contract also has x at character
                ' 5. Example "-2" doubled: 2 * 300 - 100 = 500.
                If Mid(erge, 5, 2) = "xx" Then
                    SArr = CInt(Mid(erge1, 2)) * 600 - 200
                    GoTo gross1
                ElseIf Mid(erge, 5, 1) = "x" Then
                    SArr = CInt(Mid(erge1, 2)) * 300 - 100
                    GoTo gross1
                End If
                ' Undoubled on this scale: 100 per undertrick, so "-3" gives 300.
                SArr = CInt(CDbl(Mid(erge1, 2)) * 100)
                GoTo gross1
            ElseIf (erg = "E" Or erg = "W") And (EArr = 1 Or EArr = 2 Or EArr = 5 Or EArr = 8 Or EArr = 11 Or EArr = 12 Or EArr = 14 Or EArr = 15) Then
                'Returnschlüssel im Kontrakt immer EINS erhalten
                If Mid(erge, 5, 2) = "xx" Then
                    ' Same penalty table as the North/South branch above, chosen for East/West on
                    ' their own set of boards.
                    If CInt(Mid(erge1, 2)) = 1 Then
                        SArr = 200
                        GoTo gross1
                    ElseIf CInt(Mid(erge1, 2)) = 2 Then
                        SArr = 600
                        GoTo gross1
                    ElseIf CInt(Mid(erge1, 2)) = 3 Then
                        SArr = 1000
                        GoTo gross1
                    ElseIf CInt(Mid(erge1, 2)) > 3 Then
                        SArr = 1000 + CInt((CDbl(Mid(erge1, 2)) - 3) * 600)
                        GoTo gross1
                    End If

                ElseIf Mid(erge, 5, 1) = "x" Then
                    If CInt(Mid(erge1, 2)) = 1 Then
                        SArr = 100
                        GoTo gross1
                    ElseIf CInt(Mid(erge1, 2)) = 2 Then
                        SArr = 300
                        GoTo gross1
                    ElseIf CInt(Mid(erge1, 2)) = 3 Then
                        SArr = 500
                        GoTo gross1
                    ElseIf CInt(Mid(erge1, 2)) > 3 Then
                        SArr = 500 + CInt((CDbl(Mid(erge1, 2)) - 3) * 300)
                        GoTo gross1
                    End If
                End If
                SArr = CInt(Mid(erge1, 2)) * 50
                GoTo gross1
            ElseIf (erg = "E" Or erg = "W") And (EArr = 3 Or EArr = 4 Or EArr = 6 Or EArr = 7 Or EArr = 9 Or EArr = 10 Or EArr = 13 Or EArr = 16) Then
                ' East/West on the other board set use the same per-trick formulas as North/South
                ' did above.
                If Mid(erge, 5, 2) = "xx" Then
                    SArr = CInt(Mid(erge1, 2)) * 600 - 200
                    GoTo gross1
                ElseIf Mid(erge, 5, 1) = "x" Then
                    SArr = CInt(Mid(erge1, 2)) * 300 - 100
                    GoTo gross1
                End If
                SArr = CInt(CDbl(Mid(erge1, 2)) * 100)
                GoTo gross1
            End If
        Else    'Diese wird eingesetzt, wenn kein Mininterger vorhanden ist
        End If

        'Unter dieser Voraussetzung wird das gesamte Ergebnis ermittelt!
        'Oder wenn man weiss, daß kein Mininterger vorhanden ist
        If erge1.StartsWith("=") Or erge1.StartsWith("+") Then
            ' Trick points from the level: notrump 30 per level plus 10, majors 30, minors 20; Y
            ' keeps the per-trick value for undoubled overtricks. Example "4 S": 4 * 30 = 120.
            If Mid(erge, 3, 1) = "N" Then
                SArr = CInt(CDbl(Mid(erge, 1, 1)) * 30 + 10)
                Y = 30
            ElseIf Mid(erge, 3, 1) = "S" Or Mid(erge, 3, 1) = "H" Then
                SArr = CInt(CDbl(Mid(erge, 1, 1)) * 30)
                Y = 30
            ElseIf Mid(erge, 3, 1) = "D" Or Mid(erge, 3, 1) = "C" Then
                SArr = CInt(CDbl(Mid(erge, 1, 1)) * 20)
                Y = 20
            Else 'Wenn Chelem erfolgt oder aus irgenwelchen anderen Grund 0"0 im Kontrakt erhalten ist
            End If

            ' Doubling multiplies the trick points by 2 and redoubling by 4, so "2 H x" gives 120
            ' and reaches the game branch below.
            If Mid(erge, 5, 2) = "xx" Then
                SArr = SArr * 4
            ElseIf Mid(erge, 5, 1) = "x" Then
                SArr = SArr * 2
            Else
                'nix machen
            End If

            ' Hier wird das Spielergebnis eingesetzt
            If SArr < 100 Then
                ' Partscore: plus 50 for the partscore and 50 or 100 for making doubled or
                ' redoubled. Example: 1Nx= gives 80 + 100 = 180. Doubled overtricks here are
                ' 100 or 200, twice that when the declarer is vulnerable.
                Dim vul As Boolean = AlleinspielerInGefahr(erg, EArr)
                If Mid(erge, 5, 2) = "xx" Then
                    SArr = SArr + 150
                    If Mid(erge1, 1, 1) = "=" Then
                    Else : SArr = SArr + (CInt(Mid(erge1, 2)) * If(vul, 400, 200))
                    End If
                    Y = 200
                ElseIf Mid(erge, 5, 1) = "x" Then
                    SArr = SArr + 100
                    If Mid(erge1, 1, 1) = "=" Then
                    Else : SArr = SArr + (CInt(Mid(erge1, 2)) * If(vul, 200, 100))
                    End If
                    Y = 100
                Else
                    ' Undoubled partscore: 50 bonus plus overtricks at Y. Example 2 H "+1": 60 +
                    ' 50 + 30 = 140.
                    If Mid(erge1, 1, 1) = "=" Then
                        SArr = SArr + 50
                    Else
                        SArr = SArr + 50
                        SArr = SArr + (CInt(Mid(erge1, 2)) * Y)
                    End If
                End If
                GoTo Q1
            ElseIf SArr >= 100 Then
                ' Game reached. Doubled or redoubled adds 50 or 100 and sets the overtrick value Y
                ' to 100 or 200 on this scale.
                If (erg = "N" Or erg = "S") And (EArr = 1 Or EArr = 3 Or EArr = 6 Or EArr = 8 Or EArr = 9 Or EArr = 11 Or EArr = 14 Or EArr = 16) Then
                    'Returnschlüssel im Kontrakt immer EINS erhalten
                    If Mid(erge, 5, 2) = "xx" Then
                        Y = 200 : SArr = SArr + 100
                    ElseIf Mid(erge, 5, 1) = "x" Then
                        Y = 100 : SArr = SArr + 50
                    End If
                    ' Game bonus 300 on this scale; a small slam adds 500 more and a grand slam
                    ' 1000, which skips the overtrick step at Q since no overtricks are possible
                    ' at level 7.
                    SArr = SArr + 300
                    If CDbl(Mid(erge, 1, 1)) = 6 Then
                        SArr = SArr + 500
                        GoTo Q
                    ElseIf CDbl(Mid(erge, 1, 1)) = 7 Then
                        SArr = SArr + 1000
                        GoTo Q1
                    Else : GoTo Q
                    End If

                ElseIf (erg = "E" Or erg = "W") And (EArr = 1 Or EArr = 2 Or EArr = 5 Or EArr = 8 Or EArr = 11 Or EArr = 12 Or EArr = 14 Or EArr = 15) Then
                    'Returnschlüssel im Kontrakt immer EINS erhalten
                    If Mid(erge, 5, 2) = "xx" Then
                        Y = 200 : SArr = SArr + 100
                    ElseIf Mid(erge, 5, 1) = "x" Then
                        Y = 100 : SArr = SArr + 50
                    End If
                    SArr = SArr + 300
                    If CDbl(Mid(erge, 1, 1)) = 6 Then
                        SArr = SArr + 500
                        GoTo Q
                    ElseIf CDbl(Mid(erge, 1, 1)) = 7 Then
                        SArr = SArr + 1000
                        GoTo Q1
                    Else : GoTo Q
                    End If
                ElseIf (erg = "N" Or erg = "S") And (EArr = 2 Or EArr = 4 Or EArr = 5 Or EArr = 7 Or EArr = 10 Or EArr = 12 Or EArr = 13 Or EArr = 15) Then
                    ' On this scale the game bonus is 500, the slam bonuses 750 and 1500, and
                    ' doubled or redoubled overtricks count 200 or 400.
                    pruf = Mid(erge, 5, 2)
                    If Mid(erge, 5, 2) = "xx" Then
                        Y = 400 : SArr = SArr + 100
                    ElseIf Mid(erge, 5, 1) = "x" Then
                        Y = 200 : SArr = SArr + 50
                    End If
                    SArr = SArr + 500
                    If CDbl(Mid(erge, 1, 1)) = 6 Then
                        SArr = SArr + 750
                        GoTo Q
                    ElseIf CDbl(Mid(erge, 1, 1)) = 7 Then
                        SArr = SArr + 1500
                        GoTo Q1
                    Else : GoTo Q
                    End If

                ElseIf (erg = "E" Or erg = "W") And (EArr = 3 Or EArr = 4 Or EArr = 6 Or EArr = 7 Or EArr = 9 Or EArr = 10 Or EArr = 13 Or EArr = 16) Then
                    If Mid(erge, 5, 2) = "xx" Then
                        Y = 400 : SArr = SArr + 100
                    ElseIf Mid(erge, 5, 1) = "x" Then
                        Y = 200 : SArr = SArr + 50
                    End If
                    SArr = SArr + 500
                    If CDbl(Mid(erge, 1, 1)) = 6 Then
                        SArr = SArr + 750
                        GoTo Q
                    ElseIf CDbl(Mid(erge, 1, 1)) = 7 Then
                        SArr = SArr + 1500
                        GoTo Q1
                    Else : GoTo Q
                    End If

                End If

            ElseIf SArr < 100 Then
                If Mid(erge1, 1) = "=" Then
                Else : SArr = SArr + (CInt(Mid(erge1, 2)) * Y)
                End If
                SArr = SArr + Z
                GoTo Q1
            End If
' Shared tail for games and small slams: adds overtricks at Y. Example 4 S "+1" on the 300 scale:
' 120 + 300 + 30 = 450.
Q:          'Das TricksArray wir übergeben
            SArr = SArr + Z

            ' Mid(erge1, 1) is the whole result text, so this matches only a plain "=".
            If Mid(erge1, 1) = "=" Then
            Else : SArr = SArr + (CInt(Mid(erge1, 2)) * Y)

            End If
        End If

Q1:     'hier wird das Array für den Score ausgewertet und bestimmt, ob + oder - 

        ' ScNS is a String, so the assignment converts SArr to its decimal text; East/West scores
        ' get the "   - " prefix.
        If erg = "N" Or erg = "S" Then
            ScNS = SArr
            Exit Sub
        ElseIf erg = "E" Or erg = "W" Then
            ScNS = "   - " & SArr
            Exit Sub
        End If
gross1:
        ' Undertrick scores are reversed: against North/South when they declared, for them when
        ' East/West declared.
        If erg = "N" Or erg = "S" Then
            ScNS = "   - " & SArr
        ElseIf erg = "E" Or erg = "W" Then
            ScNS = SArr
        ElseIf SArr = 0 Then
            ScNS = Nothing
        End If
    End Sub

    Private Sub TBBoNr_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TBBoNr.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Board numbers from 1 to 16 only are accepted here, although the scoring routine also
            ' folds numbers up to 80.
            If IsNumeric(TBBoNr.Text) AndAlso (CDbl(TBBoNr.Text) >= 1 And CDbl(TBBoNr.Text) <= 16) Then
                bbx = CInt(TBBoNr.Text)
                TBAlleinsp.Focus()
            Else
                MsgBox("Fehler")
                TBBoNr.Focus()
            End If
        End If

    End Sub

    Private Sub BtmLoeschen_Click(sender As System.Object, e As System.EventArgs) Handles BtmLoeschen.Click
        ' Deletes only the first selected row, and only after OK is confirmed.
        For I = 0 To DGVScorerechner.RowCount - 1

            If DGVScorerechner.Rows(I).Selected = True Then
                antwort = MsgBox(" Wirklich löschen", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel)
                If antwort = vbOK Then
                    DGVScorerechner.Rows.Remove(DGVScorerechner.Rows(I))
                    Call DieRechnertabelleSichern()
                    ' Leaving the loop right after Remove is needed because the upper bound was
                    ' fixed before the row count shrank.
                    Exit For
                End If

            End If

        Next

    End Sub
End Class
