' Loads the tournament-data file of the tournament named in frmPaarturnier into the four pruf
' arrays; if the file is missing, those arrays keep their earlier contents.
Imports System.IO
Imports Microsoft.VisualBasic.PowerPacks.Printing
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices.Marshal


Partial Public Class frm2DGAddieren
    Inherits System.Windows.Forms.Form

    Sub NurTurnierdatenAuslesen()
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Turnier\" & frmPaarturnier.TBTurNam.Text & "\Turnierdaten" & bf & ".bri")
        If Dat.Exists Then
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmPaarturnier.TBTurNam.Text & "\Turnierdaten" & bf & ".bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            ' Values must be read in file order: two strings, four booleans, ten strings, two
            ' booleans; booleans are kept as their string text.
            pruf1 = New String() {Br.ReadString, Br.ReadString}
            pruf2 = New String() {Br.ReadBoolean, Br.ReadBoolean, Br.ReadBoolean, Br.ReadBoolean}
            pruf3 = New String() {Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString, Br.ReadString}
            pruf4 = New String() {Br.ReadBoolean, Br.ReadBoolean}
            ' Closing the reader closes the stream too.
            Br.Close()
        End If
    End Sub
    
End Class
