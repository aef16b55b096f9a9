' Fills the DGVSiegliste grid from a Siegerliste.bri file under LW and "Alles Bridge
' 2.0\Turnier\". The file holds an Int32 row count, then 14 strings per row, and the marker "leer"
' becomes an empty cell. SiegerlisteAusDerDateiAuslesen takes the folder from dfDat and calls
' SiegerlistenErsterstellung when the file is missing. SiegerlisteAusDateiEinlesen takes it from
' Turnam and leaves the grid empty instead.
Imports System.IO

Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    Public Sub SiegerlisteAusDerDateiAuslesen()

        Dat = New FileInfo(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Siegerliste.bri")
        DGVSiegliste.Rows.Clear()
        If Dat.Exists = True Then
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & dfDat & "\Siegerliste.bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            Dim Anz = Br.ReadInt32()
            For i = 0 To Anz - 1
                DGVSiegliste.Rows.Add()
                For j = 0 To 13
                    pruf = Br.ReadString()
                    If pruf = "leer" Then pruf = Nothing
                    DGVSiegliste.Rows(i).Cells(j).Value = pruf
                Next j
            Next i
            ' Closing the reader also closes the FileStream under it.
            Br.Close()
        Else
            SiegerlistenErsterstellung()
        End If
    End Sub
    Public Sub SiegerlisteAusDateiEinlesen()
        DGVSiegliste.Rows.Clear()
        Dim Anz As Integer
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Siegerliste.bri")
        If Dat.Exists = True Then
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & Turnam & "\Siegerliste.bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            Anz = Br.ReadInt32()
            ' One string between the count and the first row is read here and discarded, which
            ' SiegerlisteAusDerDateiAuslesen does not do.
            pruf = Br.ReadString()
            For i = 0 To Anz - 1
                DGVSiegliste.Rows.Add()
                For j = 0 To 13
                    pruf = Br.ReadString()
                    If pruf = "leer" Then pruf = Nothing
                    DGVSiegliste.Rows(i).Cells(j).Value = pruf
                Next j
            Next i
            Br.Close()
        End If

    End Sub
End Class
