' Fills the member grid of the Bridgemate form from one of two sources: the starting pairs of the
' pair tournament form, or the member list file named in Aktuell.bri. It also transfers Bridgemate
' results into the tournament's board files. AlleMitgliederInDieDatenbank looks up each of a
' pair's two member numbers in the tournament member grid. MitgliederInDieListeDerMitgliederUeber
' reads a binary list file record by record. Both then number the grid rows from 1.
Option Strict Off
Option Explicit On
Imports System.IO
Partial Public Class frmBridgemate
    Inherits System.Windows.Forms.Form

    Public Sub AlleMitgliederInDieDatenbank()
        DGVMitglieder.Rows.Clear()
        ' Stopping at RowCount - 2 leaves out the last row of DGVStartPaare, and each pair's two
        ' member numbers in cells 2 and 3 are looked up separately.
        For i As Integer = 0 To frmPaarturnier.DGVStartPaare.RowCount - 2
            For p As Integer = 0 To frmPaarturnier.DGVTurMGlied.RowCount - 1
                ' Only the first member row whose number in cell 4 matches is added, and a number
                ' with no match adds no row at all.
                If frmPaarturnier.DGVStartPaare.Rows(i).Cells(2).Value = frmPaarturnier.DGVTurMGlied.Rows(p).Cells(4).Value Then
                    DGVMitglieder.Rows.Add(Nothing, frmPaarturnier.DGVTurMGlied.Rows(p).Cells(1).Value + " " + frmPaarturnier.DGVTurMGlied.Rows(p).Cells(2).Value, frmPaarturnier.DGVTurMGlied.Rows(p).Cells(4).Value)
                    Exit For
                End If
            Next p
            For p As Integer = 0 To frmPaarturnier.DGVTurMGlied.RowCount - 1
                If frmPaarturnier.DGVStartPaare.Rows(i).Cells(3).Value = frmPaarturnier.DGVTurMGlied.Rows(p).Cells(4).Value Then
                    DGVMitglieder.Rows.Add(Nothing, frmPaarturnier.DGVTurMGlied.Rows(p).Cells(1).Value + " " + frmPaarturnier.DGVTurMGlied.Rows(p).Cells(2).Value, frmPaarturnier.DGVTurMGlied.Rows(p).Cells(4).Value)
                    Exit For
                End If
            Next p
        Next i
        ' Numbers are written after all rows exist, so cell 0 runs 1, 2, 3 without gaps, leaving
        ' out the grid's last row.
        For i As Integer = 0 To DGVMitglieder.RowCount - 2
            DGVMitglieder.Rows(i).Cells(0).Value = i + 1
        Next i
    End Sub

    Public Sub MitgliederInDieListeDerMitgliederUeber()
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & "Aktuell" & ".bri")
        If Dat.Exists Then
            st = New FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & "Aktuell" & ".bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            pruf = Br.ReadString
            Br.Close()
        Else
            pruf = ""
        End If
        ' If Aktuell.bri is missing, pruf is empty and no list is loaded.
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & pruf & ".bri")
        If Dat.Exists Then
            Dim anzahl As Integer
            st = New FileStream(LW & "Alles Bridge 2.0\Listen\Mitglieder\" & pruf & ".bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            ' The file starts with a record count, and each record then holds an Int32 and four
            ' strings.
            anzahl = Br.ReadInt32
            DGVMitglieder.Rows.Clear()
            For q As Integer = 0 To anzahl - 1
                DGVMitglieder.Rows.Add()
                ' The Int32 and the third string are read only to advance the reader, the first
                ' two strings form the name, and the fourth goes to cell 2.
                pruf = Br.ReadInt32
                pruf = Br.ReadString
                pruf0 = Br.ReadString
                DGVMitglieder.Rows(q).Cells(1).Value = pruf & " " & pruf0
                pruf = DGVMitglieder.Rows(q).Cells(1).Value
                If pruf.Length > 18 Then
                    ' Names longer than 18 characters become the first character, an r, and
                    ' characters 5 to 20, so 18 characters at most.
                    pruf = Mid(pruf, 1, 1) & "r" & Mid(pruf, 5, 16)
                    DGVMitglieder.Rows(q).Cells(1).Value = pruf
                End If
                pruf = Br.ReadString
                DGVMitglieder.Rows(q).Cells(2).Value = Br.ReadString
            Next q
            Br.Close()
            For i As Integer = 0 To DGVMitglieder.RowCount - 2
                DGVMitglieder.Rows(i).Cells(0).Value = i + 1
            Next i
        Else : MsgBox("Es ist keine Mitgliederliste vorhanden", MsgBoxStyle.Critical)
        End If
    End Sub

   
#Region "Initialisierung"
    Private Sub BtmScoreErgebnisse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmScoreErgebnisse.Click
        ' Results are transferred to the boards before the scoring form opens and this form
        ' closes.
        ErgebnisseInDieBoardsUebertragen()
        frmScoren.Show()
        Close()
    End Sub

    Public Sub ErgebnisseInDieBoardsUebertragen()
        'die Ergebnisse der Bridgemates in die Boards des Turniers übertragen
        LW = frmStart.LW                                                        'Arbeitslaufwerk, auch ohne Load
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & frmPaarturnier.TBTurNam.Text)
        For Each Datei As FileInfo In Diro.GetFiles("Board*.bri")
            ' The board number is the file name between Board and .bri, so for Board12.bri, of
            ' length 11, Mid from position 6 with length 2 gives 12.
            bbx = CInt(Mid(Datei.Name, 6, Len(Datei.Name) - 9))
            ' bbx and SichBo are not passed as arguments, so each is set before the call that
            ' follows it.
            ScoresInDieBoardsUebertragen()
            SichBo = CStr(bbx)
            BoardGemNrSichern()
        Next
    End Sub
#End Region

End Class
