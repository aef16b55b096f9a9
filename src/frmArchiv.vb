' Moves finished tournament folders and club point list files into yearly backup folders and back
' again. Tournament folders come from Turnier and club point files from Listen\Clubpunktsammler,
' both under the Alles Bridge 2.0 folder at the LW root. The year at the end of each backup name
' filters which items are offered. Items move by clicking between a candidate list box and an
' archive list box, and the archive buttons then move the chosen items on disk into a folder named
' after the text box. The restore part lists the backup folders, reads one, and moves single items
' back, with pruf1 carrying the chosen backup folder between those two clicks.
Imports System.IO

Public Class frmArchiv
    ''' <summary>
    ''' Root prefix copied from frmStart on load. Every path here is built by plain concatenation
    ''' with "Alles Bridge 2.0\", so it must already end with a separator.
    ''' </summary>
    Dim LW As String
    Dim st As System.IO.FileStream
    Dim Br As System.IO.BinaryReader
    Dim Bw As System.IO.BinaryWriter
    Dim Diro As System.IO.DirectoryInfo
    Dim Dat As System.IO.FileInfo
    Dim ClubNum As String
    ''' <summary>
    ''' pruf is scratch space for the year filter and the selected backup name. pruf1 keeps the
    ''' backup folder chosen in LiBoSichListen so that LiBoTurzurck_Click can build its source paths
    ''' later.
    ''' </summary>
    Dim pruf, pruf1 As String
    Dim antwort As MsgBoxResult

    Private Sub SeiteSchließenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SeiteSchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ProgrammBeendenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub frmArchiv_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LW = frmStart.LW
        ' The club point lists' folder is scanned when a name box is left; it exists only once the
        ' club point window has been opened.
        System.IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler")

        ' Default backup names end in the current year, so the year filter below picks this year's
        ' items. Both names contain "sicherung", so BtmListZeig finds them once they exist. The CP
        ' name also starts with "CP", which LiBoSichListen_Click uses to treat that backup as a
        ' file backup.
        TBTurSich.Text = "Turniersicherung" & Today.Year
        TBCPSich.Text = "CPListensicherung" & Today.Year
        TBTurSich.Focus()
    End Sub

    ''' <summary>
    ''' Toggles the help label. The label's own click handler does the same, so clicking the help
    ''' text hides it again.
    ''' </summary>
    Private Sub HilfeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HilfeToolStripMenuItem.Click

        If Not lblHilfe.Visible = True Then
            lblHilfe.Visible = True
        ElseIf lblHilfe.Visible = True Then
            lblHilfe.Visible = False
        End If

    End Sub

    Private Sub lblHilfe_Click(sender As System.Object, e As System.EventArgs) Handles lblHilfe.Click

        If Not lblHilfe.Visible = True Then
            lblHilfe.Visible = True
        ElseIf lblHilfe.Visible = True Then
            lblHilfe.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Enter rebuilds the tournament candidates from scratch. The focus change at the end raises
    ''' TBTurSich's Leave, which runs the same scan again, so the two handlers must stay in step.
    ''' </summary>
    Private Sub TBTurSich_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TBTurSich.KeyDown

        If e.KeyCode = Keys.Enter Then
            Dim dir As DirectoryInfo
            LiBoTurnList.Items.Clear()
            TBTurSich.ForeColor = Color.Black
            ' Mid is 1-based, so starting at Length-3 yields the last four characters as the year:
            ' "Turniersicherung2025" (20 chars) gives Mid(..., 17) = "2025". With fewer than 4
            ' characters the start is kept at 1, so the whole text is used.
            pruf = Mid(TBTurSich.Text, Math.Max(1, TBTurSich.Text.Length - 3))

            ' Listet alle Datein in einem Verzeichnis
            Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\" & "Turnier")
            For Each dir In Diro.GetDirectories()
                ' Only folders whose names begin with a type word and the year qualify. For
                ' example, with pruf "2025" the folder "Team 2025 ..." is listed but "Team 2024
                ' ..." is not. The double-space variant of Paar is matched as well, and StartsWith
                ' compares case-sensitively.
                If dir.Name.StartsWith("Paar " & pruf) Or dir.Name.StartsWith("Team " & pruf) Or dir.Name.StartsWith("Indi " & pruf) _
                        Or dir.Name.StartsWith("Paar  " & pruf) Then
                    LiBoTurnList.Items.Add(dir.Name)
                End If
            Next
            LiBoTurnList.Visible = True
            TBCPSich.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same scan as the Enter key. It then sends focus to the CP name box, so leaving the
    ''' tournament box always continues with the CP box.
    ''' </summary>
    Private Sub TBTurSich_Leave(sender As System.Object, e As System.EventArgs) Handles TBTurSich.Leave

        Dim dir As DirectoryInfo
        LiBoTurnList.Items.Clear()
        TBTurSich.ForeColor = Color.Black
        pruf = Mid(TBTurSich.Text, Math.Max(1, TBTurSich.Text.Length - 3))

        ' Listet alle Datein in einem Verzeichnis
        Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\" & "Turnier")
        For Each dir In Diro.GetDirectories()
            If dir.Name.StartsWith("Paar " & pruf) Or dir.Name.StartsWith("Team " & pruf) Or dir.Name.StartsWith("Indi " & pruf) _
                    Or dir.Name.StartsWith("Paar  " & pruf) Then
                LiBoTurnList.Items.Add(dir.Name)
            End If
        Next
        LiBoTurnList.Visible = True
        TBCPSich.Focus()
    End Sub

    ''' <summary>
    ''' Enter rebuilds the club point candidates. Focusing LiBoTurnList afterwards raises this box's
    ''' Leave, which scans a second time.
    ''' </summary>
    Private Sub TBCPSich_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TBCPSich.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim dir As FileInfo
            LiBoCPList.Items.Clear()
            pruf = Mid(TBCPSich.Text, Math.Max(1, TBCPSich.Text.Length - 3))
            TBCPSich.ForeColor = Color.Black

            ' Listet alle Datein in einem Verzeichnis
            Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\" & "Listen\Clubpunktsammler")
            For Each dir In Diro.GetFiles()
                ' InStr returns the 1-based match position or 0, and Or on those integers is
                ' bitwise. The If is therefore true when either text occurs anywhere in the file
                ' name; for example, position 1 Or 0 gives 1.
                If InStr(dir.Name, "CP-DBV-" & pruf) Or InStr(dir.Name, "CP-Sammler" & pruf) Then
                    LiBoCPList.Items.Add(dir.Name)
                End If
            Next
            LiBoCPList.Visible = True
            LiBoTurnList.Focus()
        End If
    End Sub

    Private Sub TBCPSich_Leave(sender As System.Object, e As System.EventArgs) Handles TBCPSich.Leave

        Dim dir As FileInfo
        LiBoCPList.Items.Clear()
        pruf = Mid(TBCPSich.Text, Math.Max(1, TBCPSich.Text.Length - 3))
        TBCPSich.ForeColor = Color.Black

        ' Listet alle Datein in einem Verzeichnis
        Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\" & "Listen\Clubpunktsammler")
        For Each dir In Diro.GetFiles()
            If InStr(dir.Name, "CP-DBV-" & pruf) Or InStr(dir.Name, "CP-Sammler" & pruf) Then
                LiBoCPList.Items.Add(dir.Name)
            End If
        Next
        LiBoCPList.Visible = True
        LiBoTurnList.Focus()
    End Sub

    ''' <summary>
    ''' With no selection, SelectedItem is Nothing and Items.Add throws ArgumentNullException, which
    ''' the empty Catch swallows, so a click on an empty spot changes nothing. The same holds for
    ''' the three handlers below, which move items in the other directions.
    ''' </summary>
    Private Sub LiBoTurnList_Click(sender As System.Object, e As System.EventArgs) Handles LiBoTurnList.Click
        Try
            LiBoTurArchiv.Items.Add(LiBoTurnList.SelectedItem)
            LiBoTurnList.Items.Remove(LiBoTurnList.SelectedItem)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LiBoCPList_Click(sender As System.Object, e As System.EventArgs) Handles LiBoCPList.Click
        Try
            LiBoCPArchiv.Items.Add(LiBoCPList.SelectedItem)
            LiBoCPList.Items.Remove(LiBoCPList.SelectedItem)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LiBoTurArchiv_Click(sender As System.Object, e As System.EventArgs) Handles LiBoTurArchiv.Click
        Try
            LiBoTurnList.Items.Add(LiBoTurArchiv.SelectedItem)
            LiBoTurArchiv.Items.Remove(LiBoTurArchiv.SelectedItem)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LiBoCPArchiv_Click(sender As System.Object, e As System.EventArgs) Handles LiBoCPArchiv.Click
        Try
            LiBoCPList.Items.Add(LiBoCPArchiv.SelectedItem)
            LiBoCPArchiv.Items.Remove(LiBoCPArchiv.SelectedItem)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtmTurAlle_Click(sender As System.Object, e As System.EventArgs) Handles BtmTurAlle.Click

        ' Items are copied first and the source is cleared afterwards, because removing from the
        ' collection inside For Each would break the enumeration.
        For Each Item As Object In LiBoTurnList.Items
            LiBoTurArchiv.Items.Add(Item)
        Next

        LiBoTurnList.Items.Clear()
    End Sub

    Private Sub BtmAllCPArch_Click(sender As System.Object, e As System.EventArgs) Handles BtmAllCP.Click

        For Each Item As Object In LiBoCPList.Items
            LiBoCPArchiv.Items.Add(Item)
        Next

        LiBoCPList.Items.Clear()
    End Sub

    Private Sub BtmTurArch_Click(sender As System.Object, e As System.EventArgs) Handles BtmTurArch.Click

        If LiBoTurArchiv.Items.Count <= 0 Then
            Exit Sub
        End If

        ' The backup folder is named exactly as the text box reads, for example
        ' "Turniersicherung2025" under Alles Bridge 2.0.
        Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\" & TBTurSich.Text)
        If Diro.Exists Then
        Else
            System.IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\" & TBTurSich.Text)
        End If

        For Each Item As Object In LiBoTurArchiv.Items
            Diro = New System.IO.DirectoryInfo(LW + "Alles Bridge 2.0\" + TBTurSich.Text + "\" + Item)
            ' A folder whose name is already present in the backup stays where it is in Turnier,
            ' so an existing backup folder is never overwritten.
            If Diro.Exists Then
            Else
                System.IO.Directory.Move(LW + "Alles Bridge 2.0\" + "Turnier\" + Item, LW + "Alles Bridge 2.0\" + TBTurSich.Text + "\" + Item)
            End If
        Next

        LiBoTurArchiv.Items.Clear()
        ' File.Delete does not throw when the file is absent, so this step also runs when no such
        ' file exists.
        System.IO.File.Delete(LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\TurSich.bri")

        MsgBox("Die Turniere wurden unter >" & LW & "Alles Bridge 2.0\" & TBTurSich.Text & " < gesichert")

    End Sub

    Private Sub BtmCPArch_Click(sender As System.Object, e As System.EventArgs) Handles BtmCPArch.Click

        If LiBoCPArchiv.Items.Count <= 0 Then
            Exit Sub
        End If

        Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\" & TBCPSich.Text)
        If Diro.Exists Then
        Else
            System.IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\" & TBCPSich.Text)
        End If

        For Each Item As Object In LiBoCPArchiv.Items
            ' Each file is moved under its bare list name from the club point folder into the
            ' backup folder.
            System.IO.File.Move(LW + "Alles Bridge 2.0\" + "Listen\Clubpunktsammler\" + Item, LW + "Alles Bridge 2.0\" + TBCPSich.Text + "\" + Item)
        Next
        LiBoCPArchiv.Items.Clear()
        MsgBox("Die CP-Listen wurden unter >" & LW & "Alles Bridge 2.0\" & TBCPSich.Text & " < gesichert")
    End Sub

    Private Sub BtmListZeig_Click(sender As System.Object, e As System.EventArgs) Handles BtmListZeig.Click
        Dim dir As DirectoryInfo
        LiBoSichListen.Items.Clear()

        ' Listet alle Datein in einem Verzeichnis
        Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\")
        For Each dir In Diro.GetDirectories()
            ' InStr uses case-sensitive binary compare by default, so only folders containing
            ' lowercase "sicherung" count. Both default backup names meet this.
            If InStr(dir.Name, "sicherung") Then
                LiBoSichListen.Items.Add(dir.Name)
            End If
        Next
        If LiBoSichListen.Items.Count = 0 Then
            MsgBox("Es ist kein Archiv vorhanden", MsgBoxStyle.Critical)
        Else
            LiBoSichListen.Visible = True
        End If
    End Sub

    Private Sub LiBoSichListen_Click(sender As System.Object, e As System.EventArgs) Handles LiBoSichListen.Click

        LiBoTurzurck.Items.Clear()
        Try
            pruf = LiBoSichListen.SelectedItem.ToString
            pruf1 = pruf
            ' A backup whose name starts with "CP" holds club point files; any other backup holds
            ' tournament folders, so either its files or its subfolders are listed. The Catch
            ' covers a click with no selection.
            If LiBoSichListen.SelectedItem.ToString.StartsWith("CP") Then
                Dim dir As FileInfo

                ' Listet alle Datein in einem Verzeichnis
                Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\" & LiBoSichListen.SelectedItem.ToString)
                For Each dir In Diro.GetFiles()
                    ' The items are the bare names, which the click handler joins to the paths
                    ' (ToString of a FileInfo/DirectoryInfo is the full path under Mono).
                    LiBoTurzurck.Items.Add(dir.Name)
                Next
            Else
                Dim dir As DirectoryInfo
                ' Listet alle Datein in einem Verzeichnis
                Diro = New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\" & LiBoSichListen.SelectedItem.ToString)
                For Each dir In Diro.GetDirectories()
                    LiBoTurzurck.Items.Add(dir.Name)
                Next
            End If
            LiBoTurzurck.Visible = True
            LiBoSichListen.Visible = False
        Catch ex As Exception

        End Try

    End Sub

    Private Sub LiBoTurzurck_Click(sender As System.Object, e As System.EventArgs) Handles LiBoTurzurck.Click
        Try
            ' The kind of item is decided by the item's own name: club point files start with
            ' "CP", tournament folders with Paar, Team or Indi. The item is moved back to its
            ' working folder and added to the matching candidate list.
            If LiBoTurzurck.SelectedItem.ToString.StartsWith("CP") Then
                System.IO.File.Move(LW & "Alles Bridge 2.0\" & pruf1 & "\" & LiBoTurzurck.SelectedItem.ToString, _
                                    LW & "Alles Bridge 2.0\Listen\Clubpunktsammler\" & LiBoTurzurck.SelectedItem.ToString)
                LiBoCPList.Items.Add(LiBoTurzurck.SelectedItem.ToString)
                LiBoTurzurck.Items.Remove(LiBoTurzurck.SelectedItem)
                ' After the last item is restored, the emptied backup folder is removed.
                ' Directory.Delete without the recursive flag removes only an empty folder, and
                ' any exception ends in the Catch.
                If LiBoTurzurck.Items.Count <= 0 Then System.IO.Directory.Delete(LW & "Alles Bridge 2.0\" & pruf1)
            Else
                System.IO.Directory.Move(LW & "Alles Bridge 2.0\" & pruf1 & "\" & LiBoTurzurck.SelectedItem.ToString, _
                                         LW & "Alles Bridge 2.0\Turnier\" & LiBoTurzurck.SelectedItem.ToString)
                LiBoTurnList.Items.Add(LiBoTurzurck.SelectedItem.ToString)
                LiBoTurzurck.Items.Remove(LiBoTurzurck.SelectedItem)
                If LiBoTurzurck.Items.Count <= 0 Then System.IO.Directory.Delete(LW & "Alles Bridge 2.0\" & pruf1)
            End If
        Catch ex As Exception

        End Try

    End Sub

End Class
