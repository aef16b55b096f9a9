''' <summary>
''' Club administration: the club list with the 18 columns that frmClubListAuszug offers for its
''' extracts, kept in LW &amp; "Alles Bridge 2.0\Listen\Clubverwaltung\Clubliste.bri".
''' </summary>
Public Class frmVerwaltung
    Dim LW As String
    Dim st As IO.FileStream
    Dim Br As IO.BinaryReader
    Dim Bw As IO.BinaryWriter
    Dim Dat As IO.FileInfo
    Dim pruf As String

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub frmVerwaltung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LW = frmStart.LW
        For Each Spalte In {"Lfd-Nr.", "Anrede", "Namenszusatz", "Vorname", "Name", "Straße", "PLZ", "Ort", "Telefon", "eMail", "Name der Bank", "IBAN", "Geburtstag", "Bankeinzug", "Mitgliederstatus", "Beitrag", "DBV-Nr.", "Clubpunktesammler"}
            DGVClubList.Columns.Add("", Spalte)
        Next
        Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Listen\Clubverwaltung\Clubliste.bri")
        If Dat.Exists = True Then
            st = New IO.FileStream(LW & "Alles Bridge 2.0\Listen\Clubverwaltung\Clubliste.bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New IO.BinaryReader(st)
            Dim z = Br.ReadInt32
            For y = 0 To z - 1
                DGVClubList.Rows.Add()
                For x = 0 To 17
                    pruf = Br.ReadString
                    If pruf <> "leer" Then DGVClubList.Rows(y).Cells(x).Value = pruf
                Next x
            Next y
            Br.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes an Int32 row count, then 18 strings per row, "leer" for an empty cell. It runs after
    ''' every edited cell and every deleted row, so the list is always saved.
    ''' </summary>
    Public Sub ClublisteSichern() Handles DGVClubList.CellEndEdit, DGVClubList.UserDeletedRow
        IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Listen\Clubverwaltung")
        st = New IO.FileStream(LW & "Alles Bridge 2.0\Listen\Clubverwaltung\Clubliste.bri", IO.FileMode.Create, IO.FileAccess.Write)
        Bw = New IO.BinaryWriter(st)
        Bw.Write(DGVClubList.RowCount - 1)
        For y = 0 To DGVClubList.RowCount - 2
            For x = 0 To 17
                pruf = DGVClubList.Rows(y).Cells(x).Value
                If pruf = Nothing Then pruf = "leer"
                Bw.Write(pruf)
            Next x
        Next y
        Bw.Close()
    End Sub

    Private Sub ListenauszügeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListenauszügeToolStripMenuItem.Click
        frmClubListAuszug.Show()
    End Sub
End Class
