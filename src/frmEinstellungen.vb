' Edits the club name, club number, start-page hint option and the drive that holds the Alles
' Bridge 2.0 data folder, keeping them in the binary file Einstellungen.bri inside that folder. On
' load it scans the drives for a root folder of that name and fills the form from the file. The
' Enter key in either text box, a hint toggle and a drive click each call
' ClubnameUndHinweisSichern, which rewrites the file in the order the loader reads it. Choosing
' another drive can move the whole folder there and end the program.
Imports System.IO


Public Class frmEinstellungen

    ''' <summary>
    ''' Drive root such as D:\; paths are built as LW &amp; "Alles Bridge 2.0", so it must end with
    ''' a backslash.
    ''' </summary>
    Public LW As String
    Public st As FileStream
    Public Br As BinaryReader
    Public Bw As BinaryWriter
    Public Diro As DirectoryInfo
    Public Dat As FileInfo

    Dim antwort As MsgBoxResult
    Dim pruf As String

    Private Sub frmEinstellungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Laufwerke für die Sicherung träger
        LiBoLaufwerke.Items.Clear()       'Werte löschen
        LiBoLaufwerke.Items.Add("C:\")     'und wieder eintragen

        ' GetDirectories is only called on ready drives that are not CD drives.
        For Each di As DriveInfo In DriveInfo.GetDrives
            If di.DriveType = DriveType.CDRom OrElse Not di.IsReady Then
                Continue For
            Else
                For Each dii As DirectoryInfo In di.RootDirectory.GetDirectories
                    If dii.Name = "Alles Bridge 2.0" Then
                        ' Without a settings file the loop goes on, so a later drive with the
                        ' folder replaces LW; with one, the first such drive ends Load.
                        LW = di.Name
                        TBLaufwerk.Text = LW
                        Dim hint As Boolean
                        Dat = New IO.FileInfo(di.Name & "\Alles Bridge 2.0\Einstellungen.bri") 'Tabelle öffnen
                        If Dat.Exists Then
                            st = New FileStream(di.Name & "\Alles Bridge 2.0\Einstellungen.bri", FileMode.Open, FileAccess.Read) 'Tabelle öffnen als
                            Br = New BinaryReader(st) 'Binary-Reader (Einlese-Reader)
                            ' Read order must match ClubnameUndHinweisSichern: name, number, hint
                            ' flag, drive; "leer" marks an empty box.
                            pruf = Br.ReadString
                            If pruf = "leer" Then
                                pruf = Nothing
                            End If
                            TBClubname.Text = pruf
                            pruf = Br.ReadString
                            If pruf = "leer" Then
                                pruf = Nothing
                            End If
                            TBClubNr.Text = pruf
                            hint = Br.ReadBoolean
                            ' The drive stored in the file overrides the drive where the folder
                            ' was found.
                            LW = Br.ReadString
                            ' Closing the reader also closes st, so the file is free for the next
                            ' save.
                            Br.Close()
                            TBLaufwerk.Text = LW
                            ' A False flag selects RBEin; if that changes RBAus.Checked,
                            ' RBAus_CheckedChanged runs and saves again.
                            If hint = False Then
                                RBAus.Checked = False
                                RBEin.Checked = True
                                TBClubname.Focus()
                                Exit Sub
                            Else
                                RBAus.Checked = True
                                RBEin.Checked = False
                                TBClubname.Focus()
                                Exit Sub
                            End If
                        End If
                    End If
                Next
            End If
        Next
        ' LW = Nothing is also True for "", so with no folder found the box shows C:\ and LW
        ' is set to C:\ as well.
        If LW = Nothing Then
            LW = "C:\"
            TBLaufwerk.Text = "C:\"
        End If
        TBClubname.Focus()
    End Sub

    Private Sub LiBoLaufwerke_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LiBoLaufwerke.Click
        'Wechsel des Laufwerks
        Dim AltLW As String
        AltLW = TBLaufwerk.Text

        TBLaufwerk.Text = LiBoLaufwerke.SelectedItem
        LW = LiBoLaufwerke.SelectedItem

        ' Example: the box shows D:\ and C:\ is clicked, so D:\Alles Bridge 2.0 is offered for
        ' moving to C:\Alles Bridge 2.0.
        If AltLW <> LW Then
            antwort = MsgBox("Alle Daten im Laufwerk: " & AltLW & " Alles Bridge 2.0 werden nach" & vbCrLf & _
                             "Laufwerk: " & LW & " Alles Bridge 2.0 verschoben" & vbCrLf & _
                             "Danach muss > Alles Bridge 2.0 < neu gestartet werden!" & vbCrLf & vbLf & _
                             "Ist das in Ordnung?", _
                              vbAbortRetryIgnore Or vbOKCancel Or vbCritical)
            ' No or Cancel restores the old drive and saves nothing.
            If antwort = vbNo Or antwort = vbCancel Then
                TBLaufwerk.Text = AltLW
                LW = AltLW
                Exit Sub
            End If
            If antwort = vbYes Then

                Dim dires() As String
                dires = IO.Directory.GetDirectories(AltLW & "Alles Bridge 2.0")
                IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0")
                ' The copy overwrites existing files and finishes before anything is deleted.
                My.Computer.FileSystem.CopyDirectory(AltLW & "Alles Bridge 2.0", LW & "Alles Bridge 2.0", True)
                ' The working directory is moved to the new folder before the old folder is
                ' deleted.
                IO.Directory.SetCurrentDirectory(LW & "Alles Bridge 2.0")
                IO.Directory.Delete(AltLW & "Alles Bridge 2.0", True)

                ' Settings are written under the new drive, then End stops the program so it is
                ' restarted with the new location.
                ClubnameUndHinweisSichern()
                End

            End If
        End If
        ' Reached when the drive is unchanged or the answer was neither No, Cancel nor Yes; saves
        ' with the current LW.
        ClubnameUndHinweisSichern()
    End Sub

    Sub ClubnameUndHinweisSichern()
        'Sichern der Clubdaten
        IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0")

        ' The folder is created first so the file can be opened; existing bytes are overwritten
        ' from the start.
        st = New FileStream(LW & "Alles Bridge 2.0\Einstellungen.bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        pruf = TBClubname.Text
        ' An empty box is stored as "leer", which Load turns back into an empty box.
        If pruf = Nothing Then
            pruf = "leer"
        End If
        Bw.Write(pruf)
        pruf = TBClubNr.Text
        If pruf = Nothing Then
            pruf = "leer"
        End If
        Bw.Write(pruf)
        ' True means RBAus, hint off; Load reads this as its hint flag.
        Bw.Write(RBAus.Checked)
        Bw.Write(LW)
        Bw.Close()
    End Sub

    Private Sub RBAus_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBAus.CheckedChanged
        ' RBAus ticks frmStart's check box and hides its hint panel; RBEin does the opposite, and
        ' both save.
        If RBAus.Checked = True Then
            frmStart.CheBoHinweis.Checked = True
            frmStart.PanHinweis.Visible = False
            ClubnameUndHinweisSichern()
        Else
            frmStart.CheBoHinweis.Checked = False
            frmStart.PanHinweis.Visible = True
            ClubnameUndHinweisSichern()
        End If
    End Sub

    Private Sub TBClubname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBClubname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty name keeps focus here; only a filled name moves on to the number and saves.
            If TBClubname.Text = Nothing Then
                MsgBox("Der Clubname ist unbedingt erforderlich", vbInformation)
                TBClubname.Focus()
                Exit Sub
            End If
            TBClubNr.Focus()
            ClubnameUndHinweisSichern()
        End If
    End Sub

    Private Sub SeiteSchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeiteSchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, unlike the close items that only close this form.
    ''' </summary>
    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub TBClubNr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBClubNr.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty number keeps focus here; a filled one is saved and focus moves to the back
            ' button.
            If TBClubNr.Text = Nothing Then
                MsgBox("Die Clubnummer ist unbedingt erforderlich", vbInformation)
                TBClubNr.Focus()
                Exit Sub
            End If
            ClubnameUndHinweisSichern()
            Btmzurueck.Focus()
        End If
    End Sub

    Private Sub Btmzurueck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btmzurueck.Click
        Me.Close()
    End Sub
End Class
