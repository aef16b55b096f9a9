''' <summary>
''' Zeigt die Privatscores, die frmIndiScoren.PrivatscoresHTML als Privatscore.html in den
''' Turnierordner schreibt, als Text (eine Zeile je Tabellenzeile, Spalten durch Tabulator) und
''' druckt sie.
''' </summary>
Public Class frmIndiPrivatscore
    ''' <summary>
    ''' Zeilen and Zeile keep the print position between PrintPage calls, so one printout can run
    ''' over several pages.
    ''' </summary>
    Dim Zeilen() As String
    Dim Zeile As Integer

    Private Sub frmIndiPrivatscore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Datei As String = frmStart.LW & "Alles Bridge 2.0\Turnier\" & frmIndividual.TBIndiTurNam.Text & "\Privatscore.html"
        Me.Text = "Privatscores - " & frmIndividual.TBIndiTurNam.Text
        If IO.File.Exists(Datei) Then
            Dim Html As String = IO.File.ReadAllText(Datei)
            ' Closing tags become line breaks and tabs before the tags are stripped, so each table
            ' row turns into one line with tab-separated cells.
            Html = Replace(Replace(Replace(Html, "</tr>", vbCrLf), "</th>", vbTab), "</td>", vbTab)
            Html = Replace(Replace(Html, "</h2>", vbCrLf & vbCrLf), "</table>", vbCrLf)
            ' PrivatscoresHTML schreibt &nbsp auch ohne Semikolon.
            Html = Replace(Replace(Html, "&nbsp;", " "), "&nbsp", " ")
            ' Tags are removed before HtmlDecode, so an encoded "&lt;" in the text comes out as
            ' "<" instead of being stripped as a tag.
            TBPrivatSco.Text = Net.WebUtility.HtmlDecode(System.Text.RegularExpressions.Regex.Replace(Html, "<[^>]*>", ""))
        Else
            TBPrivatSco.Text = "Es gibt noch keine Privatscores für dieses Turnier." & vbCrLf & "Sie entstehen mit der Siegerliste Endstand."
        End If
    End Sub

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        Zeilen = Split(TBPrivatSco.Text, vbCrLf)
        ' Zeile goes back to 0 so that each new printout starts at the first line.
        Zeile = 0
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim text9 As Font = New Font("Arial", 9, FontStyle.Regular)
        Dim Format As New StringFormat()
        ' Each tab stop is measured from the one before it, so the stops fall at 45, 90, 240, 310,
        ' 355 and 415.
        Format.SetTabStops(0, {45, 45, 150, 70, 45, 60})
        Dim y As Single = 20
        ' Lines are 16 units apart from y = 20 and stop 40 units above the page edge. On a page
        ' 1100 units high, that gives 65 lines.
        Do While Zeile < Zeilen.Length And y < e.PageBounds.Height - 40
            e.Graphics.DrawString(Zeilen(Zeile), text9, Brushes.Black, 20, y, Format)
            y = y + 16
            Zeile = Zeile + 1
        Loop
        ' While lines are left, PrintPage runs again and carries on from Zeile.
        e.HasMorePages = Zeile < Zeilen.Length
    End Sub
End Class
