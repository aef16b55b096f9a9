' Shows the start screen: it loads or creates a small binary settings record and lets the user
' open the other forms once a club name has been entered. On load the record is read field by
' field: club name, club number, the hint flag and a base path. If the file does not exist,
' defaults are filled in and written. ClubnameUndHinweisSichern writes the same four fields in the
' same order, so the reader and the writer must be changed together. Each navigation button checks
' the name box for the placeholder text before it shows its form.
Imports System.IO
Public Class frmStart
    ''' <summary>
    ''' Base path, stored as the fourth field. Saving puts it in front of "Alles Bridge
    ''' 2.0\Einstellungen.bri", so the default "C:\" gives the same file that the load reads from
    ''' its fixed path.
    ''' </summary>
    Public LW As String
    Public st As FileStream
    Public Br As BinaryReader
    Public Bw As BinaryWriter
    Public Diro As DirectoryInfo
    Public Dat As FileInfo
    Dim ClubNum As String
    Dim pruf As String

    Private Sub frmStart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Diro = New DirectoryInfo("C:\Alles Bridge 2.0")
        Dat = New FileInfo("C:\Alles Bridge 2.0\Einstellungen.bri")
        ' The folder is created before anything can save, so the FileStream opened during a save
        ' finds its directory.
        If Diro.Exists = True Then
        Else
            Directory.CreateDirectory("C:\Alles Bridge 2.0")
        End If
        If Dat.Exists = True Then
            st = New System.IO.FileStream("C:\Alles Bridge 2.0\Einstellungen.bri", IO.FileMode.Open, IO.FileAccess.Read)
            Br = New System.IO.BinaryReader(st)
            ' The read order is string, string, Boolean, string and must match the write order; a
            ' different order would misread the fields or hit the end of the stream.
            TBClubname.Text = Br.ReadString()
            ClubNum = Br.ReadString()
            Dim An As Boolean
            An = Br.ReadBoolean()
            LW = Br.ReadString()
            Br.Close()
            ' A stored True hides the hint panel. A stored False checks the box, and that change
            ' raises CheckedChanged, which saves the record with True again.
            If An = True Then
                PanHinweis.Visible = False
            Else
                CheBoHinweis.Checked = True
            End If
        Else
            'Standardisierung
            TBClubname.Text = "Musterclub Beispielstadt"
            ' ClubNum and LW are set before the box is checked, because the CheckedChanged save
            ' writes them. Setting the box raises that save before the explicit call on the next
            ' lines.
            ClubNum = "226"
            LW = "C:\"
            CheBoHinweis.Checked = True
            Call ClubnameUndHinweisSichern()
        End If

    End Sub

    Private Sub TBClubname_KeyDown(sender As Object, e As KeyEventArgs) Handles TBClubname.KeyDown
        ' The first key press clears the placeholder and switches the text to white before the new
        ' character is typed.
        If TBClubname.Text.StartsWith("Hier den Clubnamen") = True Then
            TBClubname.Text = Nothing
            TBClubname.ForeColor = Color.White
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter with an empty box only shows a message. Otherwise the record is saved and
            ' focus moves to the pair-tournament button.
            If TBClubname.Text = Nothing Then
                MsgBox("Der Clubname ist unbedingt erforderlich", MsgBoxStyle.Information)
            Else
                Call ClubnameUndHinweisSichern()
                BtmPaarturnier.Focus()
            End If
        End If
    End Sub
    Private Sub CheBoHinweis_CheckedChanged(sender As Object, e As EventArgs) Handles CheBoHinweis.CheckedChanged
        Call ClubnameUndHinweisSichern()
    End Sub
    Sub ClubnameUndHinweisSichern()
        ' OpenOrCreate does not truncate the file, so a shorter new record leaves old trailing
        ' bytes. The reader stops after four fields and never reaches them.
        st = New System.IO.FileStream(LW + "Alles Bridge 2.0\Einstellungen.bri", IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
        Bw = New System.IO.BinaryWriter(st)
        Bw.Write(TBClubname.Text)
        Bw.Write(ClubNum)
        Bw.Write(CheBoHinweis.Checked)
        Bw.Write(LW)
        Bw.Close()
    End Sub

    Private Sub BtmPaarturnier_Click(sender As Object, e As EventArgs) Handles BtmPaarturnier.Click
        ' The same guard sits on every navigation button, and it tests only for the placeholder
        ' prefix.
        If TBClubname.Text.StartsWith("Hier den Clubnamen") = True Then
            MsgBox("Der Clubname ist unbedingt erforderlich", MsgBoxStyle.Information)
        Else
            frmPaarturnier.Show()
        End If
    End Sub
    Private Sub BtmEinstellungen_Click(sender As Object, e As EventArgs) Handles BtmEinstellungen.Click
        If TBClubname.Text.StartsWith("Hier den Clubnamen") = True Then
            MsgBox("Der Clubname ist unbedingt erforderlich", MsgBoxStyle.Information)
        Else
            frmEinstellungen.Show()
        End If
    End Sub

    Private Sub BtmBaro_Click(sender As Object, e As EventArgs) Handles BtmBaro.Click
        If TBClubname.Text.StartsWith("Hier den Clubnamen") = True Then
            MsgBox("Der Clubname ist unbedingt erforderlich", MsgBoxStyle.Information)
        Else
            frmBridgemate.Show()
        End If
    End Sub
    Private Sub BtmExtras_Click(sender As Object, e As EventArgs) Handles BtmExtras.Click
        If TBClubname.Text.StartsWith("Hier den Clubnamen") = True Then
            MsgBox("Der Clubname ist unbedingt erforderlich", MsgBoxStyle.Information)
        Else
            frmExtras.Show()
        End If
    End Sub

    Private Sub BtmIndividualTurnier_Click(sender As Object, e As EventArgs) Handles BtmIndividualTurnier.Click
        If TBClubname.Text.StartsWith("Hier den Clubnamen") = True Then
            MsgBox("Der Clubname ist unbedingt erforderlich", MsgBoxStyle.Information)
        Else
            frmIndividual.Show()
        End If
    End Sub

    Private Sub BtmLiSta_Click(sender As Object, e As EventArgs) Handles BtmLiSta.Click
        If TBClubname.Text.StartsWith("Hier den Clubnamen") = True Then
            MsgBox("Der Clubname ist unbedingt erforderlich", MsgBoxStyle.Information)
        Else
            frmListenStatistk.Show()
        End If
    End Sub
    Private Sub BtmTeamturnier_Click(sender As Object, e As EventArgs) Handles BtmTeamturnier.Click
        If TBClubname.Text.StartsWith("Hier den Clubnamen") = True Then
            MsgBox("Der Clubname ist unbedingt erforderlich", MsgBoxStyle.Information)
        Else
            frmTeamturnier.Show()
        End If
    End Sub

    Private Sub ErsteHilfeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ErsteHilfeToolStripMenuItem.Click
        ' The menu item toggles the help label, and clicking the label runs the same toggle, which
        ' hides it.
        If Not lblErsteHilf.Visible = True Then
            lblErsteHilf.Visible = True
        Else
            lblErsteHilf.Visible = False
        End If
    End Sub
    Private Sub lblErsteHilf_Click(sender As Object, e As EventArgs) Handles lblErsteHilf.Click
        If Not lblErsteHilf.Visible = True Then
            lblErsteHilf.Visible = True
        Else
            lblErsteHilf.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' End stops the process at once instead of closing the open forms one by one.
    ''' </summary>
    Private Sub ProgrammBeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub BtmIndiBM_Click(sender As Object, e As EventArgs) Handles BtmIndiBM.Click

    End Sub

    Private Sub BtmPaarBM_Click(sender As Object, e As EventArgs) Handles BtmPaarBM.Click
        frmBridgematePaar.Show()

    End Sub

    Private Sub BtmTeamBM_Click(sender As Object, e As EventArgs) Handles BtmTeamBM.Click
        MsgBox("Noch nicht bearbeitet", MsgBoxStyle.Critical)
    End Sub
End Class
