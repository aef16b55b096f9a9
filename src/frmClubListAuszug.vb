' Form that copies LW from frmStart when it loads and lets the user move column titles from
' LBSpalt1 to LBSpalt2 by clicking them; its menu closes either the form or the whole program.
Imports System.IO
Imports System.IO.StreamReader
Imports System.IO.StreamWriter

Public Class frmClubListAuszug
    Dim LW As String
    Dim st As FileStream
    Dim Br As BinaryReader
    Dim Bw As BinaryWriter
    Dim Diro As DirectoryInfo
    Dim Dat As FileInfo
    Dim ClubNum As String
    Dim pruf As String

    Dim antwort As MsgBoxResult
    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        ' Formular schließen
        Me.Close()
    End Sub

    ''' <summary>
    ''' The End statement stops the whole application at once, whereas the close item above only
    ''' closes this form.
    ''' </summary>
    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub frmVerwaltung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LW = frmStart.LW

    End Sub

    Private Sub LBSpalt1_Click(sender As System.Object, e As System.EventArgs) Handles LBSpalt1.Click
        ' An empty list gets an error message, while a click on a non-empty list with nothing
        ' selected does nothing.
        If LBSpalt1.Items.Count < 1 Then
            MsgBox("Es sind keine Spaltentitel vorhanden", MsgBoxStyle.Critical)
        ElseIf LBSpalt1.SelectedItem IsNot Nothing Then

            ' The item is added before it is removed, because both calls read SelectedItem.
            LBSpalt2.Items.Add(LBSpalt1.SelectedItem)
            LBSpalt1.Items.Remove(LBSpalt1.SelectedItem)

        End If
    End Sub
End Class
