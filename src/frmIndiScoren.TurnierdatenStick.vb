' Menu handlers for the individual-tournament score form: two open other forms, and one exports
' the current tournament's folder to a removable drive. The export reads the tournament name from
' frmIndividual's text box, looks for the source folder under the path built from LW, and probes
' drive letters I, H, G, F and E in that order. The first drive that reports ready gets a folder
' of the same name and receives copies of the files, and the remaining letters are not examined.
Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    Private Sub BoardsDruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BoardsDruckenToolStripMenuItem.Click
        ' Show opens the board-printing form modelessly and returns at once, so this score form
        ' stays usable while it is open.
        frmIndiBoarddruck.Show()
    End Sub

    Private Sub PrivatscoreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrivatscoreToolStripMenuItem.Click
        ' Also modeless, like the board-printing form above.
        frmIndiPrivatscore.Show()
    End Sub

    Private Sub TurnierdatenAufDenStickToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TurnierdatenAufDenStickToolStripMenuItem.Click
        ' The same tournament name is used for both the source folder and the target folder on the
        ' stick. If the source folder does not exist, GetFiles throws DirectoryNotFoundException,
        ' and this handler does not catch it.
        Dim dir As New System.IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text)
        ' IsReady is false when the letter has no drive or no media, so a missing stick falls
        ' through to the next letter instead of raising an error.
        Dim di As New System.IO.DriveInfo("I:\")
        If di.IsReady Then
            Dim file As System.IO.FileInfo
            Dim files() As System.IO.FileInfo
            ' CreateDirectory does nothing if the folder already exists, so exporting the same
            ' tournament twice reuses the folder and refreshes its files.
            IO.Directory.CreateDirectory("I:\" & frmIndividual.TBIndiTurNam.Text)
            ' GetFiles returns only the files directly inside the tournament folder, so subfolders
            ' and their contents are not copied.
            files = dir.GetFiles()
            For Each file In files

                ' This File.Copy overload overwrites a file of the same name that is
                ' already on the drive.
                IO.File.Copy(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\" & file.Name, "I:\" & frmIndividual.TBIndiTurNam.Text & "\" & file.Name, True)

            Next file
            ' Diro, a form-level field, keeps pointing at the target folder after the handler
            ' ends. The message depends only on that folder existing, not on how many files were
            ' copied.
            Diro = New IO.DirectoryInfo("I:\" & frmIndividual.TBIndiTurNam.Text)
            If Diro.Exists Then
                MsgBox("Die Daten wurden erfolgreich übertragen", MsgBoxStyle.Exclamation)
            Else
                MsgBox("Es ist ein Fehler aufgetreten, die Daten wurden nicht kopiert", MsgBoxStyle.Critical)
            End If

        Else
            ' Each branch repeats the I: body with another letter. For example, if I: is empty but
            ' H: holds a stick, the files go to H:\ followed by the tournament name, and G:, F:
            ' and E: are never probed.
            di = New System.IO.DriveInfo("H:\")
            If di.IsReady Then
                Dim file As System.IO.FileInfo
                Dim files() As System.IO.FileInfo
                IO.Directory.CreateDirectory("H:\" & frmIndividual.TBIndiTurNam.Text)
                files = dir.GetFiles()
                For Each file In files

                    IO.File.Copy(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\" & file.Name, "H:\" & frmIndividual.TBIndiTurNam.Text & "\" & file.Name, True)

                Next file
                Diro = New IO.DirectoryInfo("H:\" & frmIndividual.TBIndiTurNam.Text)
                If Diro.Exists Then
                    MsgBox("Die Daten wurden erfolgreich übertragen", MsgBoxStyle.Exclamation)
                Else
                    MsgBox("Es ist ein Fehler aufgetreten, die Daten wurden nicht kopiert", MsgBoxStyle.Critical)
                End If

            Else

                di = New System.IO.DriveInfo("G:\")
                If di.IsReady Then
                    Dim file As System.IO.FileInfo
                    Dim files() As System.IO.FileInfo
                    IO.Directory.CreateDirectory("G:\" & frmIndividual.TBIndiTurNam.Text)
                    files = dir.GetFiles()
                    For Each file In files

                        IO.File.Copy(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\" & file.Name, "G:\" & frmIndividual.TBIndiTurNam.Text & "\" & file.Name, True)

                    Next file
                    Diro = New IO.DirectoryInfo("G:\" & frmIndividual.TBIndiTurNam.Text)
                    If Diro.Exists Then
                        MsgBox("Die Daten wurden erfolgreich übertragen", MsgBoxStyle.Exclamation)
                    Else
                        MsgBox("Es ist ein Fehler aufgetreten, die Daten wurden nicht kopiert", MsgBoxStyle.Critical)
                    End If

                Else

                    di = New System.IO.DriveInfo("F:\")
                    If di.IsReady Then
                        Dim file As System.IO.FileInfo
                        Dim files() As System.IO.FileInfo
                        IO.Directory.CreateDirectory("F:\" & frmIndividual.TBIndiTurNam.Text)
                        files = dir.GetFiles()
                        For Each file In files

                            IO.File.Copy(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\" & file.Name, "F:\" & frmIndividual.TBIndiTurNam.Text & "\" & file.Name, True)

                        Next file
                        Diro = New IO.DirectoryInfo("F:\" & frmIndividual.TBIndiTurNam.Text)
                        If Diro.Exists Then
                            MsgBox("Die Daten wurden erfolgreich übertragen", MsgBoxStyle.Exclamation)
                        Else
                            MsgBox("Es ist ein Fehler aufgetreten, die Daten wurden nicht kopiert", MsgBoxStyle.Critical)
                        End If

                    Else
                        ' E: is the last letter tried before the handler gives up.
                        di = New System.IO.DriveInfo("E:\")
                        If di.IsReady Then
                            Dim file As System.IO.FileInfo
                            Dim files() As System.IO.FileInfo
                            IO.Directory.CreateDirectory("E:\" & frmIndividual.TBIndiTurNam.Text)
                            files = dir.GetFiles()
                            For Each file In files

                                IO.File.Copy(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\" & file.Name, "E:\" & frmIndividual.TBIndiTurNam.Text & "\" & file.Name, True)

                            Next file
                            Diro = New IO.DirectoryInfo("E:\" & frmIndividual.TBIndiTurNam.Text)
                            If Diro.Exists Then
                                MsgBox("Die Daten wurden erfolgreich übertragen", MsgBoxStyle.Exclamation)
                            Else
                                MsgBox("Es ist ein Fehler aufgetreten, die Daten wurden nicht kopiert", MsgBoxStyle.Critical)
                            End If

                        Else

                            ' This is reached only when none of the five letters is ready, so no
                            ' folder is created and nothing is copied.
                            MsgBox("Es ist kein Stick vorhanden", MsgBoxStyle.Critical)
                        End If

                    End If
                End If
            End If
        End If
    End Sub

End Class
