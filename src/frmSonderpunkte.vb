' Adds an entered number of points to one pair's entry in frmScoren's DGVSiegliste and saves the
' whole list each time. Pressing Enter in the pair box finds the row whose column 1 matches and
' shows that row's columns 2 and 11. Pressing Enter in the points box adds to that value, writes
' it back, clears the inputs, rewrites Siegerliste.bri for frmScoren.Turnam and calls
' frmScoren.SiegerlisteSpaltenSichern.
Imports System.IO

Public Class frmSonderpunkte
    Dim dir, spalte As String
    Dim st As FileStream
    Dim Br As BinaryReader
    Dim Bw As BinaryWriter
    Dim sonder, Abtson, Abtson1, Abtson2, Abtson3 As Integer
    Public LW As String
    Private Sub frmSonderpunkte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The base path is copied from frmScoren on load and is used to build the file path at
        ' every save.
        LW = frmScoren.LW
        TBPaarNr.Focus()
    End Sub

    Private Sub TBPaarNr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBPaarNr.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TBPaarNr.Text = "" Then
                MsgBox("Die Paar-Nr. fehlt", MsgBoxStyle.Critical)
                TBPaarNr.Focus()
                Exit Sub
            End If
            For i = 0 To frmScoren.DGVSiegliste.RowCount - 1
                ' Only the first matching row is used; the message below is reached only when no
                ' row matches.
                If frmScoren.DGVSiegliste.Rows(i).Cells(1).Value = TBPaarNr.Text Then
                    lblPktNamen.Text = frmScoren.DGVSiegliste.Rows(i).Cells(2).Value
                    lblPktAkt.Text = frmScoren.DGVSiegliste.Rows(i).Cells(11).Value
                    ' An empty column 11 is shown as "0", so a nonempty label marks a finished
                    ' lookup.
                    If lblPktAkt.Text = "" Then lblPktAkt.Text = "0"
                    TBPunkte.Focus()
                    Exit Sub
                End If
            Next
            MsgBox("Die angegebene Paar-Nr. ist nicht vorhanden", MsgBoxStyle.Information)
            TBPaarNr.Focus()
        End If
    End Sub

    Private Sub TBPunkte_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBPunkte.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TBPunkte.Text = "" Then
                MsgBox("Es sind keine Punkte eingegeben", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' An empty label means no pair has been looked up since the last save cleared it.
            If lblPktAkt.Text = "" Then
                MsgBox("Die Paar-Nr. fehlt", MsgBoxStyle.Critical)
                TBPaarNr.Focus()
                Exit Sub
            End If
            If Not IsNumeric(TBPunkte.Text) Then
                MsgBox("Die eingegebenen Punkte sind keine Zahl", MsgBoxStyle.Information)
                TBPunkte.Focus()
                Exit Sub
            End If
            ' With a string on one side, + adds numerically, so "5" and -2 give 3.
            lblPktAkt.Text += CDec(TBPunkte.Text)
            For i = 0 To frmScoren.DGVSiegliste.RowCount - 1
                If frmScoren.DGVSiegliste.Rows(i).Cells(1).Value = TBPaarNr.Text Then
                    frmScoren.DGVSiegliste.Rows(i).Cells(11).Value = lblPktAkt.Text
                    ' A total of zero is stored as an empty cell. For example, an empty cell shows
                    ' "0", and adding 5 gives "5"; a later -5 gives "0", which clears the cell.
                    If frmScoren.DGVSiegliste.Rows(i).Cells(11).Value = "0" Then frmScoren.DGVSiegliste.Rows(i).Cells(11).Value = Nothing
                    TBPaarNr.Text = ""
                    TBPunkte.Text = ""
                    lblPktNamen.Text = ""
                    lblPktAkt.Text = ""
                    TBPaarNr.Focus()
                    Exit For
                End If
            Next
            st = New FileStream(LW & "Alles Bridge 2.0\Turnier\" & frmScoren.Turnam & "\Siegerliste.bri", FileMode.OpenOrCreate, FileAccess.Write)
            Bw = New BinaryWriter(st)
            ' The file holds a row count, then 14 strings per row, as frmScoren reads it.
            Bw.Write(frmScoren.DGVSiegliste.RowCount - 1)
            For i = 0 To (frmScoren.DGVSiegliste.RowCount - 2)
                For j = 0 To 13
                    ' Each empty cell is written as "leer" so that all 14 slots hold a string,
                    ' then set back to empty so the grid looks unchanged.
                    If frmScoren.DGVSiegliste.Rows(i).Cells(j).Value = Nothing Then frmScoren.DGVSiegliste.Rows(i).Cells(j).Value = "leer"
                    Bw.Write(CStr(frmScoren.DGVSiegliste.Rows(i).Cells(j).Value))
                    If CStr(frmScoren.DGVSiegliste.Rows(i).Cells(j).Value) = "leer" Then frmScoren.DGVSiegliste.Rows(i).Cells(j).Value = Nothing
                Next j
            Next i
            Bw.Close()
            frmScoren.SiegerlisteSpaltenSichern()
        End If
    End Sub

    Private Sub Btmzurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btmzurück.Click
        Me.Close()
    End Sub
End Class
