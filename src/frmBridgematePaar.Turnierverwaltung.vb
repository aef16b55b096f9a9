Partial Public Class frmBridgematePaar
    Inherits System.Windows.Forms.Form

#Region "Menü"
    ''' <summary>
    ''' Copies the drive prefix from frmStart into LW, because every path on this form starts with
    ''' it; the fields are then reset, and the member list is loaded so that guests can be added
    ''' before the tournament goes to the Bridgemates.
    ''' </summary>
    Private Sub frmBridgematePaar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LW = frmStart.LW
        StaPa = 0
        Call AlleTurnierDatenFelderLeeren()
        Call DieMitgliederEinlesen()
    End Sub

    ''' <summary>
    ''' Closes only this form; the program keeps running.
    ''' </summary>
    Private Sub SeiteSchließenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SeiteSchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ProgrammBeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Both the label and the help menu item toggle the same label, so a click on the visible label
    ''' also hides it again.
    ''' </summary>
    Private Sub lblHilfe_Click(sender As Object, e As EventArgs) Handles lblHilfe.Click, HilfeToolStripMenuItem.Click
        If lblHilfe.Visible = False Then
            lblHilfe.Visible = True
            lblHilfe.BringToFront()
        Else
            lblHilfe.Visible = False
        End If
    End Sub

    Private Sub NeuturnierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NeuturnierToolStripMenuItem.Click
        ' For strings, Nothing equals "", so any non-empty name counts as a tournament still in
        ' progress.
        If TBTurNam.Text <> Nothing Then
            MsgBox("Es ist ein Turnier in Arbeit" & ControlChars.CrLf & ControlChars.Lf & "Bitte das vorhandene Turnier über >Datei< mit >Seite schließen< beenden", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' DayOfWeek.ToString gives the English day name, so its first two letters are Su, Mo, Tu,
        ' We, Th, Fr or Sa; Mo, Fr and Sa already match the German abbreviations, and the four
        ' lines below map the rest.
        Dim heute As String = Mid(Today.DayOfWeek.ToString(), 1, 2)
        If heute = "Su" Then heute = "So"
        If heute = "Tu" Then heute = "Di"
        If heute = "We" Then heute = "Mi"
        If heute = "Th" Then heute = "Do"
        ' Date.Today is turned into text with the current culture; with a short date such as
        ' 10.12.2026 the parts are day, month and year, and the name becomes "Paar 2026.12.10. -
        ' Do". A format without dots leaves too few parts for Datum(1) and Datum(2).
        Dim Datum As String() = Split(Date.Today, ".")
        TBTurNam.Text = "Paar " & Datum(2) & "." & Datum(1) & "." & Datum(0) & ". - " & heute
        TurNam = TBTurNam.Text
        ' Diro is a shared field that other methods also overwrite; here it only checks whether a
        ' folder of the same name already exists.
        Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
        If Diro.Exists Then
            antwort = MsgBox("Der Turniername ist vorhanden, alle eventuell vorhandenen Turnierdaten werden gelöscht" & ControlChars.CrLf & ControlChars.Lf & "Trotzdem weiter ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical)
            If antwort = MsgBoxResult.No Then
                TBTurNam.Focus()
                Exit Sub
            End If
            ' The recursive delete removes every file and subfolder of the old tournament, so the
            ' new one starts empty.
            IO.Directory.Delete(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text, True)
        End If
        IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
        ' A new tournament starts with one section out of one, and the cursor goes to the section
        ' field for the entry chain in Turnierdatenfeld_KeyDown.
        TBAnzAbt.Text = 1
        TBAnzAbtGes.Text = 1
        TBAnzAbt.Focus()
    End Sub

    ''' <summary>
    ''' Lists the pair tournaments (folders starting with "Paar") in LiBo; False when there are none.
    ''' </summary>
    Function TurniereAuflisten(ByVal LiBo As ListBox) As Boolean
        ' Only subfolders matching "Paar*" are listed, so team and individual tournaments in the
        ' same folder are left out.
        LiBo.Items.Clear()
        Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier")
        If Diro.Exists Then
            For Each Unterordner As IO.DirectoryInfo In Diro.GetDirectories("Paar*")
                LiBo.Items.Add(Unterordner.Name)
            Next
        End If
        ' An empty list gives the message and False, and the list box stays hidden; both menu
        ' handlers below ignore the return value.
        If LiBo.Items.Count < 1 Then
            MsgBox("Es sind keine Turniere vorhanden!", MsgBoxStyle.Critical)
            Return False
        End If
        LiBo.Visible = True
        LiBo.BringToFront()
        Return True
    End Function

    Private Sub VorhandenesTurnierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VorhandenesTurnierToolStripMenuItem.Click
        TurniereAuflisten(LiBoTurniere)
    End Sub

    Private Sub EinTurnierLöschenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EinTurnierLöschenToolStripMenuItem.Click
        TurniereAuflisten(LiBoLöOrdner)
    End Sub

    ''' <summary>
    ''' A click on an empty part of the list selects nothing and leaves the list open.
    ''' </summary>
    Private Sub LiBoTurniere_Click(sender As Object, e As EventArgs) Handles LiBoTurniere.Click
        If LiBoTurniere.SelectedIndex < 0 Then Exit Sub
        LiBoTurniere.Visible = False
        TBTurNam.Text = LiBoTurniere.SelectedItem
        TurNam = TBTurNam.Text
        Call AlleTurnierDatenFelderLeeren()
        'die Turnierdaten der ersten Abteilung in die Felder
        bf = 1
        ' Pruf1 is cleared before the read, so if NurTurnierdatenAuslesen leaves it unset the
        ' handler stops instead of filling the fields with old values.
        Pruf1 = Nothing
        NurTurnierdatenAuslesen()
        If Pruf1 Is Nothing Then Exit Sub
        TBAnzAbt.Text = Pruf1(0)
        TBAnzAbtGes.Text = Pruf1(1)
        RBdupliz.Checked = pruf2(0)
        RBDoHowell.Checked = pruf2(1)
        RBAbtHowell.Checked = pruf2(2)
        RBAbtMitchell.Checked = pruf2(3)
        Dim Felder() As TextBox = {TBxFach, TBAnzTisch, TBAnzRu, TBAnzBoRu, TBFehlPaar, TBErstPaNum, TBMiTiplNS, TBMiTiPlOW, TBSprungNR, TBScrambleNR}
        For i As Integer = 0 To 9
            ' Turnierdatensichern writes "leer" for an empty field, and "0" is treated the same
            ' way, so both come back as empty text boxes.
            If pruf3(i) = "leer" Or pruf3(i) = "0" Then Felder(i).Text = Nothing Else Felder(i).Text = pruf3(i)
        Next
        CheBo1RuAbt.Checked = pruf4(0)
        CBGetrAbt.Checked = pruf4(1)
        ' TiZaUngerade is set the same way as on Enter in the table field; 7 tables give 1 and 8
        ' tables give 0.
        If CInt(TBAnzTisch.Text) Mod 2 = 1 Then TiZaUngerade = 1 Else TiZaUngerade = 0
        'wurde das Turnier schon an Bridgemate übergeben, können die Ergebnisse abgerufen werden
        If IO.File.Exists(LW & "Alles Bridge 2.0\Datenbank\" & TBTurNam.Text & ".bws") Then BtmScoreErgebnisse.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' The list box is hidden before the question is asked, so it does not stay open after a No.
    ''' </summary>
    Private Sub LiBoLöOrdner_Click(sender As Object, e As EventArgs) Handles LiBoLöOrdner.Click
        If LiBoLöOrdner.SelectedIndex < 0 Then Exit Sub
        LiBoLöOrdner.Visible = False
        antwort = MsgBox("Soll das Turnier " & LiBoLöOrdner.SelectedItem & " mit allen Daten wirklich gelöscht werden?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical)
        If antwort = MsgBoxResult.Yes Then
            IO.Directory.Delete(LW & "Alles Bridge 2.0\Turnier\" & LiBoLöOrdner.SelectedItem, True)
            ' The Bridgemate database of the same name is deleted too; File.Delete raises no error
            ' when that file was never created.
            IO.File.Delete(LW & "Alles Bridge 2.0\Datenbank\" & LiBoLöOrdner.SelectedItem & ".bws")
            ' The fields are cleared only when the deleted tournament is the one open on the form.
            If TBTurNam.Text = LiBoLöOrdner.SelectedItem Then
                TBTurNam.Text = Nothing
                TurNam = Nothing
                Call AlleTurnierDatenFelderLeeren()
            End If
        End If
    End Sub
#End Region

#Region "Mitglieder"
    ''' <summary>
    ''' Reads the current member list into DGVTurMGlied (number, salutation, surname, first name,
    ''' DBV ID); its names go into the database for the Bridgemates.
    ''' </summary>
    Sub DieMitgliederEinlesen()
        ' Aktuell.bri holds only the name of the current member list, and the members themselves
        ' are then read from the .bri file of that name.
        Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri")
        If Dat.Exists Then
            st = New IO.FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New IO.BinaryReader(st)
            TurMitgliedList = Br.ReadString()
            Br.Close()
            Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & TurMitgliedList & ".bri")
            If Dat.Exists Then
                DGVTurMGlied.Rows.Clear()
                st = New IO.FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & TurMitgliedList & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
                Br = New IO.BinaryReader(st)
                Try
                    ' The layout is an Int32 count, then for each member an Int32 number and four
                    ' strings; a stored "leer" becomes an empty cell.
                    Dim Anz1 As Integer = Br.ReadInt32()
                    For q As Integer = 0 To Anz1 - 1
                        DGVTurMGlied.Rows.Add(Br.ReadInt32(), Br.ReadString(), Br.ReadString(), Br.ReadString(), Br.ReadString())
                        For k As Integer = 1 To 4
                            If DGVTurMGlied.Rows.Item(q).Cells(k).Value = "leer" Then DGVTurMGlied.Rows.Item(q).Cells(k).Value = Nothing
                        Next
                    Next q
                Finally
                    ' Finally closes the reader even when the file ends early and a read throws.
                    Br.Close()
                End Try
                lblHinweisMitGlListe.Text = "Die Mitgliederliste >" & TurMitgliedList & "< steht zur Verfügung"
                lblHinweisMitGlListe.Visible = True
                ' The message below is shown only when Aktuell.bri or the list it names is
                ' missing.
                Exit Sub
            End If
        End If
        MsgBox("Es ist keine Mitgliederliste vorhanden", MsgBoxStyle.Critical)
    End Sub

    Private Sub BtmGastAuf_Click(sender As Object, e As EventArgs) Handles BtmGastAuf.Click
        'ein Gast bekommt die nächste freie Nummer, die am Bridgemate eingegeben wird, und keine DBV ID
        Dim Gast As String() = Split(Trim(InputBox("Anrede und Name des Gastes, z.B. Frau Muster", "Einen Gast aufnehmen")) & " ", " ")
        If Gast(0) = Nothing Or Gast(1) = Nothing Then Exit Sub
        Dim Nr As Integer = 1
        ' The loop stops before the last grid row and finds the highest number in use; with
        ' numbers 3, 7 and 5 the guest gets 8, and with no rows the guest gets 1.
        For Zeile As Integer = 0 To DGVTurMGlied.RowCount - 2
            If DGVTurMGlied.Rows(Zeile).Cells(0).Value >= Nr Then Nr = DGVTurMGlied.Rows(Zeile).Cells(0).Value + 1
        Next
        ' The guest gets no first name, and the DBV ID column is filled with "XXXXX".
        DGVTurMGlied.Rows.Add(Nr, Gast(0), Gast(1), Nothing, "XXXXX")
        MsgBox(Gast(0) & " " & Gast(1) & " spielt mit der Nummer " & Nr, MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Writes the members (and guests) into PlayerNames of the tournament's .bws: the number the
    ''' players enter at the Bridgemate, "salutation surname" (at most 17 characters) and the DBV ID.
    ''' </summary>
    Sub MitgliederInDieDatenbank()
        ' The .bws file is a copy of Brimat1.mdb (see BtmBridgemate_Click) and is opened through
        ' the ACE OLE DB provider like any Access database.
        conn = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & LW & "Alles Bridge 2.0\Datenbank\" & TBTurNam.Text & ".bws")
        If conn.State = ConnectionState.Closed Then conn.Open()
        For Zeile As Integer = 0 To DGVTurMGlied.RowCount - 2
            ' OleDb binds parameters by position, not by name, so the three Add calls must stay in
            ' the order of the columns in the INSERT.
            Using cmdName As New OleDb.OleDbCommand("INSERT INTO [PlayerNames] (ID, Name, StrID) VALUES (@par1,@par2,@par3)", conn)
                With cmdName.Parameters
                    .Add("@par1", OleDb.OleDbType.Integer).Value = DGVTurMGlied.Rows(Zeile).Cells(0).Value
                    ' Salutation and surname are joined and cut to 17 characters; "Frau
                    ' Mustermann-Schulz" has 22 and is stored as its first 17.
                    .Add("@par2", OleDb.OleDbType.VarChar).Value = Mid(DGVTurMGlied.Rows(Zeile).Cells(1).Value & " " & DGVTurMGlied.Rows(Zeile).Cells(2).Value, 1, 17)
                    .Add("@par3", OleDb.OleDbType.VarChar).Value = CStr(DGVTurMGlied.Rows(Zeile).Cells(4).Value)
                End With
                cmdName.ExecuteNonQuery()
            End Using
        Next
        conn.Close()
    End Sub
#End Region

#Region "Turnierdaten"
    ''' <summary>
    ''' Resets the form to a blank tournament with the defaults duplicated boards and sectional
    ''' Howell; both buttons return to DarkSlateGray, which also removes the red "results available"
    ''' mark.
    ''' </summary>
    Public Sub AlleTurnierDatenFelderLeeren()
        For Each Feld As TextBox In {TBAnzAbt, TBAnzAbtGes, TBxFach, TBAnzTisch, TBAnzRu, TBAnzBoRu, TBFehlPaar, TBErstPaNum, TBMiTiplNS, TBMiTiPlOW, TBSprungNR, TBScrambleNR}
            Feld.Text = Nothing
        Next
        RBAbtHowell.Checked = True
        RBdupliz.Checked = True
        CheBo1RuAbt.Checked = False
        CBGetrAbt.Checked = False
        PanMiAbt1Tex.Visible = False
        PanDoDu.Visible = False
        BtmBridgemate.BackColor = Color.DarkSlateGray
        BtmScoreErgebnisse.BackColor = Color.DarkSlateGray
    End Sub

    ''' <summary>
    ''' Writes Turnierdaten(section).bri in the order NurTurnierdatenAuslesen reads it: 2 strings,
    ''' 4 booleans, 10 strings ("leer" for an empty field), 2 booleans.
    ''' </summary>
    Sub Turnierdatensichern()
        ' The file name carries the section number from TBAnzAbt, so each section gets its own
        ' Turnierdaten1.bri, Turnierdaten2.bri and so on; FileMode.Create replaces an earlier save
        ' of that section.
        bf = CInt(TBAnzAbt.Text)
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Turnierdaten" & bf & ".bri", IO.FileMode.Create, IO.FileAccess.Write)
        Bw = New IO.BinaryWriter(st)
        Bw.Write(TBAnzAbt.Text)
        Bw.Write(TBAnzAbtGes.Text)
        Bw.Write(RBdupliz.Checked)
        Bw.Write(RBDoHowell.Checked)
        Bw.Write(RBAbtHowell.Checked)
        Bw.Write(RBAbtMitchell.Checked)
        For Each Feld As TextBox In {TBxFach, TBAnzTisch, TBAnzRu, TBAnzBoRu, TBFehlPaar, TBErstPaNum, TBMiTiplNS, TBMiTiPlOW, TBSprungNR, TBScrambleNR}
            pruf = Feld.Text
            If pruf = Nothing Then pruf = "leer"
            Bw.Write(pruf)
        Next
        Bw.Write(CheBo1RuAbt.Checked)
        Bw.Write(CBGetrAbt.Checked)
        Bw.Close()
    End Sub

    ''' <summary>
    ''' Puts the boards of all sections (Abt1, Abt2, ...) together into the Board files of the
    ''' tournament folder, which the results from the Bridgemates are read into.
    ''' </summary>
    Sub BoardsDerAbteilungenZusammenfuehren()
        ' Board numbers run from 1 upward. For each one, the rows of BoardN.bri from every section
        ' folder are collected in DGVScoreZet and saved together by BoardGemNrSichern under the
        ' number in SichBo.
        Dim BoardNr As Integer = 1
        Do
            DGVScoreZet.Rows.Clear()
            For Abt As Integer = 1 To CInt(TBAnzAbtGes.Text)
                Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Abt" & Abt & "\Board" & BoardNr & ".bri")
                If Dat.Exists Then
                    st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Abt" & Abt & "\Board" & BoardNr & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
                    Br = New IO.BinaryReader(st)
                    ' The upper bound is read once, before the first row, so the leading Int32 is
                    ' the row count and each row follows as string, Int32, string, Int32, string.
                    For Zeile As Integer = 0 To Br.ReadInt32 - 1
                        DGVScoreZet.Rows.Add(Br.ReadString, Br.ReadInt32, Br.ReadString, Br.ReadInt32, Br.ReadString)
                    Next
                    Br.Close()
                End If
            Next
            ' The loop ends at the first board number for which no section has a file; with boards
            ' 1 to 24 it stops at 25, and a gap in the numbering ends the merge at the gap.
            If DGVScoreZet.RowCount < 2 Then Exit Do
            SichBo = CStr(BoardNr)
            BoardGemNrSichern()
            BoardNr += 1
        Loop
    End Sub

    Private Sub BtmBridgemate_Click(sender As Object, e As EventArgs) Handles BtmBridgemate.Click
        If TBTurNam.Text = Nothing Then MsgBox("Es ist kein Turnier vorhanden", MsgBoxStyle.Critical) : Exit Sub
        ' Only these six fields must be numeric, and Turnierdatensichern relies on this check for
        ' its CInt of TBAnzAbt.
        For Each Feld As TextBox In {TBAnzAbt, TBAnzAbtGes, TBxFach, TBAnzTisch, TBAnzRu, TBAnzBoRu}
            If Not IsNumeric(Feld.Text) Then
                MsgBox("Die Turnierdaten sind unvollständig", MsgBoxStyle.Critical)
                Feld.Focus()
                Exit Sub
            End If
        Next
        Turnierdatensichern()
        'weitere Abteilungen zuerst eingeben
        If CInt(TBAnzAbt.Text) < CInt(TBAnzAbtGes.Text) Then
            MsgBox("Bitte jetzt die Turnierdaten der Abteilung " & CInt(TBAnzAbt.Text) + 1 & " eingeben", MsgBoxStyle.Information)
            TBAnzAbt.Text = CInt(TBAnzAbt.Text) + 1
            TBAnzTisch.Focus()
            Exit Sub
        End If
        TurNam = TBTurNam.Text
        If IO.File.Exists(LW & "Alles Bridge 2.0\Datenbank\" & TBTurNam.Text & ".bws") Then
            antwort = MsgBox("Das Turnier wurde schon an Bridgemate übergeben, alle vorhandenen Ergebnisse werden gelöscht!" & vbNewLine & vbLf & "Trotzdem weiter?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical)
            If antwort = MsgBoxResult.No Then Exit Sub
        End If
        'vorhandene Boards löschen, sie werden neu erstellt
        For Each Datei As IO.FileInfo In New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text).GetFiles("Board*")
            IO.File.Delete(Datei.FullName)
        Next
        For Each Ordner As IO.DirectoryInfo In New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text).GetDirectories("Abt*")
            Ordner.Delete(True)
        Next
        SiegerlistenErsterstellung()
        BoardsFuerAlleAbteilungenErstellen()
        BoardsDerAbteilungenZusammenfuehren()
        ' The database is copied only after the boards are merged, and it is overwritten each
        ' time; MitgliederInDieDatenbank and DatenInDieDatenbank then write into the fresh copy,
        ' so they must come after the copy.
        IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Datenbank")
        IO.File.Copy(LW & "Alles Bridge 2.0\Brimat1.mdb", LW & "Alles Bridge 2.0\Datenbank\" & TBTurNam.Text & ".bws", True)
        MitgliederInDieDatenbank()
        DatenInDieDatenbank()
    End Sub
#End Region

#Region "Eingabe der Turnierdaten"
    Private Sub Turnierdatenfeld_KeyDown(sender As Object, e As KeyEventArgs) Handles TBAnzAbt.KeyDown, TBAnzAbtGes.KeyDown, TBxFach.KeyDown, TBAnzTisch.KeyDown, TBAnzRu.KeyDown, TBAnzBoRu.KeyDown, _
            TBFehlPaar.KeyDown, TBErstPaNum.KeyDown, TBMiTiplNS.KeyDown, TBMiTiPlOW.KeyDown, TBSprungNR.KeyDown, TBScrambleNR.KeyDown
        ' Only Enter is handled; fields are validated only when the user leaves them with Enter.
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim Feld As TextBox = sender
        ' An invalid value is cleared and the cursor stays in the field, so the chain below moves
        ' on only from valid input.
        If Not frmPaarturnier.TurnierdatenfeldGueltig(Feld, TBAnzAbt) Then
            Feld.Text = Nothing
            Feld.Focus()
            Exit Sub
        End If
        Select Case Feld.Name
            Case "TBAnzAbt"
                TBAnzAbtGes.Focus()
            Case "TBAnzAbtGes"
                ' The text is compared with a number, so "2" and above show the Howell panel only
                ' when sectional Howell is chosen.
                PanDoDu.Visible = RBAbtHowell.Checked And TBAnzAbtGes.Text > 1
                lblErstePNr.Visible = TBAnzAbtGes.Text > 1 And RBdupliz.Checked
                TBErstPaNum.Visible = lblErstePNr.Visible
                TBxFach.Focus()
            Case "TBxFach"
                TBAnzTisch.Focus()
            Case "TBAnzTisch"
                'ungerade Tischzahl: das Mitchell der Datenbank ohne Relaistisch
                If CInt(TBAnzTisch.Text) Mod 2 = 1 Then TiZaUngerade = 1 Else TiZaUngerade = 0
                TBAnzRu.Focus()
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
                ' This branch covers TBFehlPaar, TBErstPaNum and TBScrambleNR. The missing-pair
                ' field leads to the first pair number when it is shown, then to the Mitchell
                ' table fields for a Mitchell, and otherwise to the Bridgemate button;
                ' TBScrambleNR always ends at the button.
                If Feld Is TBFehlPaar And TBErstPaNum.Visible Then
                    TBErstPaNum.Focus()
                ElseIf Feld IsNot TBScrambleNR And RBAbtMitchell.Checked Then
                    TBMiTiplNS.Focus()
                Else
                    BtmBridgemate.Focus()
                End If
        End Select
    End Sub

    Private Sub RBAbtHowell_CheckedChanged(sender As Object, e As EventArgs) Handles RBAbtHowell.CheckedChanged
        ' The panel is shown only for sectional Howell with more than one section; an empty
        ' section count hides it.
        PanDoDu.Visible = RBAbtHowell.Checked And TBAnzAbtGes.Text <> Nothing And TBAnzAbtGes.Text <> "1"
    End Sub

    Private Sub RBAbtMitchell_CheckedChanged(sender As Object, e As EventArgs) Handles RBAbtMitchell.CheckedChanged
        PanMiAbt1Tex.Visible = RBAbtMitchell.Checked
        'NS beginnt mit der ersten Paar-Nr., OW mit der ersten Nummer hinter den NS-Paaren
        If RBAbtMitchell.Checked And TBMiTiplNS.Text = Nothing And IsNumeric(TBAnzTisch.Text) Then
            If IsNumeric(TBErstPaNum.Text) Then TBMiTiplNS.Text = TBErstPaNum.Text Else TBMiTiplNS.Text = 1
            TBMiTiPlOW.Text = CInt(TBMiTiplNS.Text) + CInt(TBAnzTisch.Text)
        End If
    End Sub

    ''' <summary>
    ''' Unchecking duplicated boards hides the first pair number field, and the Enter chain then
    ''' skips it.
    ''' </summary>
    Private Sub RBdupliz_CheckedChanged(sender As Object, e As EventArgs) Handles RBdupliz.CheckedChanged
        'duplizierte Boards: jede Abteilung hat ihre eigene erste Paar-Nr.
        lblErstePNr.Visible = RBdupliz.Checked
        TBErstPaNum.Visible = RBdupliz.Checked
    End Sub
#End Region

End Class
