''' <summary>
''' Lets the user add extra points to one player's total in the winners' list grid on frmIndiScoren,
''' then saves that grid to disk. Pressing Enter in TBSpiNr finds the row whose column 1 matches the
''' number, then shows the name from column 2 and the current extra points from column 10. Pressing
''' Enter in TBPunkte adds the typed value, writes the sum back to column 10 and rewrites
''' Siegerliste.bri from the whole grid. The number lookup has to come first, because the points
''' handler stops while lblPktAkt is not numeric.
''' </summary>
Public Class frmIndiSonderpunkte

    Dim dir As String
    Dim spalte As String
    Dim st As System.IO.FileStream
    Dim Br As System.IO.BinaryReader
    Dim Bw As System.IO.BinaryWriter
    Dim sonder As Integer
    Dim Abtson As Integer
    Dim Abtson1 As Integer
    Dim Abtson2 As Integer
    Dim Abtson3 As Integer
    Dim pruf As String
    ''' <summary>
    ''' Base path prefix for the tournament files, copied from frmStart when the form loads.
    ''' </summary>
    Public LW As String

    Private Sub frmIndiSonderpunkte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LW = frmStart.LW
        TBSpiNr.Focus()
    End Sub

    Private Sub TBPunkte_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBPunkte.KeyDown
        Dim h As Integer
        Dim z As Integer
        Dim i As Integer
        If e.KeyCode = Keys.Enter Then
            If TBPunkte.Text = "" Then
                MsgBox("Es sind keine Punkte eingegeben", Microsoft.VisualBasic.MsgBoxStyle.Information)
                Exit Sub
            End If
            If Not IsNumeric(lblPktAkt.Text) Then
                MsgBox("Die Spieler/in-Nr. fehlt", Microsoft.VisualBasic.MsgBoxStyle.Critical)
                TBSpiNr.Focus()
                Exit Sub
            End If
            If Not IsNumeric(TBPunkte.Text) Then
                MsgBox("Die eingegebenen Punkte sind keine Zahl", Microsoft.VisualBasic.MsgBoxStyle.Information)
                TBPunkte.Focus()
                Exit Sub
            End If
            ' The string in lblPktAkt and the Decimal are added as numbers, so "3" plus a typed
            ' "2.5" gives "5.5".
            lblPktAkt.Text += CDec(TBPunkte.Text)
            For z = 0 To frmIndiScoren.DGVSiegliste.RowCount - 1
                If frmIndiScoren.DGVSiegliste.Rows(z).Cells(1).Value = TBSpiNr.Text Then
                    frmIndiScoren.DGVSiegliste.Rows(z).Cells(10).Value = lblPktAkt.Text
                    ' A total of zero is blanked, so the grid shows an empty cell rather than "0".
                    If frmIndiScoren.DGVSiegliste.Rows(z).Cells(10).Value = "0" Then
                        frmIndiScoren.DGVSiegliste.Rows(z).Cells(10).Value = Nothing
                    End If
                    ' Clearing lblPktAkt here forces a new player lookup before the next entry.
                    TBSpiNr.Text = ""
                    TBPunkte.Text = ""
                    lblPktNamen.Text = ""
                    lblPktAkt.Text = ""
                    TBSpiNr.Focus()
                    Exit For
                End If
            Next z
            ' The file is written even if no row matched the number.
            st = New System.IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\Siegerliste.bri", System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.Write)
            Bw = New System.IO.BinaryWriter(st)
            ' The file layout is an integer (RowCount minus one), the lbl50Proz text, then 13
            ' strings for each row.
            Bw.Write(frmIndiScoren.DGVSiegliste.RowCount - 1)
            Bw.Write(frmIndiScoren.lbl50Proz.Text)
            For h = 0 To frmIndiScoren.DGVSiegliste.RowCount - 1
                For i = 0 To 12
                    pruf = CStr(frmIndiScoren.DGVSiegliste.Rows(h).Cells(i).Value)
                    ' Comparing a String to Nothing is also true for "", so both empty and null
                    ' cells are written as the marker "leer".
                    If pruf = Nothing Then
                        pruf = "leer"
                    End If
                    Bw.Write(pruf)
                Next i
            Next h
            Bw.Close()
            TBSpiNr.Focus()
        End If
    End Sub

    Private Sub TBSpiNr_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBSpiNr.KeyDown
        Dim n As Integer
        If e.KeyCode = Keys.Enter Then
            If TBSpiNr.Text = "" Then
                MsgBox("Die Spieler/in-Nr. fehlt", Microsoft.VisualBasic.MsgBoxStyle.Critical)
                TBSpiNr.Focus()
                Exit Sub
            End If
            For n = 0 To frmIndiScoren.DGVSiegliste.RowCount - 1
                If frmIndiScoren.DGVSiegliste.Rows(n).Cells(1).Value = TBSpiNr.Text Then
                    lblPktNamen.Text = CStr(frmIndiScoren.DGVSiegliste.Rows(n).Cells(2).Value)
                    lblPktAkt.Text = CStr(frmIndiScoren.DGVSiegliste.Rows(n).Cells(10).Value)
                    ' Shows "0" for a player with no extra points yet, so the points handler
                    ' accepts the entry.
                    If lblPktAkt.Text = "" Then
                        lblPktAkt.Text = "0"
                    End If
                    TBPunkte.Focus()
                    Exit Sub
                End If
            Next n
            MsgBox("Die angegebene Paar-Nr. ist nicht vorhanden", Microsoft.VisualBasic.MsgBoxStyle.Information)
            TBSpiNr.Focus()
        End If

    End Sub

    Private Sub Btmzurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btmzurück.Click
        Me.Close()
    End Sub
End Class
