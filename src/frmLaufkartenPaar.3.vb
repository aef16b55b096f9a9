Partial Public Class frmLaufkartenPaar
    Inherits System.Windows.Forms.Form

    Private Sub BtmOk_Click(sender As Object, e As EventArgs) Handles BtmOk.Click
        'Die TextBox für die Anzahl Boards soll gefüllt sein, die Beiden weiteren werden in diesem Panel gefüllt
        If TBAnzBoRu.Text = Nothing Or TBErstLKNum.Text = Nothing Then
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
        PanLauKa.Controls.Clear()
        Dim x As Single = CSng(10) ' X-Position eines Buttons
        Dim y As Single = CSng(10) ' Y-Position eines Buttons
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

                'Wenn die Stelle erreicht wird, an der der Button nicht mehr reinpasst, soll
                'er einfach atomatisch in die nächste Zeile wandern
                If (x + .Width > PanLauKa.Width) Then
                    x = CSng(10) 'Position wieder ganz links
                    ' 38 is the 35-pixel button height plus a 3-pixel gap.
                    y += CSng(38) 'Position unter die Reihe drunter höher
                End If

                .Width = 35
                .Height = 35
                .Top = y ' Y-Position eines Buttons
                .Left = x ' X-Position eines Buttons
                .Visible = True
                ' 36 is the 35-pixel button width plus a 1-pixel gap.
                x += CSng(36) 'Position nach rechts weiter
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
End Class
