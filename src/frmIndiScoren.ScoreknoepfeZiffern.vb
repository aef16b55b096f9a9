' Runs the score-entry keypad of the form. A set of preset buttons and a digit pad all feed the
' text box TBScoNS and hand off to ScoreEintrag. Each preset button writes a fixed value on
' mouse-down and calls ScoreEintrag at once: the left button gives the positive value and the
' right button the negative one. The digit buttons only append characters, so a typed number waits
' until BtmPlus or BtmMinus completes it. Those two handlers look at column 3 of the grid row at
' index ZN to choose a path: copy the previous row's value, overwrite an existing entry, or add a
' trailing zero (and, for minus, a sign) before calling ScoreEintrag.
Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses MouseDown rather than Click because the handler must tell the left button from the
    ''' right: left stores 570 and right stores -570. Any other mouse button matches neither test
    ''' and does nothing. The text box is replaced, not appended to, so digits already typed on the
    ''' pad are thrown away. Each Btm### MouseDown handler below follows this pattern with its own
    ''' value.
    ''' </summary>
    Private Sub Btm570_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm570.MouseDown
        If e.Button = MouseButtons.Left Then
            ' The text box is set before ScoreEintrag is called, so it already holds the chosen
            ' value when ScoreEintrag runs.
            TBScoNS.Text = "570"
            ScoreEintrag()
            ' Returns at once so the right-button test is not also evaluated for this event.
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            ' The sign is part of the string, as in "-570"; no separate flag carries it.
            TBScoNS.Text = "-570"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm580_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm580.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "580"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-580"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm590_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm590.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "590"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-590"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm600_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm600.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "600"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-600"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm610_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm610.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "610"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-610"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm620_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm620.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "620"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-620"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm630_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm630.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "630"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-630"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm640_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm640.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "640"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-640"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm650_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm650.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "650"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-650"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm660_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm660.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "660"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-660"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm670_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm670.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "670"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-670"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm680_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm680.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "680"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-680"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm690_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm690.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "690"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-690"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' This is one of the two-digit presets. It follows the same left/right sign rule, so a right
    ''' click enters "-70".
    ''' </summary>
    Private Sub Btm70_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm70.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "70"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-70"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub
    Private Sub Btm700_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm700.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "700"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-700"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm710_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm710.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "710"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-710"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm720_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm720.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "720"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-720"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm730_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm730.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "730"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-730"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm740_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm740.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "740"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-740"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm750_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm750.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "750"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-750"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm760_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm760.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "760"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-760"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm770_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm770.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "770"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-770"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm780_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm780.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "780"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-780"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm790_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm790.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "790"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-790"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' This is another two-digit preset; a right click enters "-80".
    ''' </summary>
    Private Sub Btm80_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm80.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "80"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-80"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm800_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm800.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "800"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-800"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm810_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm810.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "810"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-810"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Above 810 the presets step by twenty up to 870 and then by ten again. Each value has its own
    ''' handler with its own Handles clause, so adding a value means adding a handler.
    ''' </summary>
    Private Sub Btm830_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm830.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "830"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-830"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm850_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm850.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "850"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-850"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm870_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm870.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "870"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-870"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm880_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm880.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "880"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-880"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm890_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm890.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "890"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-890"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' This is the last two-digit preset; a right click enters "-90".
    ''' </summary>
    Private Sub Btm90_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm90.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "90"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-90"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm900_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm900.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "900"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-900"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm910_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm910.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "910"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-910"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm920_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm920.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "920"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-920"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm930_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm930.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "930"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-930"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm940_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm940.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "940"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-940"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm950_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm950.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "950"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-950"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm960_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm960.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "960"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-960"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm970_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm970.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "970"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-970"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    Private Sub Btm980_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm980.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "980"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-980"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' This is the highest preset. Like all the others it ends in zero, whereas digits typed on the
    ''' pad get their trailing zero only when Plus or Minus completes them.
    ''' </summary>
    Private Sub Btm990_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm990.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "990"
            ScoreEintrag()
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-990"
            ScoreEintrag()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Appends one digit to whatever TBScoNS already holds and does not commit it. For example,
    ''' pressing 4 then 2 on an empty box leaves "42" waiting for BtmPlus or BtmMinus. Length and
    ''' content are not checked, so digits simply pile up after any existing text.
    ''' </summary>
    Private Sub BtmEins_Click(sender As System.Object, e As System.EventArgs) Handles BtmEins.Click
        TBScoNS.Text = TBScoNS.Text & "1"
        ' Gives focus back to the text box, so keyboard typing continues there after a mouse click
        ' on the pad.
        TBScoNS.Focus()
    End Sub

    Private Sub BtmZwei_Click(sender As System.Object, e As System.EventArgs) Handles BtmZwei.Click
        TBScoNS.Text = TBScoNS.Text & "2"
        TBScoNS.Focus()
    End Sub

    Private Sub Btmdrei_Click(sender As System.Object, e As System.EventArgs) Handles Btmdrei.Click
        TBScoNS.Text = TBScoNS.Text & "3"
        TBScoNS.Focus()
    End Sub

    Private Sub BtmVier_Click(sender As System.Object, e As System.EventArgs) Handles BtmVier.Click
        TBScoNS.Text = TBScoNS.Text & "4"
        TBScoNS.Focus()
    End Sub

    Private Sub BtmFünf_Click(sender As System.Object, e As System.EventArgs) Handles BtmFünf.Click
        TBScoNS.Text = TBScoNS.Text & "5"
        TBScoNS.Focus()
    End Sub

    Private Sub BtmSechs_Click(sender As System.Object, e As System.EventArgs) Handles BtmSechs.Click
        TBScoNS.Text = TBScoNS.Text & "6"
        TBScoNS.Focus()
    End Sub

    Private Sub BtmSieben_Click(sender As System.Object, e As System.EventArgs) Handles BtmSieben.Click
        TBScoNS.Text = TBScoNS.Text & "7"
        TBScoNS.Focus()
    End Sub

    Private Sub BtmAcht_Click(sender As System.Object, e As System.EventArgs) Handles BtmAcht.Click
        TBScoNS.Text = TBScoNS.Text & "8"
        TBScoNS.Focus()
    End Sub

    Private Sub BtmNeun_Click(sender As System.Object, e As System.EventArgs) Handles BtmNeun.Click
        TBScoNS.Text = TBScoNS.Text & "9"
        TBScoNS.Focus()
    End Sub

    ''' <summary>
    ''' Appends a literal zero. BtmPlus and BtmMinus add one more zero of their own on an empty row,
    ''' so typing 4, 2, 0 and then Plus yields "4200".
    ''' </summary>
    Private Sub BtmNull_Click(sender As System.Object, e As System.EventArgs) Handles BtmNull.Click
        TBScoNS.Text = TBScoNS.Text & "0"
        TBScoNS.Focus()
    End Sub

    ''' <summary>
    ''' Completes a pending entry as a negative score by checking five cases in order. The first
    ''' case that matches does its work and exits, so the order of the tests decides the outcome.
    ''' Every case after the guard reads column 3 of the row at index ZN, so ZN must be a valid row
    ''' index of DGVScoreZet or Rows(ZN) throws.
    ''' </summary>
    Private Sub BtmMinus_Click(sender As Object, e As System.EventArgs) Handles BtmMinus.Click
        ' When BtmBoAbLeg has the DarkSlateGray BackColor and the grid has at most one row, the
        ' pending text is cleared and a warning is shown instead of scoring.
        If BtmBoAbLeg.BackColor = Color.DarkSlateGray And DGVScoreZet.RowCount <= 1 Then
            MsgBox("Kein Board vorhanden", vbCritical)
            TBScoNS.Text = ""
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Repeat case: the text box and the current column-3 cell are both empty, so the previous
        ' row's value is copied into both. ZN must be at least 1 so that ZN - 1 exists, and below
        ' RowCount - 1, so the last grid row never takes this path. The copied value keeps its own
        ' sign; no minus is applied here. VB's And does not short-circuit, so Rows(ZN) is read
        ' even when the range test fails.
        If TBScoNS.Text = "" And (ZN > 0 And ZN < DGVScoreZet.RowCount - 1) And DGVScoreZet.Rows(ZN).Cells(3).Value = "" Then
            TBScoNS.Text = Trim(DGVScoreZet.Rows(ZN - 1).Cells(3).Value)
            ' Both the cell and the text box get the trimmed value, so they agree before
            ' ScoreEintrag is called.
            DGVScoreZet.Rows(ZN).Cells(3).Value = Trim(DGVScoreZet.Rows(ZN - 1).Cells(3).Value)
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' A lone "0" on an empty row is passed on unchanged. Without this case it would reach the
        ' last branch and become "-00".
        If DGVScoreZet.Rows(ZN).Cells(3).Value = "" And TBScoNS.Text = "0" Then
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Correction case: the row already has a value and new text was typed. The cell is
        ' overwritten with the text exactly as typed, with a beep. No trailing zero and no minus
        ' sign are added, so a typed "42" replaces the old value as "42", not "-420".
        If TBScoNS.Text <> "" And DGVScoreZet.Rows(ZN).Cells(3).Value <> "" Then
            DGVScoreZet.Rows(ZN).Cells(3).Value = TBScoNS.Text
            Beep()
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Normal case: the typed digits get a trailing zero and then a leading minus. For example,
        ' "42" becomes "420" and then "-420". An empty text box reaches this point only when ZN is
        ' 0 or not below RowCount - 1, because otherwise the repeat case would have matched; the
        ' result is then "-0".
        If DGVScoreZet.Rows(ZN).Cells(3).Value = "" Then
            TBScoNS.Text = TBScoNS.Text & "0"
            ' The zero is appended before the sign is prefixed, so the minus ends up at the front
            ' and not after the digits.
            TBScoNS.Text = "-" & TBScoNS.Text
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Reached only when the cell already holds a value and the text box is empty. Nothing
        ' changes except focus.
        TBScoNS.Focus()
    End Sub

    ''' <summary>
    ''' Mirror of BtmMinus, with the same guard and the same five cases in the same order. Only the
    ''' last case differs: it adds the trailing zero but no sign.
    ''' </summary>
    Private Sub BtmPlus_Click(sender As Object, e As System.EventArgs) Handles BtmPlus.Click
        ' Same guard as in BtmMinus: with the DarkSlateGray BackColor and at most one grid row,
        ' the text is cleared and the warning is shown.
        If BtmBoAbLeg.BackColor = Color.DarkSlateGray And DGVScoreZet.RowCount <= 1 Then
            MsgBox("Kein Board vorhanden", vbCritical)
            TBScoNS.Text = ""
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Same repeat case as in BtmMinus. The previous row's column-3 value is copied with its
        ' own sign, so Plus and Minus give the same result here.
        If TBScoNS.Text = "" And (ZN > 0 And ZN < DGVScoreZet.RowCount - 1) And DGVScoreZet.Rows(ZN).Cells(3).Value = "" Then
            TBScoNS.Text = Trim(DGVScoreZet.Rows(ZN - 1).Cells(3).Value)
            DGVScoreZet.Rows(ZN).Cells(3).Value = Trim(DGVScoreZet.Rows(ZN - 1).Cells(3).Value)
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Keeps a lone "0" from becoming "00" in the last branch.
        If DGVScoreZet.Rows(ZN).Cells(3).Value = "" And TBScoNS.Text = "0" Then
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' The correction case overwrites the existing cell with the typed text, again with a beep
        ' and with no zero appended. It behaves exactly as in BtmMinus, so for a correction the
        ' choice between Plus and Minus makes no difference.
        If TBScoNS.Text <> "" And DGVScoreZet.Rows(ZN).Cells(3).Value <> "" Then
            DGVScoreZet.Rows(ZN).Cells(3).Value = TBScoNS.Text
            Beep()
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Normal case: "42" becomes "420". An empty text box, reached only when ZN is 0 or not
        ' below RowCount - 1, becomes "0".
        If DGVScoreZet.Rows(ZN).Cells(3).Value = "" Then
            TBScoNS.Text = TBScoNS.Text & "0"
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Reached only with an empty text box and a filled cell, so only focus is restored.
        TBScoNS.Focus()
    End Sub
End Class
