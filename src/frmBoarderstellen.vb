''' <summary>
''' Names a board series and its number of boards and makes its folder Boards\&lt;name&gt; with
''' Serie.bri (the board count). frmExtras lists the series in LiBoSerie; a click there opens one.
''' </summary>
Public Class frmBoarderstellen
    Dim LW As String

    Private Sub frmBoarderstellen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LW = frmStart.LW
        IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Boards")
        frmExtras.LiBoSerie.Items.Clear()
        For Each Serie In New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Boards").GetDirectories()
            frmExtras.LiBoSerie.Items.Add(Serie.Name)
        Next
        frmExtras.LiBoSerie.Visible = True
        frmExtras.LiBoSerie.BringToFront()
    End Sub

    Private Sub BtmErstellen_Click(sender As Object, e As EventArgs) Handles BtmErstellen.Click
        If TBSerie.Text = Nothing Or Not IsNumeric(TBAnzBo.Text) Then
            MsgBox("Bitte den Namen der Serie und die Anzahl der Boards eingeben.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Boards\" & TBSerie.Text)
        Dim st As New IO.FileStream(LW & "Alles Bridge 2.0\Boards\" & TBSerie.Text & "\Serie.bri", IO.FileMode.Create, IO.FileAccess.Write)
        Dim Bw As New IO.BinaryWriter(st)
        Bw.Write(CInt(TBAnzBo.Text))
        Bw.Close()
        If Not frmExtras.LiBoSerie.Items.Contains(TBSerie.Text) Then frmExtras.LiBoSerie.Items.Add(TBSerie.Text)
        frmExtras.LiBoSerie.SelectedItem = TBSerie.Text
        frmExtras.LiBoSerie.Visible = True
        Close()
    End Sub
End Class
