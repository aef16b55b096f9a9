' Manages member lists for a Windows Forms grid and stores each list as a binary .bri file under
' the Listen\Mitglieder folder of the base path LW. Aktuell.bri holds only the name of the default
' list, and Load reads that list through DieAktuelleMitgliederlisteEinlesen. If no list can be
' loaded, Load offers to import one from the fixed folder on drive C. Each edit (add, overwrite or
' delete a row) re-sorts or renumbers the grid and then rewrites the whole file through
' Mitgliederdateisichern. Printing uses seite and zähl as state that carries over between
' PrintPage calls.
Imports System.IO
Imports System.Drawing.Printing
Public Class frmMitglieder
    ''' <summary>
    ''' Base path prefix copied from frmStart.LW; every file path in this form is built by
    ''' concatenating it with a relative folder, so it must end in a separator.
    ''' </summary>
    Public LW As String
    ''' <summary>
    ''' The stream, reader and writer fields are reused by every load and save; each use opens a
    ''' fresh stream and closes it through the reader or writer before the next one starts.
    ''' </summary>
    Public st As FileStream
    Public Br As BinaryReader
    Public Bw As BinaryWriter
    Public Diro As DirectoryInfo
    Public Dat As FileInfo
    ''' <summary>
    ''' Holds the result of the most recent MsgBox; several handlers overwrite it in turn.
    ''' </summary>
    Dim antwort As MsgBoxResult
    Dim pruf As String
    ''' <summary>
    ''' Remaining page estimate set by ListeDruckenToolStripMenuItem_Click and counted down by
    ''' PrintPage.
    ''' </summary>
    Dim seite As Integer
    ''' <summary>
    ''' Index of the next grid row to print; it persists across PrintPage calls so each page
    ''' continues where the previous one stopped.
    ''' </summary>
    Dim zähl As Integer
    ''' <summary>
    ''' Set to 1 by DieAktuelleMitgliederlisteEinlesen when no default list could be loaded, which
    ''' makes Load offer the import.
    ''' </summary>
    Public test As Integer
    Private Sub frmMitgliederliste_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag is reset before reading so an earlier failed load does not trigger the import
        ' prompt again.
        test = 0
        DieAktuelleMitgliederlisteEinlesen()
        If test = 0 Then
            CBAnrede.Text = ""
            TBMitGliedName.Text = ""
            TBMitGliedVorname.Text = ""
            TBDBVID.Text = ""

            CBAnrede.Focus()
            Exit Sub
        End If
        ' This point is reached only when no default list or its file exists; the import reads
        ' from the fixed folder on drive C, not from LW.
        antwort = MsgBox("Soll die Liste aus >Alles Bridge< übernommen werden?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Critical, "Achtung,denn: Programm soll beendet werden!")
        If antwort = MsgBoxResult.No Or antwort = MsgBoxResult.Cancel Then
            CBAnrede.Text = ""
            TBMitGliedName.Text = ""
            TBMitGliedVorname.Text = ""
            TBDBVID.Text = ""

            CBAnrede.Focus()
            Exit Sub
        End If
        If antwort = MsgBoxResult.Yes Then
            Dim h As Integer
            Dat = New FileInfo("C:\Alles Bridge\Listen\Mitglieder\Turniermitglieder.bri")
            If Dat.Exists = True Then
                st = New FileStream("C:\Alles Bridge\Listen\Mitglieder\Turniermitglieder.bri", FileMode.Open, FileAccess.Read)
                Br = New System.IO.BinaryReader(st)

                ' The import format has an Int32 row count followed by four strings per row, with
                ' no stored row number, unlike the files written by Mitgliederdateisichern.
                h = Br.ReadInt32

                For y = 0 To h - 1
                    DGVMitGlied.Rows.Add(Nothing, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString)
                    ' The placeholder "leer" stands for an empty cell in the file format; it is
                    ' turned back into an empty cell here so it never shows in the grid.
                    If DGVMitGlied.Rows(y).Cells(1).Value = "leer" Then
                        DGVMitGlied.Rows(y).Cells(1).Value = Nothing
                    End If
                    If DGVMitGlied.Rows(y).Cells(2).Value = "leer" Then
                        DGVMitGlied.Rows(y).Cells(2).Value = Nothing
                    End If
                    If DGVMitGlied.Rows(y).Cells(3).Value = "leer" Then
                        DGVMitGlied.Rows(y).Cells(3).Value = Nothing
                    End If
                    If DGVMitGlied.Rows(y).Cells(4).Value = "leer" Then
                        DGVMitGlied.Rows(y).Cells(4).Value = Nothing
                    End If
                Next y
                Br.Close()
                ' Row numbers are assigned after the read because the import file does not contain
                ' them.
                For y = 0 To h - 1
                    DGVMitGlied.Rows(y).Cells(0).Value = y + 1
                    DGVMitGlied.Rows(y).Selected = False
                Next y
                ' The grid's last row is the new-entry row; shrinking it to one pixel hides it
                ' while keeping the RowCount - 1 counts used throughout this form valid.
                DGVMitGlied.Rows(DGVMitGlied.RowCount - 1).Height = 1
                TBListNam.Text = "Turniermitglieder"

                ' Both folder levels are created if missing before Aktuell.bri and the list file
                ' are written, since FileStream does not create directories.
                Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Listen")
                If Diro.Exists = True Then
                Else
                    Directory.CreateDirectory(LW & "Alles Bridge 2.0\Listen")
                End If

                Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder")
                If Diro.Exists = True Then
                Else
                    Directory.CreateDirectory(LW & "Alles Bridge 2.0\Listen\Mitglieder")
                End If
                ' Makes the imported list the default by storing its name, then saves the grid
                ' under that name in the LW folder.
                st = New FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri", FileMode.OpenOrCreate, FileAccess.Write)
                Bw = New BinaryWriter(st)
                Bw.Write(TBListNam.Text)
                Bw.Close()
                Mitgliederdateisichern()
                TBListNam.Text = "Turniermitglieder"

                CBAnrede.Text = ""
                TBMitGliedName.Text = ""
                TBMitGliedVorname.Text = ""
                TBDBVID.Text = ""

                CBAnrede.Focus()
                Exit Sub

            Else
                MsgBox("Es ist keine Turniermitgliederliste vorhanden", MsgBoxStyle.Critical, "Achtung,denn: ")
            End If
        End If
        CBAnrede.Text = ""
        TBMitGliedName.Text = ""
        TBMitGliedVorname.Text = ""
        TBDBVID.Text = ""


        CBAnrede.Focus()
    End Sub
    ''' <summary>
    ''' Loads the default list: it reads the list name from Aktuell.bri, then reads the list file of
    ''' that name. On success it returns early; if either file is missing, it falls through and sets
    ''' test to 1.
    ''' </summary>
    Public Sub DieAktuelleMitgliederlisteEinlesen()
        LW = frmStart.LW
        DGVMitGlied.Rows.Clear()
        ' Der Ordner der Listen muss schon vor der ersten Sicherung vorhanden sein
        Directory.CreateDirectory(LW & "Alles Bridge 2.0\Listen\Mitglieder")
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri")
        If Dat.Exists = True Then
            st = New FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri", FileMode.Open, FileAccess.Read)
            Br = New System.IO.BinaryReader(st)
            TBListNam.Text = Br.ReadString()
            Br.Close()
            Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & TBListNam.Text & ".bri")
            If Dat.Exists = True Then
                st = New FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & TBListNam.Text & ".bri", FileMode.Open, FileAccess.Read)
                Br = New System.IO.BinaryReader(st)

                ' Saved list format: Int32 count, then per row an Int32 number and four strings
                ' (Anrede, name, first name, DBV ID).
                Dim z = Br.ReadInt32

                For y = 0 To z - 1
                    DGVMitGlied.Rows.Add(Br.ReadInt32, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString)
                    If DGVMitGlied.Rows(y).Cells(1).Value = "leer" Then
                        DGVMitGlied.Rows(y).Cells(1).Value = Nothing
                    End If
                    If DGVMitGlied.Rows(y).Cells(2).Value = "leer" Then
                        DGVMitGlied.Rows(y).Cells(2).Value = Nothing
                    End If
                    If DGVMitGlied.Rows(y).Cells(3).Value = "leer" Then
                        DGVMitGlied.Rows(y).Cells(3).Value = Nothing
                    End If
                    If DGVMitGlied.Rows(y).Cells(4).Value = "leer" Then
                        DGVMitGlied.Rows(y).Cells(4).Value = Nothing
                    End If
                    DGVMitGlied.Rows(y).Selected = False
                Next y
                Br.Close()
                DGVMitGlied.Rows(DGVMitGlied.RowCount - 1).Height = 1

                Exit Sub
            End If
        End If
        test = 1

    End Sub
    Private Sub SeiteSchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeiteSchließenToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End

    End Sub

    ''' <summary>
    ''' Rewrites the file named after TBListNam with the grid contents. The header count is RowCount
    ''' - 1, which leaves out the hidden new-entry row. Empty text cells are written as "leer", so a
    ''' reader can always call ReadString four times per row.
    ''' </summary>
    Public Sub Mitgliederdateisichern()
        LW = frmStart.LW
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & TBListNam.Text & ".bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        Bw.Write(DGVMitGlied.RowCount - 1)
        For zeile = 0 To (DGVMitGlied.RowCount - 1)
            For Spalte = 0 To 4
                If Spalte = 0 Then
                    ' Column 0 is the running number and is written as Int32; columns 1 to 4 are
                    ' written as strings.
                    Bw.Write(CInt(DGVMitGlied.Rows(zeile).Cells(Spalte).Value))
                Else
                    pruf = DGVMitGlied.Rows(zeile).Cells(Spalte).Value
                    If pruf = Nothing Then
                        pruf = "leer"
                    End If
                    Bw.Write(pruf)
                End If
            Next Spalte
        Next zeile
        Bw.Close()
    End Sub

    ''' <summary>
    ''' Enter moves focus along the entry fields: Anrede, name, first name, DBV ID. Enter in the DBV
    ''' ID box commits the row.
    ''' </summary>
    Private Sub CBAnrede_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CBAnrede.KeyDown
        If e.KeyCode = Keys.Enter Then
            TBMitGliedName.Focus()
            Exit Sub
        End If

    End Sub


    Private Sub TBMitGliedName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBMitGliedName.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Any space in the name is rejected, so titles must be attached with a comma, as in
            ' "Müller,Dr".
            If InStr(TBMitGliedName.Text, " ") Then
                MsgBox("Bitte keinen Abstand lassen", MsgBoxStyle.Critical, "Achtung,denn: ")
                TBMitGliedName.Focus()
                Exit Sub
            End If
            If TBMitGliedName.Text.StartsWith("Dr ") Or TBMitGliedName.Text.StartsWith("Dr. ") _
            Or TBMitGliedName.Text.StartsWith("Prof ") Or TBMitGliedName.Text.StartsWith("Prof. ") Then
                MsgBox("Titel und/oder Kürzel bitte mit Komma am Namen anhängen" & vbCrLf & vbLf & _
                        "z.B. Müller,Dr oder Müller,A", MsgBoxStyle.Critical, "Achtung,denn: ")
                TBMitGliedName.Focus()
                Exit Sub
            End If
            TBMitGliedVorname.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub TBMitGliedVorname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBMitGliedVorname.KeyDown
        If e.KeyCode = Keys.Enter Then
            TBDBVID.Focus()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Enter here validates the entry fields, adds the member to the grid, sorts and renumbers the
    ''' rows, and saves the file.
    ''' </summary>
    Private Sub TBDBVID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBDBVID.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Only IDs shorter than six characters pass. "12345" is accepted and "123456" is
            ' rejected; an empty ID also passes.
            If Not TBDBVID.TextLength < 6 Then
                MsgBox("Die DBV-Nummer hat zu viele Ziffern" & vbCrLf & vbLf & _
                        "wenn der/die Teilnehmer/in keine DBV-ID hat, geben Sie XXXXX oder xxxxx ein!" & vbCrLf & vbLf & _
                        "Clubpunkte werden nur mit DBV-ID vergeben!", MsgBoxStyle.Critical, "Achtung,denn: ")
                TBDBVID.Focus()
                Exit Sub
            End If
            ' The entry is refused only when Anrede, name and first name are all empty; the DBV ID
            ' alone does not count.
            If CBAnrede.Text = "" And TBMitGliedName.Text = "" And TBMitGliedVorname.Text = "" Then
                MsgBox("Es ist keine Eingabe vorhanden", MsgBoxStyle.Critical, "Achtung,denn: ")
                CBAnrede.Focus()
                Exit Sub
            End If
            ' A leading title is moved to the end after a comma. "Dr.Müller" becomes Mid(...,4) =
            ' "Müller" plus ",Dr", and "Prof.Schmidt" becomes Mid(...,6) = "Schmidt" plus ",Prof".
            If TBMitGliedName.Text.StartsWith("Dr.") Or TBMitGliedName.Text.StartsWith("Dr ") Then
                TBMitGliedName.Text = Mid(TBMitGliedName.Text, 4) + ",Dr"
            ElseIf TBMitGliedName.Text.StartsWith("Prof.") Or TBMitGliedName.Text.StartsWith("Prof ") Then
                TBMitGliedName.Text = Mid(TBMitGliedName.Text, 6) + ",Prof"
            End If
            ' A duplicate is a row with the same name and first name. Answering Yes removes the
            ' old row so the new data replaces it; No or Cancel leaves the grid and the entry
            ' fields unchanged.
            For f = 0 To DGVMitGlied.RowCount - 2
                If DGVMitGlied.Rows(f).Cells(2).Value = TBMitGliedName.Text And DGVMitGlied.Rows(f).Cells(3).Value = TBMitGliedVorname.Text Then
                    antwort = MsgBox("Der Name ist vorhanden!" & vbCrLf & vbLf & "Soll der Name überschrieben werden?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Critical, "Achtung,denn: ")
                    If antwort = MsgBoxResult.No Or antwort = MsgBoxResult.Cancel Then Exit Sub
                    If antwort = MsgBoxResult.Yes Then
                        DGVMitGlied.Rows.Remove(DGVMitGlied.Rows(f))
                        Exit For
                    End If
                End If
            Next f
            DGVMitGlied.Rows.Add(Nothing, CBAnrede.Text, TBMitGliedName.Text, TBMitGliedVorname.Text, TBDBVID.Text)
            DGVMitGlied.CurrentRow.Selected = False
            ' The grid is sorted by name (column 2) before numbering, so the running numbers
            ' follow alphabetical order.
            DGVMitGlied.Sort(DGVMitGlied.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
            ' Only rows up to RowCount - 2 are renumbered, which skips the hidden new-entry row.
            For f = 0 To DGVMitGlied.RowCount - 2
                DGVMitGlied.Rows(f).Cells(0).Value = f + 1
                DGVMitGlied.Rows(f).Selected = False
            Next f
            DGVMitGlied.Rows(DGVMitGlied.RowCount - 1).Height = 1
            Mitgliederdateisichern()
            CBAnrede.Text = ""
            TBMitGliedName.Text = ""
            TBMitGliedVorname.Text = ""
            TBDBVID.Text = ""

            CBAnrede.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub BtmZeillösch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmZeillösch.Click


        ' Deletes the row at the grid's current position after confirmation, renumbers the
        ' remaining rows and saves the file at once.
        Dim f As Integer = DGVMitGlied.CurrentRow.Index
        ' The last row is the hidden new-entry row and cannot be removed.
        If f = DGVMitGlied.RowCount - 1 Then
            MsgBox("Die letzte Zeile kann nicht gelöscht werden", MsgBoxStyle.Critical, "Achtung,denn: ")
            CBAnrede.Focus()
            Exit Sub
        End If
        Dim pruf As String = DGVMitGlied.Rows(f).Cells(1).Value + " " _
        + DGVMitGlied.Rows(f).Cells(2).Value
        antwort = MsgBox("Soll die Zeile >" & pruf & " < wirklich gelöscht werden?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Achtung,denn: ")
        If antwort = MsgBoxResult.No Or antwort = MsgBoxResult.Cancel Then Exit Sub
        If antwort = MsgBoxResult.Yes Then
            DGVMitGlied.Rows.Remove(DGVMitGlied.Rows(f))
            For zeile = 0 To DGVMitGlied.RowCount - 2
                DGVMitGlied.Rows(zeile).Cells(0).Value = zeile + 1
                DGVMitGlied.Rows(zeile).Selected = False
            Next
        Else
            Exit Sub

        End If

        Mitgliederdateisichern()
        CBAnrede.Text = ""
        TBMitGliedName.Text = ""
        TBMitGliedVorname.Text = ""
        TBDBVID.Text = ""

        CBAnrede.Focus()
    End Sub

    Private Sub LLDBVID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LLDBVID.Click
        Try
            ' Opens the DBV number web page in the default browser; any exception from the start
            ' call shows the connection hint instead.
            System.Diagnostics.Process.Start("http://www.bridge-verband.de/web/dbvnr/")
            TBDBVID.Focus()
        Catch ex As Exception
            MsgBox("Bitte die Internet-Verbindung prüfen", MsgBoxStyle.Critical, "Achtung,denn: ")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Moves the first selected row back into the entry fields and removes it from the grid so it
    ''' can be edited. The file still holds the old row until the next save, which happens when the
    ''' edited row is committed with Enter in the DBV ID box.
    ''' </summary>
    Private Sub Btmaenddern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btmaenddern.Click
        ' Refuses to run while the entry fields hold data, so unsaved input is not overwritten.
        If CBAnrede.Text <> Nothing Or TBMitGliedName.Text <> Nothing Or TBMitGliedVorname.Text <> Nothing Or TBDBVID.Text <> Nothing Then
            MsgBox("In der Aufnahmezeile sind noch Daten vorhanden", MsgBoxStyle.Critical, "Achtung,denn: ")
            Exit Sub
        Else
            For f = 0 To DGVMitGlied.RowCount - 2
                If DGVMitGlied.Rows(f).Selected = True Then
                    CBAnrede.Text = DGVMitGlied.Rows(f).Cells(1).Value
                    TBMitGliedName.Text = DGVMitGlied.Rows(f).Cells(2).Value
                    TBMitGliedVorname.Text = DGVMitGlied.Rows(f).Cells(3).Value
                    TBDBVID.Text = DGVMitGlied.Rows(f).Cells(4).Value
                    DGVMitGlied.Rows.Remove(DGVMitGlied.Rows(f))
                    CBAnrede.Focus()
                    Exit Sub
                End If
            Next
            MsgBox("Es ist keine Zeile zum Ändern markiert", MsgBoxStyle.Critical, "Achtung,denn: ")
        End If
    End Sub

    ''' <summary>
    ''' Both the menu item and the label toggle the visibility of the help label.
    ''' </summary>
    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        If lblHilfeMitgliedNamenEingeben.Visible = False Then
            lblHilfeMitgliedNamenEingeben.Visible = True
            Exit Sub
        End If
        lblHilfeMitgliedNamenEingeben.Visible = False
    End Sub

    Private Sub lblHilfeMitgliedNamenEingeben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHilfeMitgliedNamenEingeben.Click
        If lblHilfeMitgliedNamenEingeben.Visible = False Then
            lblHilfeMitgliedNamenEingeben.Visible = True
            Exit Sub
        End If
        lblHilfeMitgliedNamenEingeben.Visible = False
    End Sub

    ''' <summary>
    ''' Lists the importable list files from the fixed folder on drive C, leaving out Aktuell.bri,
    ''' and shows them in a list box for selection.
    ''' </summary>
    Private Sub EineMigliederlisteAusAllesBridgeÜbernehmenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EineMigliederlisteAusAllesBridgeÜbernehmenToolStripMenuItem.Click
        LiBoABList.Items.Clear()
        Diro = New DirectoryInfo("C:\Alles Bridge\Listen\Mitglieder")

        If Diro.Exists = True Then
            For Each Datei In Diro.GetFiles
                If Datei.Name = "Aktuell.bri" Then
                Else

                    ' Mid(name, 1, Len - 4) cuts the four-character ".bri" extension, so
                    ' "Club.bri" is listed as "Club".
                    LiBoABList.Items.Add(Mid(Datei.Name, 1, Len(Datei.Name) - 4))
                End If
            Next
            ' The list box gets 22 pixels per entry, limited to 120..680. For example, 3 entries
            ' give 66, raised to 120, and 40 entries give 880, cut to 680.
            LiBoABList.Height = LiBoABList.Items.Count * 22
            If LiBoABList.Height > 680 Then
                LiBoABList.Height = 680
            End If
            If LiBoABList.Height <= 120 Then LiBoABList.Height = 120

            LiBoABList.Visible = True
            If LiBoABList.Items.Count < 1 Then
                MsgBox("Es ist keine Mitgliederliste vorhanden", MsgBoxStyle.Critical, "Achtung,denn: ")
            End If
        Else
            MsgBox("In >Alles Bridge< ist keine Mitgliederliste vorhanden", MsgBoxStyle.Critical, "Achtung,denn: ")
        End If
    End Sub

    ''' <summary>
    ''' Loads the chosen import file into the grid and sets it as the list name. Nothing is written
    ''' here; the list is first saved under that name in the LW folder when a later edit calls
    ''' Mitgliederdateisichern.
    ''' </summary>
    Private Sub LiBoABList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LiBoABList.Click
        Dim LiName As String = LiBoABList.SelectedItem

        ' No selection (-1) closes the list without loading.
        If LiBoABList.SelectedIndex < 0 Then
            LiBoABList.Visible = False
            Exit Sub
        End If

        DGVMitGlied.Rows.Clear()
        st = New FileStream("C:\Alles Bridge\Listen\Mitglieder\" & LiName & ".bri", FileMode.Open, FileAccess.Read)

        Br = New System.IO.BinaryReader(st)

        Dim z = Br.ReadInt32

        For y = 0 To z - 1
            DGVMitGlied.Rows.Add(Nothing, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString)
            If DGVMitGlied.Rows(y).Cells(1).Value = "leer" Then
                DGVMitGlied.Rows(y).Cells(1).Value = Nothing
            End If
            If DGVMitGlied.Rows(y).Cells(2).Value = "leer" Then
                DGVMitGlied.Rows(y).Cells(2).Value = Nothing
            End If
            If DGVMitGlied.Rows(y).Cells(3).Value = "leer" Then
                DGVMitGlied.Rows(y).Cells(3).Value = Nothing
            End If
            If DGVMitGlied.Rows(y).Cells(4).Value = "leer" Then
                DGVMitGlied.Rows(y).Cells(4).Value = Nothing
            End If
        Next y
        Br.Close()
        For y = 0 To z - 1
            DGVMitGlied.Rows(y).Cells(0).Value = y + 1
        Next y
        DGVMitGlied.Rows(DGVMitGlied.RowCount - 1).Height = 1
        TBListNam.Text = LiName
        LiBoABList.Visible = False

    End Sub

    ''' <summary>
    ''' Offers the lists saved under LW (every file except Aktuell.bri) for opening. If there are
    ''' none, the box is hidden again after the message.
    ''' </summary>
    Private Sub EineVorhandeneListeBearbeitenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EineVorhandeneListeBearbeitenToolStripMenuItem.Click

        LiBoVorhList.Items.Clear()

        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder")

        For Each Datei In Diro.GetFiles
            If Datei.Name = "Aktuell.bri" Then
            Else

                LiBoVorhList.Items.Add(Mid(Datei.Name, 1, Len(Datei.Name) - 4))
            End If

        Next
        LiBoVorhList.Height = LiBoVorhList.Items.Count * 22
        If LiBoVorhList.Height > 680 Then
            LiBoVorhList.Height = 680
        End If
        If LiBoVorhList.Height <= 120 Then LiBoVorhList.Height = 120
        LiBoVorhList.Visible = True
        If LiBoVorhList.Items.Count < 1 Then
            MsgBox("Es sind keine Turniere vorhanden!", MsgBoxStyle.Critical, "Achtung,denn: ")
            LiBoVorhList.Visible = False
            Exit Sub
        Else
            LiBoVorhList.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Opens the chosen saved list. Choosing the list that is already shown asks before reloading
    ''' it over the grid. Afterwards the user can make it the default by writing its name to
    ''' Aktuell.bri.
    ''' </summary>
    Private Sub LiBoVorhList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LiBoVorhList.SelectedIndexChanged

        pruf = LiBoVorhList.SelectedItem
        If pruf = Nothing Then
            LiBoVorhList.Visible = False
            TBMitGliedName.Focus()
            Exit Sub
        End If
        If TBListNam.Text = pruf Then
            antwort = MsgBox("Die gewählte Liste ist geöffnet" & vbCrLf & vbLf & "Soll die vorhandene Liste überschrieben werden?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Critical, "Achtung,denn: ")
            If antwort = MsgBoxResult.No Or antwort = MsgBoxResult.Cancel Then
                LiBoVorhList.Visible = False
                CBAnrede.Focus()
                Exit Sub
            End If

        End If
        TBListNam.Text = pruf

        DGVMitGlied.Rows.Clear()
        st = New FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & pruf & ".bri", FileMode.Open, FileAccess.Read)
        Br = New System.IO.BinaryReader(st)

        Dim anzahllisten As Integer = Br.ReadInt32
        ' A stored count below 1 skips the row loop, leaving only the new-entry row.
        If anzahllisten < 1 Then
        Else

            For y = 0 To anzahllisten - 1
                DGVMitGlied.Rows.Add(Br.ReadInt32, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString)
                If DGVMitGlied.Rows(y).Cells(1).Value = "leer" Then
                    DGVMitGlied.Rows(y).Cells(1).Value = Nothing
                End If
                If DGVMitGlied.Rows(y).Cells(2).Value = "leer" Then
                    DGVMitGlied.Rows(y).Cells(2).Value = Nothing
                End If
                If DGVMitGlied.Rows(y).Cells(3).Value = "leer" Then
                    DGVMitGlied.Rows(y).Cells(3).Value = Nothing
                End If
                If DGVMitGlied.Rows(y).Cells(4).Value = "leer" Then
                    DGVMitGlied.Rows(y).Cells(4).Value = Nothing
                End If

            Next y
        End If
        Br.Close()
        DGVMitGlied.Rows(DGVMitGlied.RowCount - 1).Height = 1

        antwort = MsgBox("Soll diese Liste als Standardliste festgelegt werden?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Achtung,denn: ")
        If antwort = MsgBoxResult.No Then

        ElseIf antwort = MsgBoxResult.Yes Then
            st = New FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri", FileMode.OpenOrCreate, FileAccess.Write)
            Bw = New BinaryWriter(st)
            Bw.Write(TBListNam.Text)
            Bw.Close()

        End If
        LiBoVorhList.Visible = False
        CBAnrede.Text = ""
        TBMitGliedName.Text = ""
        TBMitGliedVorname.Text = ""
        TBDBVID.Text = ""

        CBAnrede.Focus()
    End Sub

    ''' <summary>
    ''' Clears the list name, the entry fields and the grid so a new list can be named. Nothing is
    ''' written until Enter is pressed in TBListNam.
    ''' </summary>
    Private Sub EineNeueMitgliederlisteErstellenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EineNeueMitgliederlisteErstellenToolStripMenuItem.Click
        TBListNam.Text = ""
        CBAnrede.Text = ""
        TBMitGliedName.Text = ""
        TBMitGliedVorname.Text = ""
        TBDBVID.Text = ""

        DGVMitGlied.Rows.Clear()
        TBListNam.Focus()
    End Sub

    ''' <summary>
    ''' Pressing Enter on a list name asks whether to make it the default. The grid is saved only
    ''' when a file of that name already exists and the user agrees to overwrite it; otherwise the
    ''' first save happens when a member is added.
    ''' </summary>
    Private Sub TBListNam_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBListNam.KeyDown
        If e.KeyCode = Keys.Enter Then
            antwort = MsgBox("Soll die neue Liste als aktuelle Liste übernommen werden", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Critical, "Achtung,denn: ")
            If antwort = MsgBoxResult.Yes Then
                st = New FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\Aktuell.bri", FileMode.OpenOrCreate, FileAccess.Write)
                Bw = New BinaryWriter(st)
                Bw.Write(TBListNam.Text)
                Bw.Close()
                Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & TBListNam.Text & ".bri")
                If Dat.Exists = True Then
                    antwort = MsgBox("Die Mitgliederliste ist vorhanden" & vbCrLf & vbLf & "Soll die Mitgliederliste überschrieben werden?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Critical, "Achtung,denn: ")
                    If antwort = MsgBoxResult.No Or antwort = MsgBoxResult.Cancel Then
                        CBAnrede.Focus()
                        Exit Sub
                    Else
                        Mitgliederdateisichern()
                        CBAnrede.Focus()
                        Exit Sub
                    End If
                End If
            End If
            Exit Sub
        End If

    End Sub

    Private Sub ListeDruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeDruckenToolStripMenuItem.Click
        ' Estimates the page count from 21 pixels per row and a 1120-pixel page; for example, 100
        ' members give ceiling(2100 / 1120) = 2 pages.
        seite = System.Math.Ceiling((DGVMitGlied.RowCount - 1) * 21 / 1120)
        ' Printing starts at row 0; PrintPage advances zähl as it draws.
        zähl = 0
        PrintDocument1.Print()

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' The first string of the settings file is printed as the heading on the first page; the
        ' file must exist or this page event fails.
        Dim stream As New FileStream(LW & "Alles Bridge 2.0\Einstellungen.bri", IO.FileMode.Open, IO.FileAccess.Read)
        Dim reader As New BinaryReader(stream)

        Dim verein As String
        verein = reader.ReadString()
        reader.Close()

        Dim y As Single

        If seite > 0 Then
            PrintDocument1.PrinterSettings.PrintRange = PrintRange.SomePages
        End If
        e.PageSettings.Landscape = False
        Dim font12 As Font = New Font("Arial", 10, FontStyle.Regular)
        Dim fontHead As Font = New Font("Arial", 14, FontStyle.Regular)

        Dim f As Graphics = e.Graphics
        ' Only the first page, while zähl is at most 1, gets the heading and starts the table at y
        ' = 90; later pages start at y = 60.
        If zähl > 1 Then
            y = 60
        Else
            f.DrawString(verein, fontHead, Brushes.Black, 60, 30)
            f.DrawString("Liste:  " & TBListNam.Text, fontHead, Brushes.Black, 60, 55)
            y = 90

        End If
        f.DrawString("lfdNr       Anrede  Name                    Vorname          DBV ID", font12, Brushes.Black, 60, y)
        f.DrawString("________________________________________________", font12, Brushes.Black, 60, y + 2)
        y = y + 23

        ' Draws one row per pass at 21-pixel steps until the rows run out or y passes 1120. The
        ' first page starts rows at 113 and breaks after 48 rows (113 + 48 × 21 = 1121); later
        ' pages start at 83 and hold 50 rows.
        While True

            f.DrawString(DGVMitGlied.Rows(zähl).Cells(0).Value, font12, Brushes.Black, 68, y)
            f.DrawString(DGVMitGlied.Rows(zähl).Cells(1).Value, font12, Brushes.Black, 123, y)
            f.DrawString(DGVMitGlied.Rows(zähl).Cells(2).Value, font12, Brushes.Black, 170, y)
            f.DrawString(DGVMitGlied.Rows(zähl).Cells(3).Value, font12, Brushes.Black, 283, y)
            f.DrawString(DGVMitGlied.Rows(zähl).Cells(4).Value, font12, Brushes.Black, 378, y)

            y = y + 21
            zähl = zähl + 1
            If zähl > DGVMitGlied.RowCount - 1 Then
                Exit While
            End If
            If y > 1120 Then
                seite = seite - 1
                If seite <= 0 And zähl >= DGVMitGlied.RowCount - 1 Then
                    e.HasMorePages = False
                    Exit While
                End If
                y = 30
                ' HasMorePages makes the print system raise PrintPage again, which continues at
                ' row zähl.
                e.HasMorePages = True

                Exit While
            End If
        End While
        font12.Dispose()
        fontHead.Dispose()
    End Sub

    ''' <summary>
    ''' Offers the saved lists under LW (every file except Aktuell.bri) for deletion, with the same
    ''' 22-pixel sizing as the other list boxes.
    ''' </summary>
    Private Sub ListeLöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeLöschenToolStripMenuItem.Click
        LiBoLösch.Items.Clear()

        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder")

        For Each Datei In Diro.GetFiles
            If Datei.Name = "Aktuell.bri" Then
            Else

                LiBoLösch.Items.Add(Mid(Datei.Name, 1, Len(Datei.Name) - 4))

            End If

        Next
        LiBoLösch.Height = LiBoLösch.Items.Count * 22

        If LiBoLösch.Height <= 120 Then LiBoLösch.Height = 120
        If LiBoLösch.Height > 680 Then
            LiBoLösch.Height = 680
        End If
        LiBoLösch.Visible = True
        If LiBoLösch.Items.Count < 1 Then
            MsgBox("Es sind keine Turniere vorhanden!", MsgBoxStyle.Critical, "Achtung,denn: ")
            LiBoLösch.Visible = False
            Exit Sub
        Else
            LiBoLösch.Visible = True
        End If
    End Sub

    Private Sub LiBoLösch_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LiBoLösch.SelectedIndexChanged
        ' Index 0 hides the box but still asks about deleting that entry; -1 (no selection) stops
        ' here.
        If LiBoLösch.SelectedIndex < 1 Then LiBoLösch.Visible = False
        If LiBoLösch.SelectedIndex < 0 Then Exit Sub

        antwort = MsgBox("Soll die Liste " + LiBoLösch.SelectedItem + " wirklich gelöscht werden?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Critical, "Achtung,denn: ")
        If antwort = MsgBoxResult.Yes Then
            ' The file is deleted only after the user answers Yes.
            File.Delete(LW & "Alles Bridge 2.0\Listen\Mitglieder\" + LiBoLösch.SelectedItem + ".bri")
        End If
    End Sub

End Class
