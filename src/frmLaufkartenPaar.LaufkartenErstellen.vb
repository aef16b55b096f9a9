Partial Public Class frmLaufkartenPaar
    Inherits System.Windows.Forms.Form

    Private Sub BtmOk_Click(sender As Object, e As EventArgs) Handles BtmOk.Click
        'Die TextBox für die Anzahl Boards soll gefüllt sein, die Beiden weiteren werden in diesem Panel gefüllt
        If TBAnzBoRu.Text = Nothing Or TBErstLKNum.Text = Nothing OrElse Not IsNumeric(TBErstLKNum.Text) Then
            MsgBox("Die Eingaben für Anzahl Boards und/oder 1.Laufkarte Nr. sind unvollständig", vbCritical)
            TBAnzBoRu.Focus()
            Exit Sub
        End If

        ' The second start number is required only when the selected tournament row's fourth
        ' column contains "2", meaning two sections.
        If InStr(DGVMöglTur.CurrentRow.Cells(3).Value, "2") And TBErstLKNum2.Text = Nothing Then
            MsgBox("Die Nummer der 1. Laufkarte in der 2. Abteilung ist unbedingt erforderlich", vbCritical)
            TBErstLKNum2.Focus()
            Exit Sub
        End If

        ButtonsFürLaufkarten()

        DGVMöglTur.Visible = False

    End Sub

    Private Sub TBAnzBoRu_KeyDown(sender As Object, e As KeyEventArgs) Handles TBAnzBoRu.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TBAnzBoRu.Text = "" Then
                MsgBox("Die Anzahl Boards pro Runde ist unbedingt erforderlich!", vbCritical)
                TBAnzBoRu.Focus()
            Else
                TBErstLKNum.Focus()
            End If
        End If
    End Sub
    Private Sub TBErstLKNum_KeyDown(sender As Object, e As KeyEventArgs) Handles TBErstLKNum.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Any value other than "1" only warns and does not move the focus on.
            If TBErstLKNum.Text <> "1" Then
                MsgBox("Die Änderung der Laufkartennummer kann einen Fehler verursachen", vbCritical)
            Else
                If TBErstLKNum2.Visible = True Then
                    ' The second section starts 100 above the first, so a first number of 1 gives
                    ' 101.
                    TBErstLKNum2.Text = CInt(TBErstLKNum.Text) + 100
                    TBErstLKNum2.Focus()
                Else
                    BtmOk.Focus()
                End If
            End If
        End If
    End Sub
    Private Sub TBErstLKNum2_KeyDown(sender As Object, e As KeyEventArgs) Handles TBErstLKNum2.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TBErstLKNum2.Text <> "101" Then
                MsgBox("Die Änderung der Laufkartennummer kann einen Fehler verursachen", vbCritical)
                TBErstLKNum2.Focus()
            Else
                BtmOk.Focus()
            End If
        End If
    End Sub
    Public Sub ButtonsFürLaufkarten()
        'Zu löschen alle Buttons im PanLauKa
        Do While PanLauKa.Controls.Count > 0
            PanLauKa.Controls(0).Dispose()
        Loop
        Dim x As Single = 10 ' X-Position eines Buttons
        Dim y As Single = 10 ' Y-Position eines Buttons
        Dim i As Integer

        Dim LaufKartStart As Integer = 1 'Laufkartennummern sollen immer von 1 bis n gehen.
        ' One button is made per card. The count comes from the second column of the selected
        ' tournament row.
        For i = LaufKartStart To CInt(DGVMöglTur.CurrentRow.Cells(1).Value) Step 1

            LaKa = New Button 'dynamisches Objekt erstellen, also einen Button

            With LaKa 'jetzt alle relevanten Eigenschaften und Methoden nutzen
                .BackColor = Color.White 'Alle Farben sind erlaubt
                .ForeColor = Color.Black 'Die Schriftfarbe auch
                ' The label is the first card number plus i - 1. With a first number of 1, the
                ' labels run from 1 to n.
                .Text = (i + CInt(TBErstLKNum.Text - 1))
                .Width = 35
                .Height = 35

                'Wenn die Stelle erreicht wird, an der der Button nicht mehr reinpasst, soll
                'er einfach atomatisch in die nächste Zeile wandern
                If (x + .Width > PanLauKa.Width) Then
                    x = 10 'Position wieder ganz links
                    ' 38 is the 35-pixel button height plus a 3-pixel gap.
                    y += 38 'Position unter die Reihe drunter höher
                End If

                .Top = y ' Y-Position eines Buttons
                .Left = x ' X-Position eines Buttons
                .Visible = True
                ' 36 is the 35-pixel button width plus a 1-pixel gap.
                x += 36 'Position nach rechts weiter
                'beim anklicken eines Buttons soll man ihn als aktion auswählen 
                'können
            End With

            PanLauKa.Controls.Add(LaKa)
            AddHandler LaKa.Click, AddressOf Me.Button_click
        Next
        lblLaukaankl.Visible = True
    End Sub
    Public Sub Button_click(Sender As Object, e As System.EventArgs)
        Bn = DirectCast(Sender, Button)
        If InStr(lblTurnier.Text, "2 Abt") Then
            ' A second-section card is the clicked number plus 100, matching the default of 101.
            ' For example, button 7 gives card 107.
            LKNum2 = CInt(Bn.Text) + 100
            DGVLaufKartAbt2.Visible = True
            lblLKNum2.Visible = True
        End If
        ' LKNum and LKNum2 must both be set before the build call, which creates the cards from
        ' them.
        LKNum = CInt(Bn.Text)
        LaufkartenErstellenErsteUndZweiteAbteilung()

        lblLKNum1.Visible = True
        DGVLaufkart.Visible = True
        PanDruck.Visible = True
    End Sub
    'Die Laufkarte LKNum (und in der 2. Abteilung LKNum2) wird aus dem Tischlauf erstellt.
    Sub LaufkartenErstellenErsteUndZweiteAbteilung()
        If Not IsNumeric(TBAnzBoRu.Text) Then
            MsgBox("Die Anzahl Boards pro Runde muss eine Zahl sein!", vbCritical)
            TBAnzBoRu.Focus()
            Exit Sub
        End If
        LaufkarteFuellen(DGVTiLauf, DGVLaufkart, LKNum)
        lblLKNum1.Text = LKNum
        If InStr(lblTurnier.Text, "2 Abt") Then
            LaufkarteFuellen(DGVTiLauf2, DGVLaufKartAbt2, LKNum2)
            lblLKNum2.Text = LKNum2
        End If
    End Sub

    'Runde für Runde die Zeile des Tischlaufs, in der das Paar Nr als NS oder OW sitzt; Tausch: ein anderer Tisch, der in
    'derselben Runde denselben Boardsatz spielt.
    Sub LaufkarteFuellen(ByVal DGVTi As DataGridView, ByVal DGVKarte As DataGridView, ByVal Nr As Integer)
        Dim AnzBo As Integer = CInt(TBAnzBoRu.Text)
        Dim Tausch As String
        DGVKarte.Rows.Clear()
        For Ru = 1 To 2 * CInt(DGVMöglTur.CurrentRow.Cells(2).Value)
            For i = 0 To DGVTi.RowCount - 2
                If DGVTi.Rows(i).Cells(4).Value = Ru And (DGVTi.Rows(i).Cells(0).Value = Nr Or DGVTi.Rows(i).Cells(1).Value = Nr) Then
                    Tausch = Nothing
                    For j = 0 To DGVTi.RowCount - 2
                        If j <> i And DGVTi.Rows(j).Cells(4).Value = Ru And DGVTi.Rows(j).Cells(2).Value = DGVTi.Rows(i).Cells(2).Value Then
                            Tausch = "m.Ti." & DGVTi.Rows(j).Cells(3).Value
                        End If
                    Next
                    If DGVTi.Rows(i).Cells(0).Value = Nr Then
                        DGVKarte.Rows.Add(Ru, DGVTi.Rows(i).Cells(3).Value, "NS", DGVTi.Rows(i).Cells(1).Value, (DGVTi.Rows(i).Cells(2).Value - 1) * AnzBo + 1 & "-" & DGVTi.Rows(i).Cells(2).Value * AnzBo, Tausch)
                    Else
                        DGVKarte.Rows.Add(Ru, DGVTi.Rows(i).Cells(3).Value, "OW", DGVTi.Rows(i).Cells(0).Value, (DGVTi.Rows(i).Cells(2).Value - 1) * AnzBo + 1 & "-" & DGVTi.Rows(i).Cells(2).Value * AnzBo, Tausch)
                    End If
                End If
            Next
        Next
    End Sub

    'Die Liste der Turniere wird wieder angezeigt.
    Private Sub lblMöglTur_Click(sender As Object, e As EventArgs) Handles lblMöglTur.Click
        DGVMöglTur.Visible = True
    End Sub

    'Die angezeigte Laufkarte (und die der 2. Abteilung) wird gedruckt.
    Private Sub BtmEinzDruck_Click(sender As Object, e As EventArgs) Handles BtmEinzDruck.Click
        PrintDocument1.DefaultPageSettings.Landscape = True
        PrintDocument1.Print()
        If InStr(lblTurnier.Text, "2 Abt") Then
            PrintDocument2.DefaultPageSettings.Landscape = True
            PrintDocument2.Print()
        End If
    End Sub

    'Alle Laufkarten werden gedruckt, drei auf einer Seite, danach wird wieder die angezeigte Laufkarte erstellt.
    Private Sub BtmAllDruck_Click(sender As Object, e As EventArgs) Handles BtmAllDruck.Click
        Dim Gezeigt As Integer = LKNum
        LKNr = CInt(TBErstLKNum.Text)
        LKNr2 = LKNr + CInt(DGVMöglTur.CurrentRow.Cells(1).Value) - 1
        PrintDocument3.DefaultPageSettings.Landscape = True
        PrintDocument3.Print()
        If InStr(lblTurnier.Text, "2 Abt") Then
            LKNr = CInt(TBErstLKNum.Text)
            PrintDocument4.DefaultPageSettings.Landscape = True
            PrintDocument4.Print()
        End If
        LKNum = Gezeigt
        LKNum2 = Gezeigt + 100
        LaufkartenErstellenErsteUndZweiteAbteilung()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        LaufkarteDrucken(e.Graphics, DGVLaufkart, LKNum, 10)
    End Sub

    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        LaufkarteDrucken(e.Graphics, DGVLaufKartAbt2, LKNum2, 10)
    End Sub

    Private Sub PrintDocument3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        AlleLaufkartenSeite(e, DGVLaufkart, 0)
    End Sub

    Private Sub PrintDocument4_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument4.PrintPage
        AlleLaufkartenSeite(e, DGVLaufKartAbt2, 100)
    End Sub

    'Eine Seite mit bis zu drei Laufkarten ab LKNr; weitere Seiten, bis LKNr2 gedruckt ist.
    Sub AlleLaufkartenSeite(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal DGVKarte As DataGridView, ByVal Abt As Integer)
        For AnzDruKa = 0 To 2
            LKNum = LKNr
            LKNum2 = LKNr + 100
            LaufkartenErstellenErsteUndZweiteAbteilung()
            LaufkarteDrucken(e.Graphics, DGVKarte, LKNr + Abt, 10 + 275 * AnzDruKa)
            LKNr += 1
            If LKNr > LKNr2 Then Exit For
        Next
        e.HasMorePages = LKNr <= LKNr2
    End Sub

    'Eine Laufkarte wird ab der Spalte x gedruckt.
    Sub LaufkarteDrucken(ByVal gr As Graphics, ByVal DGVKarte As DataGridView, ByVal Nr As Integer, ByVal x As Single)
        fnt = New Font("Arial", 10, FontStyle.Regular)
        fnt1 = New Font("Arial", 14, FontStyle.Regular)
        fnt2 = New Font("Arial", 20, FontStyle.Bold)
        fnt3 = New Font("Arial", 8, FontStyle.Regular)
        gr.DrawString("Laufkarte Paarturnier - " & lblTurnier.Text, fnt3, Brushes.Black, x, 10)
        gr.DrawString(lblAnzTi.Text & "  " & lblAnzPa.Text & "  " & lblAnzRun.Text & "  " & TBAnzBoRu.Text & " Boards/Runde", fnt3, Brushes.Black, x, 25)
        gr.DrawString("Paar Nr.", fnt1, Brushes.Black, x + 40, 54)
        gr.DrawString(Nr, fnt2, Brushes.Black, x + 130, 47)
        For Spalte = 0 To 5
            gr.DrawString(DGVKarte.Columns(Spalte).HeaderText, fnt, Brushes.Black, x + {0, 45, 85, 110, 155, 205}(Spalte), 86)
        Next
        gr.DrawString("__________________________________", fnt, Brushes.Black, x, 88)
        ypos = 114
        For Zeile = 0 To DGVKarte.RowCount - 2
            For Spalte = 0 To 5
                gr.DrawString(CStr(DGVKarte.Rows(Zeile).Cells(Spalte).Value), fnt, Brushes.Black, x + {12, 50, 85, 120, 155, 205}(Spalte), ypos)
            Next
            gr.DrawString("__________________________________", fnt, Brushes.Black, x, ypos + 11)
            ypos += 30
        Next
    End Sub
End Class
