Partial Public Class frmPaarturnier
    Inherits System.Windows.Forms.Form

#Region "Turnierdaten"
    ''' <summary>
    ''' Returns the tournament-data part of the window to its defaults: all twelve boxes are
    ''' emptied, the section movement is set to Howell and duplicated boards is selected, and the
    ''' three option panels are hidden. VorhandenesTurnierLaden calls it before loading, and the
    ''' deletion of the open tournament calls it too.
    ''' </summary>
    Public Sub AlleTurnierDatenFelderLeeren()
        'alle Felder der Turnierdaten und die Optionen zurücksetzen
        For Each Feld As TextBox In {TBAnzAbt, TBAnzAbtGes, TBxFach, TBAnzTisch, TBAnzRu, TBAnzBoRu, TBFehlPaar, TBErstPaNum, TBMiTiplNS, TBMiTiPlOW, TBSprungNR, TBScrambleNR}
            Feld.Text = Nothing
        Next
        ' Setting these radio buttons fires their CheckedChanged handlers, which show or hide
        ' PanDoDu and PanMiAbt1Tex. The panels are hidden after this point so that whatever the
        ' handlers set is overridden.
        RBAbtHowell.Checked = True
        RBdupliz.Checked = True
        CheBo1RuAbt.Checked = False
        CBGetrAbt.Checked = False
        PanMiAbt1Tex.Visible = False
        PanDoDu.Visible = False
        PanTiAusw.Visible = False
    End Sub

    ''' <summary>
    ''' Builds TurKontAus from the fields that shape the score sheets; the loader of an existing
    ''' tournament copies it to TurKontEin, so a later difference shows a changed tournament.
    ''' </summary>
    Public Sub KontrollzeichenErstellen()
        ' Booleans join as True or False and an empty box adds nothing between its underscores, so
        ' a section-1-of-2 start reads like "1_2_True_False_True_False_…". TBxFach and CBGetrAbt
        ' are not part of the key, so changing either does not count as a change.
        TurKontAus = TBAnzAbt.Text & "_" & TBAnzAbtGes.Text & "_" & RBdupliz.Checked & "_" & RBDoHowell.Checked & "_" & RBAbtHowell.Checked & "_" & RBAbtMitchell.Checked & "_" & _
                     TBAnzTisch.Text & "_" & TBAnzRu.Text & "_" & TBAnzBoRu.Text & "_" & TBFehlPaar.Text & "_" & TBErstPaNum.Text & "_" & _
                     TBMiTiplNS.Text & "_" & TBMiTiPlOW.Text & "_" & TBSprungNR.Text & "_" & TBScrambleNR.Text & "_" & CheBo1RuAbt.Checked
    End Sub

    ''' <summary>
    ''' Writes Turnierdaten(section).bri in the order NurTurnierdatenAuslesen reads it (2 strings,
    ''' 4 booleans, 10 strings, 2 booleans; "leer" for an empty field), Startpaare.bri (Int32 count,
    ''' then pair number, names and both DBV IDs as strings) and the section's board
    ''' sets in Abt(section) (Mitchell, or Howell by the pair movement).
    ''' </summary>
    Public Sub Turnierdatensichern()
        ' bf selects the section file, so section 2 is written to Turnierdaten2.bri. CInt needs a
        ' number here, and BtmWeiter checks that TBAnzAbt is numeric before it calls this.
        bf = CInt(TBAnzAbt.Text)
        ' OpenOrCreate with Write access writes from the start of an existing file without
        ' truncating it.
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Turnierdaten" & bf & ".bri", IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
        Bw = New IO.BinaryWriter(st)
        ' BinaryWriter writes each string with a length prefix and each Boolean as one byte. The
        ' reader has to take them back in exactly this order and with these types.
        Bw.Write(TBAnzAbt.Text)
        Bw.Write(TBAnzAbtGes.Text)
        Bw.Write(RBdupliz.Checked)
        Bw.Write(RBDoHowell.Checked)
        Bw.Write(RBAbtHowell.Checked)
        Bw.Write(RBAbtMitchell.Checked)
        ' This order fixes the pruf3 indices used below and in TurnierdatenInDieFelder: 0 scoring
        ' factor, 1 tables, 2 rounds, 3 boards per round, 4 missing pair, 5 first pair number, 6
        ' and 7 Mitchell NS and EW, 8 jump, 9 scramble.
        For Each Feld As TextBox In {TBxFach, TBAnzTisch, TBAnzRu, TBAnzBoRu, TBFehlPaar, TBErstPaNum, TBMiTiplNS, TBMiTiPlOW, TBSprungNR, TBScrambleNR}
            pruf = Feld.Text
            ' A TextBox gives "" and never Nothing, and in VB "" = Nothing is True, so every empty
            ' box is stored as the marker "leer". TurnierdatenInDieFelder turns the marker back
            ' into an empty box.
            If pruf = Nothing Then pruf = "leer"
            Bw.Write(pruf)
        Next
        Bw.Write(CheBo1RuAbt.Checked)
        Bw.Write(CBGetrAbt.Checked)
        Bw.Close()
        'Startpaare nur sichern wenn es welche gibt, sonst nummeriert das Scoren die Paare selbst
        If DGVStartPaare.RowCount > 1 Then
            st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Startpaare.bri", IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
            Bw = New IO.BinaryWriter(st)
            ' The Int32 count comes first so that VorhandenesTurnierLaden knows how many groups of
            ' four strings to read.
            Bw.Write(DGVStartPaare.RowCount - 1)
            For i As Integer = 0 To DGVStartPaare.RowCount - 2
                For j As Integer = 0 To 3
                    ' The columns are pair number, the two names joined by " - ", and the two DBV
                    ' IDs. An empty cell becomes Nothing through CStr and is stored as "leer".
                    pruf = CStr(DGVStartPaare.Rows(i).Cells(j).Value)
                    If pruf = Nothing Then pruf = "leer"
                    Bw.Write(pruf)
                Next
            Next
            Bw.Close()
        End If
        'Boardsätze der Abteilung
        NurTurnierdatenAuslesen()
        If RBAbtMitchell.Checked Then
            MitchellBoardsGemaeßAbteilungErstellenAlle()
        Else
            'Howell: jeder Boardsatz mit den Paaren, die ihn laut Tischlauf spielen, ohne das Fehlpaar
            Tisch = PaarTischlauf.TischlaufErstellen("BS" & pruf3(1) & pruf3(2) & "1")
            ' There is one board set per round, and DGVScoreZet is cleared and refilled for each
            ' set before it is saved.
            For Bod = 1 To CInt(pruf3(2))
                DGVScoreZet.Rows.Clear()
                For i As Integer = 0 To Tisch.GetUpperBound(0)
                    ' The table-run pair numbers are shifted by the first pair number. Math.Max
                    ' turns an empty first number (read as 0) into 1. For example, first number 11
                    ' and run pair 3 give 11 + 3 - 1 = 13.
                    por1 = Tisch(i, 2) + Math.Max(CInt(pruf3(5)), 1) - 1
                    por2 = Tisch(i, 3) + Math.Max(CInt(pruf3(5)), 1) - 1
                    ' A pairing is skipped when either side is the missing pair. With missing pair
                    ' 14, a row pairing 14 against 3 in set 2 is left out of set 2.
                    If Tisch(i, 4) = Bod And por1 <> CInt(pruf3(4)) And por2 <> CInt(pruf3(4)) Then DGVScoreZet.Rows.Add(Nothing, por1, Nothing, por2, Nothing)
                Next
                BoardsaetzeGemaeßAbteilungsichern()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Fills the tournament-data fields from Turnierdaten(bf).bri; the reader's 0 for an empty
    ''' field becomes an empty field again.
    ''' </summary>
    Sub TurnierdatenInDieFelder()
        ' When Dat does not exist, the method returns and the boxes keep whatever they held
        ' before.
        NurTurnierdatenAuslesen()
        If Not Dat.Exists Then Exit Sub
        TBAnzAbt.Text = pruf1(0)
        TBAnzAbtGes.Text = pruf1(1)
        ' The radio buttons are set before the text boxes, so the start numbers that
        ' RBAbtMitchell_CheckedChanged proposes are replaced by the saved values, or by empty
        ' boxes.
        RBdupliz.Checked = pruf2(0)
        RBDoHowell.Checked = pruf2(1)
        RBAbtHowell.Checked = pruf2(2)
        RBAbtMitchell.Checked = pruf2(3)
        Dim Felder() As TextBox = {TBxFach, TBAnzTisch, TBAnzRu, TBAnzBoRu, TBFehlPaar, TBErstPaNum, TBMiTiplNS, TBMiTiPlOW, TBSprungNR, TBScrambleNR}
        For i As Integer = 0 To 9
            ' A saved "0" also comes back as an empty box, as does the reader's 0 for an empty
            ' field.
            If pruf3(i) = "leer" Or pruf3(i) = "0" Then Felder(i).Text = Nothing Else Felder(i).Text = pruf3(i)
        Next
        CheBo1RuAbt.Checked = pruf4(0)
        CBGetrAbt.Checked = pruf4(1)
    End Sub

    ''' <summary>
    ''' Loads the selected tournament in a fixed order: it clears the fields, reads section 1 and
    ''' the start list, then records the control key. From that key, BtmWeiter later detects changed
    ''' data.
    ''' </summary>
    Sub VorhandenesTurnierLaden()
        TBTurNam.Text = LiBoTurniere.SelectedItem
        TurNam = TBTurNam.Text
        AlleTurnierDatenFelderLeeren()
        DGVStartPaare.Rows.Clear()
        ' Loading always opens section 1. Further sections are reached through BtmWeiter, which
        ' raises TBAnzAbt.
        bf = 1
        TurnierdatenInDieFelder()
        Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Startpaare.bri")
        If Dat.Exists Then
            st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Startpaare.bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New IO.BinaryReader(st)
            ' The loop bound ReadInt32 - 1 is read once, before any row, and a count of 0 adds no
            ' rows. Because the grid was cleared above, the row added in pass i sits at index i.
            For i As Integer = 0 To Br.ReadInt32 - 1
                DGVStartPaare.Rows.Add(Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString)
                For j As Integer = 0 To 3
                    If DGVStartPaare.Rows(i).Cells(j).Value = "leer" Then DGVStartPaare.Rows(i).Cells(j).Value = Nothing
                Next
            Next
            Br.Close()
        End If
        ' The key is built from the freshly loaded boxes and stored as TurKontEin. TurKontNeu 0
        ' marks an existing tournament, so BtmWeiter compares the key again before saving.
        KontrollzeichenErstellen()
        TurKontEin = TurKontAus
        TurKontNeu = 0
        ' The button is visible only when a .bws file with the tournament's name exists in the
        ' Datenbank folder.
        BtmBMDatVorh.Visible = IO.File.Exists(LW & "Alles Bridge 2.0\Datenbank\" & TurNam & ".bws")
    End Sub
#End Region

#Region "Eingabe der Turnierdaten"
    ''' <summary>
    ''' Whether a tournament-data field holds a valid entry; the number of sections is checked against
    ''' the section box TBAnzAbt. Missing pair, first pair number, jump and scramble round may stay empty.
    ''' Used by the pair window and the Bridgemate pair window.
    ''' </summary>
    Shared Function TurnierdatenfeldGueltig(Feld As TextBox, TBAnzAbt As TextBox) As Boolean
        ' Comparisons such as Feld.Text >= 1 convert the text to a number implicitly. AndAlso lets
        ' them run only after IsNumeric has passed, so no conversion error can occur. For example,
        ' "4" fails for TBAnzAbt, and "1" fails for TBAnzAbtGes when the section is 2.
        Select Case Feld.Name
            Case "TBAnzAbt"
                Return IsNumeric(Feld.Text) AndAlso Feld.Text >= 1 AndAlso Feld.Text <= 3
            Case "TBAnzAbtGes"
                'höchstens 3 Abteilungen, nicht weniger als die Nummer der Abteilung
                Return IsNumeric(Feld.Text) AndAlso IsNumeric(TBAnzAbt.Text) AndAlso Feld.Text >= CInt(TBAnzAbt.Text) AndAlso Feld.Text <= 3
            Case "TBxFach", "TBMiTiplNS", "TBMiTiPlOW"
                Return IsNumeric(Feld.Text)
            Case "TBAnzTisch", "TBAnzRu", "TBAnzBoRu"
                ' Zero and negative numbers are refused for tables, rounds and boards per round.
                Return IsNumeric(Feld.Text) AndAlso Feld.Text > 0
            Case Else
                ' This branch covers TBFehlPaar, TBErstPaNum, TBSprungNR and TBScrambleNR, which
                ' may be empty or numeric.
                Return Feld.Text = Nothing OrElse IsNumeric(Feld.Text)
        End Select
    End Function

    ''' <summary>
    ''' Enter in a tournament-data field: a valid entry goes on to the next field, an invalid one is
    ''' emptied and keeps the focus.
    ''' </summary>
    Private Sub Turnierdatenfeld_KeyDown(sender As Object, e As KeyEventArgs) Handles TBAnzAbt.KeyDown, TBAnzAbtGes.KeyDown, TBxFach.KeyDown, TBAnzTisch.KeyDown, TBAnzRu.KeyDown, TBAnzBoRu.KeyDown, _
            TBFehlPaar.KeyDown, TBErstPaNum.KeyDown, TBMiTiplNS.KeyDown, TBMiTiPlOW.KeyDown, TBSprungNR.KeyDown, TBScrambleNR.KeyDown
        ' All other keys are left to the TextBox.
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim Feld As TextBox = sender
        If Not TurnierdatenfeldGueltig(Feld, TBAnzAbt) Then
            Feld.Text = Nothing
            Feld.Focus()
            Exit Sub
        End If
        ' Enter moves through section, total, factor, tables, rounds, boards and missing pair.
        ' Next comes the first pair number when it is visible, then for Mitchell the NS, EW, jump
        ' and scramble boxes, and finally BtmWeiter. Under Howell, the Mitchell boxes are skipped.
        Select Case Feld.Name
            Case "TBAnzAbt"
                TBAnzAbtGes.Focus()
            Case "TBAnzAbtGes"
                ' The text has been validated as numeric, so > 1 compares numbers. PanDoDu is
                ' shown only for section Howell with more than one section.
                PanDoDu.Visible = RBAbtHowell.Checked And TBAnzAbtGes.Text > 1
                lblErstePNr.Visible = TBAnzAbtGes.Text > 1 And RBdupliz.Checked
                TBErstPaNum.Visible = lblErstePNr.Visible
                TBxFach.Focus()
            Case "TBxFach"
                TBAnzTisch.Focus()
            Case "TBAnzTisch"
                'passen Startpaare und Tischzahl in einer Abteilung nicht zusammen, wird gefragt
                If DGVStartPaare.RowCount > 1 And TBAnzAbtGes.Text = "1" And DGVStartPaare.RowCount - 1 <> TBAnzTisch.Text * 2 Then
                    PanTiAusw.Visible = True
                    BtmPanok.Focus()
                Else
                    TBAnzRu.Focus()
                End If
            Case "TBAnzRu"
                TBAnzBoRu.Focus()
            Case "TBAnzBoRu"
                TBFehlPaar.Focus()
            Case "TBMiTiplNS"
                TBMiTiPlOW.Focus()
            Case "TBMiTiPlOW"
                TBSprungNR.Focus()
            Case "TBSprungNR"
                TBScrambleNR.Focus()
            Case Else
                ' TBErstPaNum and TBScrambleNR, the two Else fields that are not TBFehlPaar, go to
                ' TBMiTiplNS under Mitchell unless the field is TBScrambleNR. TBScrambleNR always
                ' goes to BtmWeiter.
                If Feld Is TBFehlPaar And TBErstPaNum.Visible Then
                    TBErstPaNum.Focus()
                ElseIf Feld IsNot TBScrambleNR And RBAbtMitchell.Checked Then
                    TBMiTiplNS.Focus()
                Else
                    BtmWeiter.Focus()
                End If
        End Select
    End Sub

    Private Sub RBAbtHowell_CheckedChanged(sender As Object, e As EventArgs) Handles RBAbtHowell.CheckedChanged
        ' This also runs when Howell is unchecked, which hides the panel. An empty total or a
        ' total of 1 keeps it hidden.
        PanDoDu.Visible = RBAbtHowell.Checked And TBAnzAbtGes.Text <> Nothing And TBAnzAbtGes.Text <> "1"
    End Sub

    Private Sub RBAbtMitchell_CheckedChanged(sender As Object, e As EventArgs) Handles RBAbtMitchell.CheckedChanged
        PanMiAbt1Tex.Visible = RBAbtMitchell.Checked
        'NS beginnt mit der ersten Paar-Nr., OW mit der ersten Nummer hinter den NS-Paaren
        If RBAbtMitchell.Checked And TBMiTiplNS.Text = Nothing And IsNumeric(TBAnzTisch.Text) Then
            ' For example, first pair number 21 and 8 tables give NS 21 and EW 29. Without a first
            ' number, they give NS 1 and EW 9. Boxes that already hold values are left alone.
            If IsNumeric(TBErstPaNum.Text) Then TBMiTiplNS.Text = TBErstPaNum.Text Else TBMiTiplNS.Text = 1
            TBMiTiPlOW.Text = CInt(TBMiTiplNS.Text) + CInt(TBAnzTisch.Text)
        End If
    End Sub

    Private Sub RBdupliz_CheckedChanged(sender As Object, e As EventArgs) Handles RBdupliz.CheckedChanged
        'duplizierte Boards: jede Abteilung hat ihre eigene erste Paar-Nr.
        lblErstePNr.Visible = RBdupliz.Checked
        TBErstPaNum.Visible = RBdupliz.Checked
    End Sub

    ''' <summary>
    ''' Each of the four choices in PanTiAusw sends focus to the box the user must fix. If none of
    ''' them is checked, the panel only closes.
    ''' </summary>
    Private Sub BtmPanok_Click(sender As Object, e As EventArgs) Handles BtmPanok.Click
        PanTiAusw.Visible = False
        If RBFePa.Checked Then
            TBAnzRu.Focus()
        ElseIf RBTiZahl.Checked Then
            TBAnzTisch.Text = Nothing
            TBAnzTisch.Focus()
        ElseIf RBPaarEing.Checked Then
            ' The pair-entry mode is switched first, so FocusFürRBStellung can set focus according
            ' to that mode.
            RBPNrMitNam.Checked = True
            Call FocusFürRBStellung()
        ElseIf RBMehrAbt.Checked Then
            TBAnzAbtGes.Text = Nothing
            TBAnzAbtGes.Focus()
        End If
    End Sub

    Private Sub BtmTurDatEing_Click(sender As Object, e As EventArgs) Handles BtmTurDatEing.Click
        If TBTurNam.Text = Nothing Then
            MsgBox("Es ist kein Turniername vorhanden", MsgBoxStyle.Critical)
            TBTurNam.Focus()
            Exit Sub
        End If
        'nach den Turnierdaten geht es weiter zur Scoreeingabe oder zu Bridgemate
        BtmBridgemate.Visible = True
        'Vorschlag für eine Abteilung: Tische aus der Zahl der Startpaare
        If TBAnzAbt.Text = Nothing Then TBAnzAbt.Text = 1
        If TBAnzAbtGes.Text = Nothing Then TBAnzAbtGes.Text = 1
        ' For example, 19 pairs (RowCount 20) give Ceiling(9.5) = 10 tables.
        If TBAnzTisch.Text = Nothing And DGVStartPaare.RowCount > 1 Then TBAnzTisch.Text = CInt(Math.Ceiling((DGVStartPaare.RowCount - 1) / 2))
        TBAnzAbt.Focus()
    End Sub

    Private Sub BtmWeiter_Click(sender As Object, e As EventArgs) Handles BtmWeiter.Click
        If TBTurNam.Text = Nothing Then
            MsgBox("Es ist kein Turnier vorhanden", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Only numeric content is checked here. The ranges are enforced when Enter is pressed in
        ' each box.
        For Each Feld As TextBox In {TBAnzAbt, TBAnzAbtGes, TBxFach, TBAnzTisch, TBAnzRu, TBAnzBoRu}
            If Not IsNumeric(Feld.Text) Then
                MsgBox("Die Turnierdaten sind unvollständig", MsgBoxStyle.Critical)
                Feld.Focus()
                Exit Sub
            End If
        Next
        ' This check is skipped for a new tournament (TurKontEin empty) and for a next round
        ' (TurKontNeu 1), because neither has older boards to lose.
        If TurKontNeu <> 1 And TurKontEin <> Nothing Then
            'vorhandenes Turnier: geänderte Turnierdaten machen vorhandene Boards ungültig
            KontrollzeichenErstellen()
            If TurKontEin <> TurKontAus Then
                antwort = MsgBox("Es wurden Turnierdaten geändert!" & vbLf & "Eventuell vorhandene Ergebnisse gehen verloren!" & vbNewLine & vbLf & "Trotzdem weiter?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical)
                If antwort = MsgBoxResult.No Then
                    TBAnzAbt.Focus()
                    Exit Sub
                End If
                ' Every file starting with "Board" in the tournament folder is removed. Only the
                ' Abt folder of the current section is removed, recursively with its contents.
                For Each Datei As IO.FileInfo In New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text).GetFiles("Board*")
                    IO.File.Delete(Datei.FullName)
                Next
                'auch der Ordner der Abteilung mit den alten Boards, Turnierdatensichern legt ihn neu an
                For Each Ordner As IO.DirectoryInfo In New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text).GetDirectories("Abt" & TBAnzAbt.Text)
                    Ordner.Delete(True)
                Next
            End If
        End If
        Turnierdatensichern()
        'weitere Abteilungen zuerst eingeben
        If CInt(TBAnzAbt.Text) < CInt(TBAnzAbtGes.Text) Then
            MsgBox("Bitte jetzt die Turnierdaten der Abteilung " & CInt(TBAnzAbt.Text) + 1 & " eingeben", MsgBoxStyle.Information)
            TBAnzAbt.Text = CInt(TBAnzAbt.Text) + 1
            TBAnzTisch.Focus()
            Exit Sub
        End If
        StaPa = 0
        frmScoren.Show()
        'frmScoren und frmSonderpunkte lesen die Felder dieses Fensters: verstecken, nicht schließen
        Me.Hide()
    End Sub
#End Region

#Region "Startliste"
    ''' <summary>
    ''' The typed name is matched against the member grid by its space-separated parts. Two parts
    ''' are compared with cells 1 and 2. Three parts are compared with cells 1, 3 and 2, in that
    ''' order. The DBV ID comes from cell 4 of the first matching row.
    ''' </summary>
    Private Sub CBNam2_Leave(sender As Object, e As EventArgs) Handles CBNam2.Leave
        Dim Namstr() As String
        If CBNam2.Text = Nothing Then Exit Sub
        'Muster_Frau aus der Liste wird zu Frau Muster
        If InStr(CBNam2.Text, "_") <> 0 Then
            ' Only the first two underscore parts are used, so "A_B_C" becomes "B A".
            Namstr = Split(CBNam2.Text, "_")
            CBNam2.Text = Namstr(1) + " " + Namstr(0)
        End If
        Namstr = Split(CBNam2.Text, " ")
        ' Resetting the ID keeps an earlier pair's ID from surviving a failed match.
        DBVID2 = Nothing
        For j As Integer = 0 To DGVTurMGlied.RowCount - 2
            If (Namstr.Count = 3 AndAlso Namstr(0) = DGVTurMGlied.Rows(j).Cells(1).Value AndAlso Namstr(1) = DGVTurMGlied.Rows(j).Cells(3).Value AndAlso Namstr(2) = DGVTurMGlied.Rows(j).Cells(2).Value) Or _
               (Namstr.Count = 2 AndAlso Namstr(0) = DGVTurMGlied.Rows(j).Cells(1).Value AndAlso Namstr(1) = DGVTurMGlied.Rows(j).Cells(2).Value) Then
                DBVID2 = DGVTurMGlied.Rows(j).Cells(4).Value
                Exit For
            End If
        Next
        ' Without a member match, the pair is not added. The red button points to the guest entry.
        If DBVID2 = Nothing Then
            MsgBox("Bitte übernehmen Sie den Namen mit der Taste >Einen Gast aufnehmen< ")
            BtmGastAuf.BackColor = Color.Red
            Exit Sub
        End If
        ' Prüfe ob DBVID bereits vorhanden
        If DBVID2 <> "XXXXX" And DBVID2 <> "xxxxx" Then
            For k As Integer = 0 To DGVStartPaare.RowCount - 2
                If DGVStartPaare.Rows(k).Cells(2).Value = DBVID2 Or DGVStartPaare.Rows(k).Cells(3).Value = DBVID2 Or DBVID1 = DBVID2 Then
                    MsgBox("Der Name und die DBV ID sind in Paar-Nr " & CStr(DGVStartPaare.Rows(k).Cells(0).Value) & " vorhanden!", MsgBoxStyle.Critical)
                    CBNam2.Focus()
                    Exit Sub
                End If
            Next
        End If
        Call PaarInDieStartliste()
    End Sub

    ''' <summary>
    ''' Adds the entered pair to the start list (names joined with " - ") and empties the entry
    ''' fields for the next pair.
    ''' </summary>
    Sub PaarInDieStartliste()
        ' Or evaluates both sides. If either name is empty, nothing is added and the fields are
        ' kept.
        If CBNam1.Text = Nothing Or CBNam2.Text = Nothing Then Exit Sub
        ' The " - " separator is what Btmaender_Click and PrintDocument2 split on.
        DGVStartPaare.Rows.Add(TBPaarNr.Text, CBNam1.Text & " - " & CBNam2.Text, DBVID1, DBVID2)
        ' The number just used is kept in pruf after the box is emptied.
        pruf = TBPaarNr.Text
        TBPaarNr.Text = Nothing
        CBNam1.Text = Nothing
        CBNam2.Text = Nothing
        DBVID1 = Nothing
        DBVID2 = Nothing
        BtmGastAuf.BackColor = Color.DarkSlateGray
        Call FocusFürRBStellung()
    End Sub

    Private Sub BtmGastAuf_Click(sender As Object, e As EventArgs) Handles BtmGastAuf.Click
        'die Namen werden so übernommen wie eingegeben, ein Gast hat keine DBV ID
        If CBNam1.Text = Nothing Or CBNam2.Text = Nothing Then
            MsgBox("Bitte beide Namen des Paares eingeben", MsgBoxStyle.Critical)
            If CBNam1.Text = Nothing Then CBNam1.Focus() Else CBNam2.Focus()
            Exit Sub
        End If
        ' After a failed member match DBVID2 is Nothing, so a guest pair is stored with an empty
        ' second ID, which is saved as "leer".
        Call PaarInDieStartliste()
    End Sub

    Private Sub Btmaender_Click(sender As Object, e As EventArgs) Handles Btmaender.Click
        'die markierte Zeile zurück in die Eingabefelder, nach der Eingabe wird sie neu aufgenommen
        If DGVStartPaare.CurrentRow Is Nothing OrElse DGVStartPaare.CurrentRow.IsNewRow Then Exit Sub
        ' Appending " - " makes Split return at least two parts, so Namen(1) exists even for an
        ' empty cell or one without a separator. "A - B" gives {"A", "B", ""}.
        Dim Namen() As String = Split(DGVStartPaare.CurrentRow.Cells(1).Value & " - ", " - ")
        TBPaarNr.Text = DGVStartPaare.CurrentRow.Cells(0).Value
        DBVID1 = DGVStartPaare.CurrentRow.Cells(2).Value
        DBVID2 = DGVStartPaare.CurrentRow.Cells(3).Value
        ' The row is removed now and added again by PaarInDieStartliste when entry finishes, so
        ' the changed pair moves to the end of the list.
        DGVStartPaare.Rows.Remove(DGVStartPaare.CurrentRow)
        CBNam1.Text = Namen(0)
        CBNam2.Text = Namen(1)
        CBNam1.Focus()
    End Sub

    Private Sub BtmLoeschen_Click(sender As Object, e As EventArgs) Handles BtmLoeschen.Click
        ' The guard excludes the grid's new-entry row, which cannot be removed.
        If DGVStartPaare.CurrentRow Is Nothing OrElse DGVStartPaare.CurrentRow.IsNewRow Then Exit Sub
        DGVStartPaare.Rows.Remove(DGVStartPaare.CurrentRow)
    End Sub
#End Region

#Region "Turniere"
    ''' <summary>
    ''' Fills a list box with the pair tournaments (folders starting with "Paar") in a folder and
    ''' shows it; False when there are none.
    ''' </summary>
    Function TurniereAuflisten(ByVal LiBo As ListBox, ByVal Ordner As String) As Boolean
        ' Clears and fills the given list box, sizes it and shows it. The load, delete and
        ' copy-from-stick menus all use it with their own list boxes.
        LiBo.Items.Clear()
        Diro = New IO.DirectoryInfo(Ordner)
        If Diro.Exists Then
            For Each Unterordner As IO.DirectoryInfo In Diro.GetDirectories("Paar*")
                LiBo.Items.Add(Unterordner.Name)
            Next
        End If
        If LiBo.Items.Count < 1 Then
            MsgBox("Es sind keine Turniere vorhanden!", MsgBoxStyle.Critical)
            LiBo.Visible = False
            Return False
        End If
        ' The height is 22 pixels per entry, kept between 120 and 680. For example, 3 entries give
        ' 66, raised to 120, and 40 entries give 880, cut to 680.
        LiBo.Height = LiBo.Items.Count * 22
        If LiBo.Height <= 120 Then LiBo.Height = 120
        If LiBo.Height > 680 Then LiBo.Height = 680
        LiBo.Width = 250
        LiBo.Visible = True
        LiBo.BringToFront()
        Return True
    End Function

    Private Sub VorhandenesTurnierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VorhandenesTurnierToolStripMenuItem.Click
        ' Only one tournament can be open at a time, so loading requires the current one to be
        ' closed first.
        If TBTurNam.Text <> Nothing Then
            MsgBox("Es ist ein Turnier in Arbeit" & ControlChars.CrLf & ControlChars.Lf & "Bitte das vorhandene Turnier über >Datei< mit >Seite schließen< beenden", MsgBoxStyle.Critical)
            Exit Sub
        End If
        TurniereAuflisten(LiBoTurniere, LW & "Alles Bridge 2.0\Turnier")
    End Sub

    Private Sub LiBoTurniere_Click(sender As Object, e As EventArgs) Handles LiBoTurniere.Click
        ' SelectedIndex is -1 when the click hits no entry.
        If LiBoTurniere.SelectedIndex < 0 Then Exit Sub
        LiBoTurniere.Visible = False
        VorhandenesTurnierLaden()
        TBAnzAbt.Focus()
    End Sub

    Private Sub EinTurnierKomplettLöschenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EinTurnierKomplettLöschenToolStripMenuItem.Click
        TurniereAuflisten(LiBoLöOrdner, LW & "Alles Bridge 2.0\Turnier")
    End Sub

    Private Sub LiBoLöOrdner_Click(sender As Object, e As EventArgs) Handles LiBoLöOrdner.Click
        If LiBoLöOrdner.SelectedIndex < 0 Then Exit Sub
        LiBoLöOrdner.Visible = False
        antwort = MsgBox("Soll das Turnier " & LiBoLöOrdner.SelectedItem & " mit allen Daten wirklich gelöscht werden?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical)
        If antwort = MsgBoxResult.Yes Then
            ' The folder is deleted with all its section folders and files, and then the matching
            ' .bws file in Datenbank.
            IO.Directory.Delete(LW & "Alles Bridge 2.0\Turnier\" & LiBoLöOrdner.SelectedItem, True)
            If IO.File.Exists(LW & "Alles Bridge 2.0\Datenbank\" & LiBoLöOrdner.SelectedItem & ".bws") Then IO.File.Delete(LW & "Alles Bridge 2.0\Datenbank\" & LiBoLöOrdner.SelectedItem & ".bws")
            ' If the deleted tournament is the open one, its fields are cleared and TurKontEin is
            ' emptied, so BtmWeiter no longer compares against deleted data.
            If TBTurNam.Text = LiBoLöOrdner.SelectedItem Then
                AllePaarEingabefelderleeren()
                AlleTurnierDatenFelderLeeren()
                TurNam = Nothing
                TurKontEin = Nothing
            End If
        End If
    End Sub

    ''' <summary>The first ready stick drive, tried in the order I:, H:, G:, F:, E:; Nothing if none.</summary>
    Function StickLaufwerk() As String
        For Each Buchstabe As String In {"I", "H", "G", "F", "E"}
            ' IsReady is False for a letter with no drive or no medium. Any ready drive among
            ' these letters counts.
            If New IO.DriveInfo(Buchstabe & ":\").IsReady Then Return Buchstabe & ":\"
        Next
        Return Nothing
    End Function

    Private Sub EinTurnierVomStickÜbernehmenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EinTurnierVomStickÜbernehmenToolStripMenuItem.Click
        If StickLaufwerk() = Nothing Then
            MsgBox("Es ist kein Stick vorhanden", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The drive is looked up a second time, and only the Paar* folders in the drive root are
        ' listed.
        TurniereAuflisten(LiBoKopieTur, StickLaufwerk())
    End Sub

    Private Sub LiBoKopieTur_Click(sender As Object, e As EventArgs) Handles LiBoKopieTur.Click
        If LiBoKopieTur.SelectedIndex < 0 Then Exit Sub
        LiBoKopieTur.Visible = False
        Dim Ziel As String = LW & "Alles Bridge 2.0\Turnier\" & LiBoKopieTur.SelectedItem
        IO.Directory.CreateDirectory(Ziel)
        ' Only the files directly inside the chosen folder are copied, and files with the same
        ' name are overwritten.
        For Each Datei As IO.FileInfo In New IO.DirectoryInfo(StickLaufwerk() & LiBoKopieTur.SelectedItem).GetFiles
            IO.File.Copy(Datei.FullName, Ziel & "\" & Datei.Name, True)
        Next
        MsgBox("Das Turnier " & LiBoKopieTur.SelectedItem & " wurde übernommen", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub NächsterDurchgangToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NächsterDurchgangToolStripMenuItem1.Click
        'aus "... 1.DG" wird "... 2.DG", Startliste und Turnierdaten bleiben
        If TBTurNam.Text = Nothing Then
            MsgBox("Bitte zuerst das Turnier des vorigen Durchgangs über >Vorhandenes Turnier< öffnen", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Only names ending in " 1.DG" or " 2.DG" can move on, so at most 3.DG is reached.
        If Not TBTurNam.Text.EndsWith(" 1.DG") And Not TBTurNam.Text.EndsWith(" 2.DG") Then
            MsgBox("Das Turnier hat keinen weiteren Durchgang (max. 3 Durchgänge)", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' For "Paar X 1.DG" (11 characters), position 8 holds "1" and DG becomes 2. The first 7
        ' characters, "Paar X ", are kept, giving "Paar X 2.DG".
        Dim DG As Integer = CInt(Mid(TBTurNam.Text, Len(TBTurNam.Text) - 3, 1)) + 1
        TBTurNam.Text = Mid(TBTurNam.Text, 1, Len(TBTurNam.Text) - 4) & DG & ".DG"
        TurNam = TBTurNam.Text
        IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
        ' TurKontNeu 1 makes BtmWeiter skip the change check. The start list and data boxes are
        ' left unchanged for the new round's folder.
        TurKontNeu = 1
        TBAnzAbt.Focus()
    End Sub

    Private Sub LaufkartenErstellenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LaufkartenErstellenToolStripMenuItem.Click
        frmLaufkartenPaar.Show()
    End Sub
#End Region

#Region "Drucken"
    Private Sub StartlisteDruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartlisteDruckenToolStripMenuItem.Click
        ' A RowCount below 2 means only the new-entry row is present.
        If DGVStartPaare.RowCount < 2 Then
            MsgBox("Es ist keine Startliste vorhanden", MsgBoxStyle.Critical)
            Exit Sub
        End If
        'Startliste nach Paar-Nr., Spielerliste nach Namen und, wenn eingegeben, die Turnierdaten
        kontr = 0
        PrintDocument1.Print()
        cdru = 0
        PrintDocument2.Print()
        If IsNumeric(TBAnzTisch.Text) Then
            ddru = 0
            PrintDocument3.Print()
        End If
    End Sub

    ''' <summary>
    ''' Prints club name and title, then the rows from index Nr on in the given columns; Nr moves
    ''' on, and HasMorePages is set while rows are left.
    ''' </summary>
    Sub ListeDrucken(ByVal e As Printing.PrintPageEventArgs, ByVal Titel As String, ByVal Zeilen As List(Of String()), ByVal Spalten() As Single, ByRef Nr As Integer)
        ' Each page reads the club name from the first string of Einstellungen.bri, then draws the
        ' rows of Zeilen starting at Nr.
        Dim font12 As New Font("Arial", 11, FontStyle.Regular)
        Dim fontHead As New Font("Arial", 14, FontStyle.Bold)
        Dim y As Single = 100
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Einstellungen.bri", IO.FileMode.Open, IO.FileAccess.Read)
        Br = New IO.BinaryReader(st)
        Clubname = Br.ReadString()
        Br.Close()
        e.Graphics.DrawString(Clubname, fontHead, Brushes.Black, 60, 30)
        e.Graphics.DrawString(Titel, fontHead, Brushes.Black, 60, 55)
        ' The first row is drawn at y = 100, and each row adds 24. After the 41st row y reaches
        ' 1084, which is past 1060, so a page holds 41 rows.
        Do While Nr < Zeilen.Count
            For i As Integer = 0 To Zeilen(Nr).Length - 1
                e.Graphics.DrawString(Zeilen(Nr)(i), font12, Brushes.Black, Spalten(i), y)
            Next
            y += 24
            Nr += 1
            ' A new page is requested only when rows remain, so a list that ends exactly at the
            ' page bottom adds no empty page.
            If y > 1060 And Nr < Zeilen.Count Then
                e.HasMorePages = True
                Exit Sub
            End If
        Loop
        e.HasMorePages = False
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The header is element 0 of the list, so it appears only on the first page. The list is
        ' rebuilt on every page in the same order, which keeps Nr valid.
        Dim Zeilen As New List(Of String()) From {New String() {"P-Nr", "Paarnamen", "ID 1", "ID 2"}}
        For i As Integer = 0 To DGVStartPaare.RowCount - 2
            Zeilen.Add({CStr(DGVStartPaare.Rows(i).Cells(0).Value), CStr(DGVStartPaare.Rows(i).Cells(1).Value), CStr(DGVStartPaare.Rows(i).Cells(2).Value), CStr(DGVStartPaare.Rows(i).Cells(3).Value)})
        Next
        ListeDrucken(e, "Startliste:  " & TBTurNam.Text, Zeilen, {60, 110, 470, 540}, kontr)
    End Sub

    Private Sub PrintDocument2_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        'jeder Spieler mit seiner Paar-Nr., nach Namen sortiert
        Dim Spieler As New List(Of String())
        For i As Integer = 0 To DGVStartPaare.RowCount - 2
            For Each Name As String In Split(CStr(DGVStartPaare.Rows(i).Cells(1).Value), " - ")
                Spieler.Add({Name, CStr(DGVStartPaare.Rows(i).Cells(0).Value)})
            Next
        Next
        Dim Zeilen As New List(Of String()) From {New String() {"Name", "P-Nr"}}
        ' The sort key is the text after the first space, so "A Muster" sorts as "Muster". A name
        ' without a space sorts by the whole name. The header row is added before sorting so it
        ' stays on top.
        Zeilen.AddRange(Spieler.OrderBy(Function(z) Mid(z(0), InStr(z(0), " ") + 1)))
        ListeDrucken(e, "Spielerliste:  " & TBTurNam.Text, Zeilen, {60, 400}, cdru)
    End Sub

    Private Sub PrintDocument3_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        ' These seven fixed rows fit on one page. The movement shows Howell only when section
        ' Howell is checked, and Mitchell otherwise.
        Dim Zeilen As New List(Of String()) From {
            New String() {"Abteilung", TBAnzAbt.Text & " von " & TBAnzAbtGes.Text},
            New String() {"Movement", If(RBAbtHowell.Checked, "Howell", "Mitchell")},
            New String() {"Wertung", TBxFach.Text & "-fach"},
            New String() {"Anzahl Tische", TBAnzTisch.Text},
            New String() {"Anzahl Runden", TBAnzRu.Text},
            New String() {"Anzahl Boards pro Runde", TBAnzBoRu.Text},
            New String() {"Fehlendes Paar", TBFehlPaar.Text}}
        ListeDrucken(e, "Turnierdaten:  " & TBTurNam.Text, Zeilen, {60, 300}, ddru)
    End Sub
#End Region

End Class
