' Handles the entry of pairs for a bridge pair tournament. On load it reads the current member
' list from binary files into DGVTurMGlied and fills both name combo boxes from it. A new
' tournament creates a folder named after today's date under LW's tournament directory, and that
' name is kept in TurNam so later edits of the name box can be checked against it. The mode radio
' buttons decide, through FocusFürRBStellung, which fields are shown and focused. Enter keys and
' Leave handlers then move focus from pair number to first name to second name. Leaving the first
' name box resolves the name to a member ID in DBVID1 and rejects IDs that already appear in
' DGVStartPaare.
Partial Public Class frmPaarturnier
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens. It takes the path prefix LW from frmStart, empties the pair
    ''' inputs, selects the mode and loads the member list. test is reset first because the loader
    ''' only ever sets it to 1, on failure.
    ''' </summary>
    Private Sub frmPaarturnier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LW = frmStart.LW
        Call AllePaarEingabefelderleeren()
        ' Setting this button checked raises its CheckedChanged handler when it was not already
        ' checked. That handler runs FocusFürRBStellung, which shows the entry panel and focuses
        ' the pair number box.
        RBPNrMitNam.Checked = True
        StaPa = 0
        test = 0
        Call DieMitgliederInDieComboBoxenEinlesen()
        ' A nonzero test means the member list could not be found, so the user is offered a switch
        ' to the member list form.
        If test <> 0 Then
            antwort = MsgBox("Es ist keine oder eine fehlerhafte Mitgliederliste vorhanden" & ControlChars.CrLf & ControlChars.Lf & "Es wird dringend empfohlen, eine Mitgliederliste " & ControlChars.CrLf & "mit DBV ID - Nummern zu erstellen" & ControlChars.CrLf & "Möchten Sie jetzt zur Mitgliederdatei wechseln?", _
                             MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Critical)

            ' On Yes, focus goes to the member button of frmListenStatistk, this form closes and
            ' that form is shown.
            If Me.antwort = MsgBoxResult.Yes Then
                frmListenStatistk.BtmMitglieder.Focus()
                Me.Close()
                Me.Close()
                frmListenStatistk.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' End terminates the whole program immediately rather than closing only this form.
    ''' </summary>
    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click

        End

    End Sub


    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub
    Public Sub DieMitgliederInDieComboBoxenEinlesen()
        '*************** beim Start des Programms oder Turniers in die Combo-Boxen einlesen ********************************
        LW = frmStart.LW
        ' Aktuell.bri holds only the name of the member list in use; that name selects the second
        ' .bri file read below.
        Dat = New System.IO.FileInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri")
        If Dat.Exists Then
            st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New System.IO.BinaryReader(st)
            TurMitgliedList = Br.ReadString()
            ' Closing the reader also closes the FileStream st, which releases the file before st
            ' is reassigned.
            Br.Close()
            ' Readstring muss zwecks durchdringung des anfänglichen "Payload prefix bytes" des String 
            'denn sonst werden die Mitgliederdaten nicht korrekt wiedergegeben (BINARY-Writer im Mitgliederformular!!) das Ergebnis ist 
            'ein Laufzeitfehler "Now vorhanden" !!!!!!!!!!!

            'füllt die Combo-Boxen der Namensauswahl
            'und öffnet eine bereits vorhandene Mitglieder-Datei

            Dat = New System.IO.FileInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & TurMitgliedList & ".bri")
            If Dat.Exists Then
                DGVTurMGlied.Rows.Clear()
                st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & TurMitgliedList & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
                Br = New System.IO.BinaryReader(st)
                Try
                    ' The file holds an Int32 record count, then for each member an Int32 followed
                    ' by four strings, read in exactly this order. A short or damaged file throws;
                    ' Finally closes the reader and the exception still leaves the method.
                    Dim Anz1 As Integer = Br.ReadInt32()
                    For q As Integer = 0 To Anz1 - 1
                        DGVTurMGlied.Rows.Add(Br.ReadInt32(), Br.ReadString(), Br.ReadString(), Br.ReadString(), Br.ReadString())

                        ' The word "leer" marks an empty field in the file and becomes Nothing in
                        ' the grid. Cell 1 holds the salutation, cell 2 the surname and cell 4 the
                        ' ID that CBNam1_Leave looks up.
                        If DGVTurMGlied.Rows.Item(q).Cells(1).Value = "leer" Then DGVTurMGlied.Rows.Item(q).Cells(1).Value = Nothing
                        If DGVTurMGlied.Rows.Item(q).Cells(2).Value = "leer" Then DGVTurMGlied.Rows.Item(q).Cells(2).Value = Nothing
                        If DGVTurMGlied.Rows.Item(q).Cells(3).Value = "leer" Then DGVTurMGlied.Rows.Item(q).Cells(3).Value = Nothing
                        If DGVTurMGlied.Rows.Item(q).Cells(4).Value = "leer" Then DGVTurMGlied.Rows.Item(q).Cells(4).Value = Nothing
                    Next q
                Finally
                    Br.Close()
                End Try
                lblHinweisMitGlListe.Text = "Die Mitgliederliste >" & TurMitgliedList & "< steht zur Verfügung"
                lblHinweisMitGlListe.Visible = True

                CBNam1.Items.Clear()
                CBNam2.Items.Clear()
                ' Each entry has the form surname_salutation. For example, cell 2 "Muster" and
                ' cell 1 "Frau" give "Muster_Frau", which CBNam1_Leave splits at the underscore.
                ' The bound RowCount - 2 leaves out the grid's last row.
                For q As Integer = 0 To DGVTurMGlied.RowCount - 2
                    CBNam1.Items.Add(DGVTurMGlied.Rows.Item(q).Cells(2).Value + "_" + DGVTurMGlied.Rows.Item(q).Cells(1).Value)
                    CBNam2.Items.Add(DGVTurMGlied.Rows.Item(q).Cells(2).Value + "_" + DGVTurMGlied.Rows.Item(q).Cells(1).Value)
                Next q
            Else
                MsgBox("Es ist keine Mitgliederliste vorhanden", MsgBoxStyle.Critical)
                ' test = 1 is the signal the Load handler checks; both paths where a file is
                ' missing set it.
                test = 1
            End If
        Else
            MsgBox("Es ist keine Mitgliederliste vorhanden", MsgBoxStyle.Critical)
            test = 1
        End If

    End Sub

    ''' <summary>
    ''' Clears only the tournament name, the pair number, both names and the start pair grid. Other
    ''' fields and files on disk are left unchanged.
    ''' </summary>
    Public Sub AllePaarEingabefelderleeren()
        Me.TBTurNam.Text = Nothing
        Me.TBPaarNr.Text = Nothing
        Me.CBNam1.Text = Nothing
        Me.CBNam2.Text = Nothing
        Me.DGVStartPaare.Rows.Clear()  'Datengridview
    End Sub



    ''' <summary>
    ''' All four mode buttons call FocusFürRBStellung, which reads the current Checked states, so it
    ''' does not matter which button raised the event.
    ''' </summary>
    Private Sub RBPNrMitNam_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBPNrMitNam.CheckedChanged

        Call FocusFürRBStellung()

    End Sub

    Private Sub RBNurTurdat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBNurTurdat.CheckedChanged

        Call FocusFürRBStellung()

    End Sub

    Private Sub RBNurNam_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBNurNam.CheckedChanged

        Call FocusFürRBStellung()

    End Sub

    Private Sub RBNamAutoNr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBNamAutoNr.CheckedChanged

        Call FocusFürRBStellung()

    End Sub
    ''' <summary>
    ''' Pair number with name shows the panel and focuses the number. Tournament data only hides the
    ''' panel and jumps to TBAnzAbt. Name only focuses the first name. Name with automatic number
    ''' proposes a number first.
    ''' </summary>
    Sub FocusFürRBStellung()
        If RBPNrMitNam.Checked = True Then
            PanPaarEingabe.Visible = True
            TBPaarNr.Text = Nothing
            TBPaarNr.Focus()
        ElseIf RBNurTurdat.Checked = True Then
            PanPaarEingabe.Visible = False
            TBPaarNr.Text = Nothing
            TBAnzAbt.Focus()
        ElseIf RBNurNam.Checked = True Then
            PanPaarEingabe.Visible = True
            TBPaarNr.Text = Nothing
            CBNam1.Focus()
        ElseIf RBNamAutoNr.Checked = True Then
            PanPaarEingabe.Visible = True
            ' If pruf holds a number, the proposal is pruf + 1 and pruf is cleared so it is used
            ' only once; for example, pruf = 7 gives "8". Otherwise the current RowCount of
            ' DGVStartPaare is used.
            If IsNumeric(pruf) = True Then
                TBPaarNr.Text = CInt(pruf + 1)
                pruf = Nothing
            Else
                TBPaarNr.Text = DGVStartPaare.RowCount
            End If
            CBNam1.Focus()

        Else

        End If

    End Sub

    ''' <summary>
    ''' The help label and the Help menu entry both toggle the label's visibility, so a visible
    ''' label is hidden by clicking it.
    ''' </summary>
    Private Sub lblHilfe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHilfe.Click
        If lblHilfe.Visible = False Then
            lblHilfe.Visible = True
        Else
            lblHilfe.Visible = False
        End If
    End Sub

    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click

        If lblHilfe.Visible = False Then
            lblHilfe.Visible = True
        Else
            lblHilfe.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' TurKontNeu is set to 1 before the check, so it is also set when an open tournament blocks
    ''' the new one.
    ''' </summary>
    Private Sub NeuturnierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuturnierToolStripMenuItem.Click
        TurKontNeu = 1

        If TBTurNam.Text <> Nothing Then
            MsgBox("Es ist ein Turnier in Arbeit" & ControlChars.CrLf & ControlChars.Lf & "Bitte das vorhandene Turnier über >Datei< mit >Seite schließen< beenden", MsgBoxStyle.Critical)
        Else
            Dim TagDatum As DateTime
            Dim heute As String
            TagDatum = Today()
            ' Takes the first two letters of the English DayOfWeek name and maps them to German
            ' abbreviations: "Su" becomes "So", "Tu" becomes "Di", "We" becomes "Mi" and "Th"
            ' becomes "Do". "Mo", "Fr" and "Sa" already match.
            heute = Mid(TagDatum.DayOfWeek.ToString(), 1, 2)
            If heute = "Su" Then heute = "So"
            If heute = "Tu" Then heute = "Di"
            If heute = "We" Then heute = "Mi"
            If heute = "Th" Then heute = "Do"

            ' The date is converted to text using the current culture and split at the dots. With
            ' a day.month.year format, the parts are rebuilt as year.month.day, giving names like
            ' "Paar <year>.<month>.<day>. - Do".
            Dim Datum As String() = Split(Date.Today, ".")
            TBTurNam.Text = "Paar " & Datum(2) & "." & Datum(1) & "." & Datum(0) & ". - " & heute
            ' On Yes, " 1.DG" is appended, so TurNam and the folder name include that suffix.
            antwort = MsgBox("Es sind max. 3 Durchgänge für ein Turnier möglich!" & ControlChars.CrLf & ControlChars.Lf & "Sind 2 oder 3 Durchgänge vorgesehen?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical)
            If Me.antwort = MsgBoxResult.Yes Then
                TBTurNam.Text &= " 1.DG"

            End If
            ' TurNam is the reference value that TBTurNam_Leave compares against to detect later
            ' edits.
            TurNam = TBTurNam.Text
            Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
            If Diro.Exists Then
                antwort = MsgBox("Der Turniername ist vorhanden, alle eventuell vorhandenen" & ControlChars.CrLf & "Namen und/oder Turnierdaten werden gelöscht" & ControlChars.CrLf & ControlChars.Lf & "Trotzdem weiter ?", _
                                 MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Critical)
                If Me.antwort = MsgBoxResult.Cancel Or Me.antwort = MsgBoxResult.No Then
                    TBTurNam.Focus()
                    Exit Sub
                ElseIf Me.antwort = MsgBoxResult.Yes Then
                    ' Because the flag is True, the existing tournament folder is deleted together
                    ' with all its contents before it is recreated empty.
                    System.IO.Directory.Delete(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text, True)

                End If
            End If
            ' CreateDirectory does nothing if the folder exists. Any answer that neither exits nor
            ' deletes therefore keeps the old folder and its files.
            System.IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
            Call FocusFürRBStellung()
        End If

    End Sub

    Private Sub TBTurNam_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBTurNam.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call FocusFürRBStellung()
        End If
    End Sub

    Private Sub TBTurNam_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBTurNam.Leave

        If TBTurNam.Text <> TurNam Then

            ' An emptied box is accepted without a message; only the focus is reset by
            ' FocusFürRBStellung.
            If TBTurNam.Text = Nothing Then
            Else
                ' Only the first four characters are compared with TurNam. For example, "Pair..."
                ' against "Paar..." differs and is rejected, while any name starting like TurNam
                ' passes.
                If Mid(TBTurNam.Text, 1, 4) <> Mid(TurNam, 1, 4) Then
                    MsgBox("Der Anfang des Turniernamens = " & Chr(34) & "Paar" & Chr(34) & " darf nicht geändert werden!", MsgBoxStyle.Critical)
                    TBTurNam.Focus()
                    Exit Sub
                End If
                antwort = MsgBox("Der Turniername wurde geändert!" & ControlChars.CrLf & "Alle eventuell vorhandenen Paarnamen und Turnierdaten werden gelöscht!" & ControlChars.CrLf & ControlChars.Lf & " Weiter?", _
                                 MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Critical)
                If Me.antwort = MsgBoxResult.Cancel Or Me.antwort = MsgBoxResult.No Then
                ElseIf Me.antwort = MsgBoxResult.Yes Then
                    ' After confirmation, the new name becomes the reference value and all
                    ' tournament data fields and start pairs are cleared. No folder is created
                    ' here; the Else branch creates it on a later Leave, when the text and TurNam
                    ' agree.
                    TurNam = TBTurNam.Text
                    Call AlleTurnierDatenFelderLeeren()
                    Me.DGVStartPaare.Rows.Clear()  'Datengridview
                End If


            End If
            Call FocusFürRBStellung()
        Else
            ' When the name is unchanged, this branch only makes sure the tournament folder
            ' exists.
            TurNam = TBTurNam.Text
            Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
            If Diro.Exists Then
            Else
                System.IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
            End If
            Call FocusFürRBStellung()
        End If
    End Sub

    ''' <summary>
    ''' Enter only moves the focus. The checks run in the Leave handlers that this focus change
    ''' triggers.
    ''' </summary>
    Private Sub TBPaarNr_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBPaarNr.KeyDown
        If e.KeyCode = Keys.Enter Then
            CBNam1.Focus()
        End If
    End Sub

    Private Sub TBPaarNr_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBPaarNr.Leave
        'Prüft ob es die eingegebene Paar- Nr. oder Laufziffer bereits gibt duch Vergleich DGVStartpaare mit Spalte 0

        If TBPaarNr.Text = Nothing Then
            Exit Sub
        Else
            ' The pair number is compared as text with column 0 of each start pair row except the
            ' last. A match asks whether to keep the duplicate number.
            For q As Integer = 0 To DGVStartPaare.RowCount - 2
                If TBPaarNr.Text = Nothing And (RBNurNam.Checked = True Or RBNurTurdat.Checked = True) Then
                    ' Falls Nummer nicht gebraucht wird
                    CBNam1.Focus()
                    Exit Sub
                Else
                    'Nun wird festgestellt, daß die Nummer bereits belegt ist.
                    If TBPaarNr.Text = CStr(DGVStartPaare.Rows.Item(q).Cells(0).Value) Then
                        antwort = MsgBox("Die Paar-Nr. ist vorhanden!" & ControlChars.CrLf & ControlChars.Lf & "Trotzdem weiter?", MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Critical)
                        If Me.antwort = MsgBoxResult.Cancel Or Me.antwort = MsgBoxResult.No Then
                            TBPaarNr.Focus()
                            Exit Sub
                        ElseIf Me.antwort = MsgBoxResult.Yes Then
                            CBNam1.Focus()
                            Exit Sub
                        End If
                    End If
                End If
            Next q
            ' After the duplicate check only numeric text is kept. Anything else, such as "3a", is
            ' cleared and the focus returns to the box.
            If IsNumeric(TBPaarNr.Text) = True Then
                CBNam1.Focus()
            Else
                TBPaarNr.Text = Nothing
                TBPaarNr.Focus()
            End If

        End If
    End Sub


    Private Sub CBNam1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CBNam1.KeyDown
        If e.KeyCode = Keys.Enter Then
            CBNam2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Resolves the first player's name to a member ID in DBVID1 using DGVTurMGlied, and refuses an
    ''' ID that is already entered for a pair.
    ''' </summary>
    Private Sub CBNam1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBNam1.Leave
        Dim Namstr() As String
        Dim k, j As Integer

        If CBNam1.Text = Nothing Then
            Exit Sub

        End If
        ' DBVID1 is reset so that an ID left over from an earlier name is never checked.
        DBVID1 = Nothing


        ' Handles the combo list form surname_salutation. The text is rewritten to "salutation
        ' surname" and looked up by surname in cell 2 and salutation in cell 1.
        If InStr(CBNam1.Text, "_") <> 0 Then
            Namstr = Split(CBNam1.Text, "_")  '  Trennt das Array Namstr in 2 Felder auf, geteilt an dem _Zeichen


            CBNam1.Text = Namstr(1) + " " + Namstr(0)  'Muster_Frau wurde zu Frau Muster
            For j = 0 To DGVTurMGlied.RowCount - 1
                If Namstr(0) = DGVTurMGlied.Rows(j).Cells(2).Value And Namstr(1) = DGVTurMGlied.Rows(j).Cells(1).Value Then
                    DBVID1 = DGVTurMGlied.Rows(j).Cells(4).Value    'soll die DBVID aus der Zeile in DBVID1 speichern
                    ' If the ID is empty, "XXXXX" or "xxxxx", the duplicate check at label 11 is
                    ' skipped and focus goes straight to the second name.
                    If DBVID1 = Nothing Or DBVID1 = "XXXXX" Or DBVID1 = "xxxxx" Then
                        CBNam2.Focus()
                        Exit Sub
                    Else
                        GoTo 11
                    End If

                End If
            Next j
        End If
        '  --------------------
        ' Namen in einem Stück werden überprüft.
        If InStr(CBNam1.Text, " ") <> 0 Then
            ' Handles text with spaces, including a rewritten combo entry that found no match; for
            ' example, "Muster_Frau" is searched again as "Frau Muster". Three parts are matched
            ' against salutation, cell 3 and surname. Two parts are matched only when the first
            ' part is Frau or Herr. An unmatched name points the user to the guest button and
            ' turns that button red.
            Namstr = Split(CBNam1.Text, " ")  'Zerlegt den String in bis zu 3 verschiedene
            If Namstr.Count = 3 Then


                For j = 0 To DGVTurMGlied.RowCount - 1
                    If Namstr(0) = DGVTurMGlied.Rows(j).Cells(1).Value And Namstr(1) = DGVTurMGlied.Rows(j).Cells(3).Value And Namstr(2) = DGVTurMGlied.Rows(j).Cells(2).Value Then
                        DBVID1 = DGVTurMGlied.Rows(j).Cells(4).Value    'soll die DBVID aus der Zeile in DBVID1 speichern
                        If DBVID1 = Nothing Or DBVID1 = "XXXXX" Or DBVID1 = "xxxxx" Then
                            CBNam2.Focus()
                            Exit Sub
                        Else
                            GoTo 11
                        End If

                    End If
                Next j
                MsgBox("Bitte übernehmen Sie den Namen mit der Taste >Einen Gast aufnehmen< ")
                BtmGastAuf.BackColor = Color.Red
                Exit Sub
            ElseIf Namstr.Count = 2 And (Namstr(0) = "Frau" Or Namstr(0) = "Herr") Then

                For j = 0 To DGVTurMGlied.RowCount - 1
                    If Namstr(0) = DGVTurMGlied.Rows(j).Cells(1).Value And Namstr(1) = DGVTurMGlied.Rows(j).Cells(2).Value Then
                        DBVID1 = DGVTurMGlied.Rows(j).Cells(4).Value    'soll die DBVID aus der Zeile in DBVID1 speichern
                        If DBVID1 = Nothing Or DBVID1 = "XXXXX" Or DBVID1 = "xxxxx" Then
                            CBNam2.Focus()
                            Exit Sub
                        Else
                            GoTo 11
                        End If
                    End If
                Next j
                MsgBox("Bitte übernehmen Sie den Namen mit der Taste >Einen Gast aufnehmen< ")
                BtmGastAuf.BackColor = Color.Red
                Exit Sub
            Else
                ' Any other split, such as four parts or two parts without Frau or Herr, goes to
                ' the error message at label 22. Text without any space lands there directly.
                GoTo 22
            End If
        Else
22:
            MsgBox("Der Name kann nicht ordnungsgemäß bearbeitet werden" & ControlChars.CrLf & ControlChars.Lf & "Beispiele für die Nameneingabe: Frau Muster,Dr oder Herr Muster" & ControlChars.CrLf & ControlChars.Lf & "oder über die Taste >Einen Gast aufnehmen< den Namen eingeben!", MsgBoxStyle.Critical)
            CBNam1.Focus()
            Exit Sub

        End If
11:
        ' Prüfe ob DBVID bereits vorhanden:
        For k = 0 To DGVStartPaare.RowCount - 1
            ' The ID is searched for in both ID columns, 2 and 3, of every start pair row. A match
            ' reports the pair number from column 0 and keeps the focus on the first name.
            If DGVStartPaare.Rows(k).Cells(2).Value = DBVID1 Or DGVStartPaare.Rows(k).Cells(3).Value = DBVID1 Then
                MsgBox("Der Name und die DBV ID sind in Paar-Nr " & CStr(DGVStartPaare.Rows(k).Cells(0).Value) & " vorhanden!", MsgBoxStyle.Critical)
                CBNam1.Focus()
                Exit Sub
            End If
        Next k
        CBNam2.Focus()
    End Sub

    ''' <summary>
    ''' Enter in the second name box requires a tournament name and then returns the focus to the
    ''' pair number, ready for the next entry.
    ''' </summary>
    Private Sub CBNam2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CBNam2.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TBTurNam.Text = Nothing Then
                MsgBox("Es ist kein Turniername vorhanden", MsgBoxStyle.Critical)
                TBTurNam.Focus()
                Exit Sub
            End If
            TBPaarNr.Focus()
        End If
    End Sub

End Class
