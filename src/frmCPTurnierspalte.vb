''' <summary>
''' Collects one tournament's results and writes them as a new column into DGVCPList on
''' frmClubpunktsammler. On load it copies the collectors from that grid into the picker DGVIDCPSam.
''' The user then enters the date, the type with its count and the multiplier, followed by ID, place
''' and points for each player. Each field hands focus to the next when Enter is pressed on a valid
''' value. Entries are buffered in DGVCPPunkte, can be pulled back out for editing or deleted, and
''' are finally matched by ID into the new column before frmClubpunktsammler saves and recalculates
''' its sums.
''' </summary>
Public Class frmCPTurnierspalte
    ''' <summary>
    ''' Scratch array for the Split results of the date and type fields; each handler refills it
    ''' before reading it.
    ''' </summary>
    Dim pruf() As String
    Dim test As Integer

    Private Sub SeiteSchließenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SeiteSchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, unlike the menu item above, which only closes this
    ''' form.
    ''' </summary>
    Private Sub ProgrammBeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub frmCPTurnierspalte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Beim aufrufen der Maske wird die aktuelle Sammlerliste in die Maske übernommen_____________________________________________
        DGVIDCPSam.Rows.Clear()
        DGVCPPunkte.Rows.Clear()
        ' Collectors sit on every second row of the source grid starting at row 4, so tabelzeile
        ' starts at 4 and steps by 2, and cells 1 to 3 of each row are copied.
        Dim tabelzeile As Integer = 4
        ' The bound (RowCount - 6) / 2 is a floating division converted to Integer; for 12 rows it
        ' gives 3, so zhl runs 0 to 3 and reads rows 4, 6, 8 and 10.
        For zhl As Integer = 0 To (frmClubpunktsammler.DGVCPList.RowCount - 6) / 2
            DGVIDCPSam.Rows.Add(frmClubpunktsammler.DGVCPList.Rows(tabelzeile).Cells(1).Value,
                       frmClubpunktsammler.DGVCPList.Rows(tabelzeile).Cells(2).Value,
                       frmClubpunktsammler.DGVCPList.Rows(tabelzeile).Cells(3).Value)
            tabelzeile = tabelzeile + 2
        Next
        ' The last picker row is shrunk to 1 pixel so it barely shows.
        DGVIDCPSam.Rows(DGVIDCPSam.RowCount - 1).Height = 1
    End Sub

    Private Sub TBTurDat_KeyDown(sender As Object, e As KeyEventArgs) Handles TBTurDat.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' InStr returns the comma's position, so any comma gives a nonzero, True result and
            ' the input goes to the error message, as empty text does.
            If TBTurDat.Text = Nothing Or InStr(TBTurDat.Text, ",") Then
            Else
                pruf = Split(TBTurDat.Text, ".")
                ' Needs two numeric dot-separated parts and exactly six characters, so "12.05."
                ' passes (parts "12", "05" and an empty third part) while "12.5." is one character
                ' short and fails.
                If UBound(pruf) >= 1 AndAlso IsNumeric(pruf(0)) And IsNumeric(pruf(1)) And Len(TBTurDat.Text) = 6 Then
                    TBTurArtTi.Focus()
                    Exit Sub
                End If
            End If
            ' Every invalid path ends here, because the valid paths leave through Exit Sub; the
            ' other field handlers follow the same pattern.
            MsgBox("Das Datum ist nicht korrekt eingetragen", MsgBoxStyle.Critical)
            TBTurDat.Focus()
        End If
    End Sub

    Private Sub TBTurArtTi_KeyDown(sender As Object, e As KeyEventArgs) Handles TBTurArtTi.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TBTurArtTi.Text = Nothing Then
            Else
                ' Expects a letter code H, M, T or B, a space, then a number, e.g. "T 16"; "T16"
                ' stays one part and is rejected.
                pruf = Split(TBTurArtTi.Text, " ")
                If pruf(0) = "H" Or pruf(0) = "M" Or pruf(0) = "T" Or pruf(0) = "B" Then
                    If UBound(pruf) >= 1 AndAlso IsNumeric(pruf(1)) Then
                        TBxfach.Focus()
                        Exit Sub
                    End If
                End If
            End If
            MsgBox("Der Eintrag ist nicht korrekt", MsgBoxStyle.Critical)
            TBTurArtTi.Focus()
        End If
    End Sub

    Private Sub TBxfach_KeyDown(sender As Object, e As KeyEventArgs) Handles TBxfach.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TBxfach.Text = Nothing Then
            Else
                ' Besides anything IsNumeric accepts, the literal "0,5" is let through; the text
                ' is later written unchanged into the third header row of the column.
                If TBxfach.Text = "0,5" Or IsNumeric(TBxfach.Text) Then
                    TBIDDBV.Focus()
                    Exit Sub
                End If
            End If
            MsgBox("Der Eintrag ist nicht korrekt", MsgBoxStyle.Critical)
            TBxfach.Focus()
        End If
    End Sub

    Private Sub DGVIDCPSam_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVIDCPSam.CellClick
        If e.ColumnIndex = 2 Then
            ' Column 2 of the picker holds cell 3 of the source row, the same cell the transfer
            ' matches IDs against, so a click fills a usable ID and skips ahead to the place.
            TBIDDBV.Text = DGVIDCPSam.CurrentRow.Cells(2).Value
            TBPlatz.Focus()
        End If
    End Sub
    Private Sub TBIDDBV_KeyDown(sender As Object, e As KeyEventArgs) Handles TBIDDBV.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TBIDDBV.Text = Nothing Then
            Else
                If IsNumeric(TBIDDBV.Text) Then
                    TBPlatz.Focus()
                    Exit Sub
                End If
            End If
            MsgBox("Der Eintrag ist nicht korrekt", MsgBoxStyle.Critical)
            TBIDDBV.Focus()
        End If
    End Sub

    Private Sub TBPlatz_KeyDown(sender As Object, e As KeyEventArgs) Handles TBPlatz.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TBPlatz.Text = Nothing Then

            Else
                If IsNumeric(TBPlatz.Text) Then
                    ' A place containing a dot is rejected because a dot is appended when the
                    ' entry is buffered; "3" is stored as "3.".
                    If InStr(TBPlatz.Text, ".") Then
                    Else
                        TBCP.Focus()
                        Exit Sub
                    End If
                End If
            End If
            MsgBox("Der Eintrag ist nicht korrekt", MsgBoxStyle.Critical)
            TBPlatz.Focus()
        End If
    End Sub

    Private Sub TBCP_KeyDown(sender As Object, e As KeyEventArgs) Handles TBCP.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TBCP.Text = Nothing Then
            Else
                If IsNumeric(TBCP.Text) Then
                    ' The red button shows that a complete entry is ready to be taken over;
                    ' Btmuebernehm_Click sets the colour back.
                    Btmuebernehm.BackColor = Color.Red
                    Btmuebernehm.Focus()
                    Exit Sub
                End If
            End If
            MsgBox("Der Eintrag ist nicht korrekt", MsgBoxStyle.Critical)
            TBCP.Focus()
        End If

    End Sub

    Private Sub Btmuebernehm_Click(sender As Object, e As EventArgs) Handles Btmuebernehm.Click
        ' The checks are repeated because the button can be clicked without passing through the
        ' Enter handlers.
        If Not IsNumeric(TBIDDBV.Text) OrElse Not IsNumeric(TBPlatz.Text) OrElse InStr(TBPlatz.Text, ".") > 0 OrElse Not IsNumeric(TBCP.Text) Then
            MsgBox("Der Eintrag ist nicht korrekt", MsgBoxStyle.Critical)
            TBIDDBV.Focus()
            Exit Sub
        End If
        ' Cell order is ID, place with trailing dot, points; the transfer and BtmAender_Click read
        ' the cells back in this order.
        DGVCPPunkte.Rows.Add(TBIDDBV.Text, TBPlatz.Text & ".", TBCP.Text)
        SpalteUndSelektierung()
        Btmuebernehm.BackColor = Color.DarkSlateGray
        TBIDDBV.Text = Nothing
        TBPlatz.Text = Nothing
        TBCP.Text = Nothing
        TBIDDBV.Focus()
    End Sub

    Private Sub BtmSpaltUeb_Click(sender As Object, e As EventArgs) Handles BtmSpaltUeb.Click
        ' A single remaining row is treated as an empty list, and the user is sent back to the
        ' date field.
        If DGVCPPunkte.RowCount - 1 = 0 Then
            MsgBox("Die Liste der CP-Verteilung ist leer!", MsgBoxStyle.Critical)
            TBTurDat.Focus()
            Exit Sub
        End If
        DieSpalteDesTurniersÜbertragen()
    End Sub

    ''' <summary>
    ''' Clears every selection so the edit and delete buttons act only on a row picked afterwards,
    ''' then shrinks the last row to 1 pixel.
    ''' </summary>
    Sub SpalteUndSelektierung()
        For z As Integer = 0 To DGVCPPunkte.RowCount - 1
            DGVCPPunkte.Rows(z).Selected = False
        Next
        DGVCPPunkte.Rows(DGVCPPunkte.RowCount - 1).Height = 1
    End Sub

    Sub DieSpalteDesTurniersÜbertragen()

        ' If the list already ends in its sum columns (more than 7 columns and last header "Summe
        ' seit Einr"), the last two columns are removed and the list is saved, so the new column
        ' comes before the sums that are appended again at the end.
        If frmClubpunktsammler.DGVCPList.ColumnCount > 7 And
        frmClubpunktsammler.DGVCPList.Columns(frmClubpunktsammler.DGVCPList.ColumnCount - 1).HeaderText = "Summe seit Einr" Then
            frmClubpunktsammler.DGVCPList.Columns.Remove(frmClubpunktsammler.DGVCPList.Columns(frmClubpunktsammler.DGVCPList.ColumnCount - 1))
            frmClubpunktsammler.DGVCPList.Columns.Remove(frmClubpunktsammler.DGVCPList.Columns(frmClubpunktsammler.DGVCPList.ColumnCount - 1))
            frmClubpunktsammler.CPDateiUndNamenSichern()
        End If

        ' The new column is always the last one, so TurSpalte and ColumnCount - 1 point to the same
        ' column below.
        frmClubpunktsammler.DGVCPList.Columns.Add("SpiTag", "Datum AnzTi x-fach")
        Dim TurSpalte As Integer = frmClubpunktsammler.DGVCPList.ColumnCount - 1
        frmClubpunktsammler.DGVCPList.Columns(TurSpalte).Width = 40
        ' Rows 0 to 2 form the tournament header block and are tinted; they receive the date, type
        ' and multiplier below.
        frmClubpunktsammler.DGVCPList.Rows(0).DefaultCellStyle.BackColor = Color.LightBlue
        frmClubpunktsammler.DGVCPList.Rows(1).DefaultCellStyle.BackColor = Color.LightBlue
        frmClubpunktsammler.DGVCPList.Rows(2).DefaultCellStyle.BackColor = Color.LightBlue
        frmClubpunktsammler.DGVCPList.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.True
        frmClubpunktsammler.DGVCPList.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        frmClubpunktsammler.DGVCPList.Columns(TurSpalte).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        frmClubpunktsammler.DGVCPList.Columns(TurSpalte).SortMode = DataGridViewColumnSortMode.Programmatic

        frmClubpunktsammler.DGVCPList.Rows(0).Cells(TurSpalte).Value = TBTurDat.Text
        frmClubpunktsammler.DGVCPList.Rows(1).Cells(TurSpalte).Value = TBTurArtTi.Text
        frmClubpunktsammler.DGVCPList.Rows(2).Cells(TurSpalte).Value = TBxfach.Text

        ' For each buffered entry, the inner loop scans the collector rows, every second row from
        ' 4, for the one whose cell 3 equals the entry's ID.
        For PunkteZeile As Integer = 0 To DGVCPPunkte.RowCount - 1 'Start des Punktevergleiches der neu eingewiesenen Tabelle 
            For Idvgl As Integer = 4 To frmClubpunktsammler.DGVCPList.RowCount - 2 Step 2

                ' On a match the place goes in red into the row above the collector row and the
                ' points into the collector row; Exit For stops at the first match, and an
                ' unmatched ID writes nothing and shows no message.
                If frmClubpunktsammler.DGVCPList.Rows(Idvgl).Cells(3).Value = DGVCPPunkte.Rows(PunkteZeile).Cells(0).Value Then
                    frmClubpunktsammler.DGVCPList.Rows(Idvgl - 1).Cells(frmClubpunktsammler.DGVCPList.ColumnCount - 1).
                        Style.ForeColor = Color.Red
                    frmClubpunktsammler.DGVCPList.Rows(Idvgl - 1).Cells(frmClubpunktsammler.DGVCPList.ColumnCount - 1).
                        Value = DGVCPPunkte.Rows(PunkteZeile).Cells(1).Value
                    frmClubpunktsammler.DGVCPList.Rows(Idvgl).Cells(frmClubpunktsammler.DGVCPList.ColumnCount - 1).Value = DGVCPPunkte.Rows(PunkteZeile).Cells(2).Value
                    Exit For
                End If
            Next

        Next
        ' The filled column is saved before the sum steps run on frmClubpunktsammler; the first
        ' sum step runs only when more than six columns exist, then the fullness check runs and
        ' this form closes.
        frmClubpunktsammler.CPDateiUndNamenSichern()

        If frmClubpunktsammler.DGVCPList.ColumnCount > 6 Then
            frmClubpunktsammler.CPSpaltenSumCPUndCPSumNachEinreichung()
        End If
        frmClubpunktsammler.CPSummeUndSummeNachEinreichungBildenUAnhängen()
        test = 0
        frmClubpunktsammler.PrüfenObDieCPSammlerlisteVollIst()
        Me.Close()
    End Sub

    Private Sub lblHilfe_Click(sender As Object, e As EventArgs) Handles lblHilfe.Click
        ' Toggles the help label; the Hilfe menu item does the same.
        If lblHilfe.Visible = False Then
            lblHilfe.Visible = True
        Else : lblHilfe.Visible = False
        End If
    End Sub

    Private Sub HilfeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HilfeToolStripMenuItem.Click
        If lblHilfe.Visible = False Then
            lblHilfe.Visible = True
        Else : lblHilfe.Visible = False
        End If
    End Sub

    Private Sub BtmAender_Click(sender As Object, e As EventArgs) Handles BtmAender.Click
        ' Only the first selected row is handled: its values go back into the entry fields with
        ' the dot stripped from the place, and the row is removed, so an edit is re-added through
        ' Btmuebernehm.
        For AendSpaltr As Integer = 0 To DGVCPPunkte.RowCount - 1
            If DGVCPPunkte.Rows(AendSpaltr).Selected = True Then
                TBIDDBV.Text = DGVCPPunkte.Rows(AendSpaltr).Cells(0).Value
                TBPlatz.Text = Replace(DGVCPPunkte.Rows(AendSpaltr).Cells(1).Value, ".", "")
                TBCP.Text = DGVCPPunkte.Rows(AendSpaltr).Cells(2).Value
                DGVCPPunkte.Rows.Remove(DGVCPPunkte.Rows(AendSpaltr))
                TBIDDBV.Focus()
                Exit Sub
            End If
        Next
        MsgBox("Es ist keine Zeile markiert", MsgBoxStyle.Critical)
    End Sub

    Private Sub BtmLoesch_Click(sender As Object, e As EventArgs) Handles BtmLoesch.Click
        For AendSpaltr As Integer = 0 To DGVCPPunkte.RowCount - 1
            If DGVCPPunkte.Rows(AendSpaltr).Selected = True Then
                ' AbortRetryIgnore plus OkCancel equals the YesNoCancel value, so the dialog
                ' offers Yes, No and Cancel; only Yes reaches the delete branch.
                Dim AendLöschen As MsgBoxResult = MsgBox("Soll die Zeile " + DGVCPPunkte.Rows(AendSpaltr).Cells(0).Value + " wirklich gelöscht werden", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Critical + MsgBoxStyle.OkCancel)
                If AendLöschen = MsgBoxResult.No Or AendLöschen = MsgBoxResult.Cancel Then
                    Exit Sub
                Else : DGVCPPunkte.Rows.Remove(DGVCPPunkte.Rows(AendSpaltr))
                    SpalteUndSelektierung()
                    TBIDDBV.Focus()
                    Exit Sub
                End If
            End If
        Next
        MsgBox("Es ist keine Zeile markiert", MsgBoxStyle.Critical)
    End Sub
End Class
