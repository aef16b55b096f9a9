' Saves selected columns of the winners-list grid to a binary file in the tournament folder and
' handles edits of the tournament name box. When the name is left unchanged, its folder is created
' if missing; a change must keep the first four characters and needs confirmation before the
' tournament data fields are cleared.
Imports System.IO
Partial Public Class frmBridgematePaar
    Inherits System.Windows.Forms.Form

    Public Sub SiegerlisteSpaltenSichern()

        st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\SpaltSiegerlist.bri", FileMode.OpenOrCreate, FileAccess.Write)
        Bw = New BinaryWriter(st)
        ' The header written is RowCount minus one, but the loop writes one record per row, each
        ' holding columns 1, 10, 11, 12 and 13 in that order.
        Bw.Write(DGVSiegliste.RowCount - 1)
        For i = 0 To DGVSiegliste.RowCount - 1
            pruf = DGVSiegliste.Rows(i).Cells(1).Value
            ' An empty cell is written as "leer", so every record always holds five entries.
            If pruf = Nothing Then
                pruf = "leer"
            End If
            Bw.Write(pruf)
            pruf = DGVSiegliste.Rows(i).Cells(10).Value
            If pruf = Nothing Then
                pruf = "leer"
            End If
            Bw.Write(pruf)
            pruf = DGVSiegliste.Rows(i).Cells(11).Value
            If pruf = Nothing Then
                pruf = "leer"
            End If
            Bw.Write(pruf)
            pruf = DGVSiegliste.Rows(i).Cells(12).Value
            If pruf = Nothing Then
                pruf = "leer"
            End If
            Bw.Write(pruf)
            pruf = DGVSiegliste.Rows(i).Cells(13).Value
            If pruf = Nothing Then
                pruf = "leer"
            End If
            Bw.Write(pruf)
        Next i
        Bw.Close()
    End Sub

    Private Sub TBTurNam_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBTurNam.KeyDown
        If e.KeyCode = Keys.Enter Then
            If e.KeyCode = Keys.Enter Then TBAnzAbt.Focus()
        End If
    End Sub

    Private Sub TBTurNam_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBTurNam.Leave
        ' Every branch under this check exits early, so the folder code below runs only when the
        ' box still matches TurNam.
        If TBTurNam.Text <> TurNam Then
            If TBTurNam.Text = Nothing Then
            ElseIf Mid(TBTurNam.Text, 1, 4) <> Mid(TurNam, 1, 4) Then
                MsgBox("Der Anfang des Turniernamens = " & Chr(34) & "Paar" & Chr(34) & " darf nicht geändert werden!", MsgBoxStyle.Critical)
                TBTurNam.Focus()
                Exit Sub
            Else
                antwort = MsgBox("Der Turniername wurde geändert!" & Chr(13) & Chr(10) & "Alle eventuell vorhandenen Turnierdaten werden gelöscht!" & Chr(13) & Chr(10) & "" & Chr(10) & " Weiter?", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore)
                ' Only a Yes answer takes the new name and clears the data; any other answer
                ' leaves TurNam as it was.
                If antwort = MsgBoxResult.Cancel Or antwort = MsgBoxResult.No Then
                ElseIf antwort = MsgBoxResult.Yes Then
                    TurNam = TBTurNam.Text
                    Call AlleTurnierDatenFelderLeeren()
                End If
            End If
            TBAnzAbt.Focus()
            Exit Sub

        End If
        TurNam = TBTurNam.Text
        ' Ensures the folder for the current name exists before the tournament-data option is
        ' selected.
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
        If Diro.Exists = True Then
        Else
            Call System.IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
        End If
        frmPaarturnier.RBNurTurdat.Checked = True
    End Sub

End Class
