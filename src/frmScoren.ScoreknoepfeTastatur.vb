' Turns clicks on the fixed score buttons and the on-screen number pad into a value in the text
' box TBScoNS and passes it on through ScoreEintrag. Each fixed-value button writes its number on
' a left click, or the negated number on a right click, replacing any text already there, and then
' calls ScoreEintrag at once. The digit keys only append to TBScoNS, so a value is built up digit
' by digit and finished with Plus or Minus. Plus and Minus read and write column 2 of the grid
' DGVScoreZet at row ZN. Depending on what is already there, they copy the previous row's value,
' overwrite a filled cell, or append a trailing zero (Minus also adds a leading minus sign) before
' calling ScoreEintrag.
Imports System.Data.OleDb
Imports System.Text.Encoding


Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    ' Variablen
#Region "Public ZN ' Zeilen Nummer"
#End Region


#Region "Buttons Bereich 600 bis 790"

    ''' <summary>
    ''' Each fixed-value handler here follows the same pattern: a left press enters the button's
    ''' value and a right press enters its negative. MouseDown is used instead of Click, so the
    ''' right button can be told apart.
    ''' </summary>
    Private Sub Btm600_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm600.MouseDown
        ' Only left and right presses do anything. A middle or extra mouse button matches neither
        ' check, so the text box and ScoreEintrag are left untouched.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The text is assigned, not appended. Digits typed on the keypad beforehand are
            ' discarded: "12" followed by a left press here leaves "600" in TBScoNS.
            TBScoNS.Text = "600"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' The minus sign is written into the text itself, so the negative value reaches
            ' ScoreEintrag the same way a positive one does.
            TBScoNS.Text = "-600"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm610_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm610.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "610"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-610"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm620_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm620.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "620"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-620"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm630_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm630.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "630"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-630"
            ScoreEintrag()
        End If


    End Sub
    Private Sub Btm640_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm640.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "640"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-640"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm650_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm650.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "650"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-650"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm660_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm660.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "660"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-660"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm670_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm670.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "670"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-670"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm680_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm680.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "680"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-680"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm690_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm690.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "690"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-690"
            ScoreEintrag()
        End If
    End Sub
    ''' <summary>
    ''' The value 70 sits in this region among the 600 to 790 buttons, but it behaves exactly like
    ''' the others: "70" on a left press, "-70" on a right press.
    ''' </summary>
    Private Sub Btm70_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm70.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "70"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-70"
            ScoreEintrag()
        End If
    End Sub
    ''' <summary>
    ''' The sign comes only from the mouse button: a right press gives "-700", whatever TBScoNS held
    ''' before.
    ''' </summary>
    Private Sub Btm700_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm700.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "700"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-700"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm710_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm710.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "710"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-710"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm720_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm720.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "720"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-720"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm730_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm730.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "730"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-730"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm740_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm740.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "740"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-740"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm750_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm750.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "750"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-750"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm760_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm760.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "760"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-760"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm770_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm770.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "770"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-770"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm780_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm780.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "780"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-780"
            ScoreEintrag()
        End If


    End Sub
    ''' <summary>
    ''' This is the last handler of the first block. The second block below repeats the same
    ''' left/right scheme for 80 and 800 to 990.
    ''' </summary>
    Private Sub Btm790_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm790.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "790"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-790"
            ScoreEintrag()
        End If

    End Sub

#End Region

#Region "Buttons Bereich 80 bis 990"
    ''' <summary>
    ''' The two-digit value 80 opens the region for 80 to 990. Like 70 and 90, it is written as
    ''' typed and not scaled, so a left press gives exactly "80".
    ''' </summary>
    Private Sub Btm80_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm80.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "80"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-80"
            ScoreEintrag()
        End If


    End Sub

    Private Sub Btm800_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm800.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "800"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-800"
            ScoreEintrag()
        End If


    End Sub
    ''' <summary>
    ''' The values in this block are not evenly spaced (810, 830, 850, 870, then 880, 890). Only the
    ''' buttons wired here react.
    ''' </summary>
    Private Sub Btm810_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm810.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "810"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-810"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm830_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm830.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "830"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-830"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm850_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm850.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "850"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-850"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm870_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm870.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "870"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-870"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm880_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm880.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "880"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-880"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm890_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm890.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "890"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-890"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The value 90 is handled in the same way as 80: "90" on a left press and "-90" on a right
    ''' press, each followed by an immediate ScoreEintrag.
    ''' </summary>
    Private Sub Btm90_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm90.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "90"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-90"
            ScoreEintrag()
        End If


    End Sub

    Private Sub Btm900_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm900.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "900"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-900"
            ScoreEintrag()
        End If

    End Sub
    Private Sub Btm910_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm910.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "910"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-910"
            ScoreEintrag()
        End If

    End Sub
    Private Sub Btm920_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm920.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "920"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-920"
            ScoreEintrag()
        End If


    End Sub

    Private Sub Btm930_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm930.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "930"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-930"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm940_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm940.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "940"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-940"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm950_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm950.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "950"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-950"
            ScoreEintrag()
        End If

    End Sub
    Private Sub Btm960_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm960.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "960"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-960"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm970_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm970.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "970"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-970"
            ScoreEintrag()
        End If

    End Sub
    Private Sub Btm980_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm980.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "980"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-980"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' This is the highest fixed value. A right press sends "-990", the largest negative number
    ''' these buttons can produce.
    ''' </summary>
    Private Sub Btm990_MouseDown(sender As Object, e As MouseEventArgs) Handles Btm990.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "990"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-990"
            ScoreEintrag()
        End If

    End Sub

#End Region

#Region "Keypad der Score Eingabe"
    'Nummernblock von 1 bis 0 im Score Eintrag
    Private Sub BtmEins_Click(sender As Object, e As EventArgs) Handles BtmEins.Click
        ' The digit keys never submit anything. They only extend the text, so pressing 4 and then
        ' 2 leaves "42" waiting for Plus or Minus.
        TBScoNS.Text += "1"
        ' Focus goes back to TBScoNS after each key, so typing on the physical keyboard continues
        ' in the same box.
        TBScoNS.Focus()
    End Sub

    Private Sub BtmZwei_Click(sender As Object, e As EventArgs) Handles BtmZwei.Click
        TBScoNS.Text += "2"
        TBScoNS.Focus()
    End Sub

    Private Sub Btmdrei_Click(sender As Object, e As EventArgs) Handles Btmdrei.Click
        TBScoNS.Text += "3"
        TBScoNS.Focus()
    End Sub

    Private Sub BtmVier_Click(sender As Object, e As EventArgs) Handles BtmVier.Click
        TBScoNS.Text += "4"
        TBScoNS.Focus()
    End Sub

    Private Sub BtmFünf_Click(sender As Object, e As EventArgs) Handles BtmFünf.Click
        TBScoNS.Text += "5"
        TBScoNS.Focus()
    End Sub

    Private Sub BtmSechs_Click(sender As Object, e As EventArgs) Handles BtmSechs.Click
        TBScoNS.Text += "6"
        TBScoNS.Focus()
    End Sub

    Private Sub BtmSieben_Click(sender As Object, e As EventArgs) Handles BtmSieben.Click
        TBScoNS.Text += "7"
        TBScoNS.Focus()
    End Sub

    Private Sub BtmAcht_Click(sender As Object, e As EventArgs) Handles BtmAcht.Click
        TBScoNS.Text += "8"
        TBScoNS.Focus()
    End Sub

    Private Sub BtmNeun_Click(sender As Object, e As EventArgs) Handles BtmNeun.Click
        TBScoNS.Text += "9"
        TBScoNS.Focus()
    End Sub
    ''' <summary>
    ''' A lone 0 is a special case for Plus and Minus. With column 2 of row ZN empty, "0" is
    ''' submitted unchanged instead of getting another zero appended.
    ''' </summary>
    Private Sub BtmNull_Click(sender As Object, e As EventArgs) Handles BtmNull.Click
        TBScoNS.Text += "0"
        TBScoNS.Focus()
    End Sub

    ''' <summary>
    ''' The Minus handler works through its cases in order and leaves after the first one that
    ''' matches, so the order decides which case wins when several conditions hold.
    ''' </summary>
    Private Sub BtmMinus_Click(sender As Object, e As EventArgs) Handles BtmMinus.Click
        ' The first check is a guard. When BtmBoAbLeg shows DarkSlateGray and the grid has at most
        ' one row, nothing is scored and the typed text is cleared.
        If BtmBoAbLeg.BackColor = Color.DarkSlateGray And DGVScoreZet.RowCount <= 1 Then
            MsgBox("Kein Board vorhanden", MsgBoxStyle.Critical)
            TBScoNS.Text = ""
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Copy case: the box is empty, ZN is above 0 and below RowCount - 1, and row ZN has no
        ' value in column 2. The value of the row above is then reused.
        If TBScoNS.Text = "" And ZN > 0 And ZN < DGVScoreZet.RowCount - 1 And DGVScoreZet.Rows(ZN).Cells(2).Value = "" Then
            ' The previous row's value is trimmed before use. It is taken as it is, so Minus does
            ' not change its sign here.
            TBScoNS.Text = Trim(DGVScoreZet.Rows(ZN - 1).Cells(2).Value)
            ' A previous row that holds the text "Paar fehlt" is not copied. The user hears a beep
            ' and the box is cleared, leaving row ZN empty.
            If TBScoNS.Text = "Paar fehlt" Then
                Beep()
                TBScoNS.Text = ""
            Else : DGVScoreZet.Rows(ZN).Cells(2).Value = Trim(DGVScoreZet.Rows(ZN - 1).Cells(2).Value)
                ScoreEintrag()
            End If
            TBScoNS.Focus()
            Exit Sub
        End If
        ' An explicit "0" on an empty row is sent as is. Without this check it would reach the
        ' last case and become "-00".
        If DGVScoreZet.Rows(ZN).Cells(2).Value = "" And TBScoNS.Text = "0" Then
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Overwrite case: row ZN already has a value and the box is not empty. The typed text
        ' replaces the cell, with no zero appended and no sign added.
        If TBScoNS.Text <> "" And DGVScoreZet.Rows(ZN).Cells(2).Value <> "" Then
            DGVScoreZet.Rows(ZN).Cells(2).Value = TBScoNS.Text
            ' The beep signals that an existing entry was replaced rather than newly added.
            Beep()
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Normal entry case: the row is empty and the box holds typed digits. For example, "42"
        ' becomes "420" and then "-420".
        If DGVScoreZet.Rows(ZN).Cells(2).Value = "" Then
            ' The trailing zero is appended before the minus sign is added, so the sign always
            ' ends up at the front.
            TBScoNS.Text += "0"
            ' If TBScoNS is empty when this case is reached, for example with ZN at 0, the result
            ' is "-0".
            TBScoNS.Text = "-" & TBScoNS.Text
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Only reached when the row already has a value and the box is empty. Nothing is changed
        ' and only the focus is restored.
        TBScoNS.Focus()

    End Sub 'Minus Button im Score Eingang

    ''' <summary>
    ''' Plus runs the same sequence of cases as Minus. The only difference is that the normal entry
    ''' case leaves the value positive.
    ''' </summary>
    Private Sub BtmPlus_Click(sender As Object, e As EventArgs) Handles BtmPlus.Click
        ' The same guard applies as for Minus: with BtmBoAbLeg in DarkSlateGray and no more than
        ' one grid row, the entry is refused and cleared.
        If BtmBoAbLeg.BackColor = Color.DarkSlateGray And DGVScoreZet.RowCount <= 1 Then
            MsgBox("Kein Board vorhanden", MsgBoxStyle.Critical)
            TBScoNS.Text = ""
            TBScoNS.Focus()
            Exit Sub
        End If
        ' With an empty box, Plus also copies the trimmed value of row ZN - 1 into an empty row
        ' ZN. This is limited to rows after the first and before the last grid row.
        If TBScoNS.Text = "" And ZN > 0 And ZN < DGVScoreZet.RowCount - 1 And DGVScoreZet.Rows(ZN).Cells(2).Value = "" Then
            TBScoNS.Text = Trim(DGVScoreZet.Rows(ZN - 1).Cells(2).Value)
            ' The marker text "Paar fehlt" in the row above stops the copy with a beep, just as in
            ' Minus.
            If TBScoNS.Text = "Paar fehlt" Then
                Beep()
                TBScoNS.Text = ""
            Else : DGVScoreZet.Rows(ZN).Cells(2).Value = Trim(DGVScoreZet.Rows(ZN - 1).Cells(2).Value)
                ScoreEintrag()
            End If
            TBScoNS.Focus()
            Exit Sub
        End If
        ' A single "0" on an empty row is submitted without the extra zero, so the result is "0"
        ' and not "00".
        If DGVScoreZet.Rows(ZN).Cells(2).Value = "" And TBScoNS.Text = "0" Then
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' When row ZN is already filled, the typed text overwrites column 2 as it is. Any sign
        ' typed or set earlier is kept.
        If TBScoNS.Text <> "" And DGVScoreZet.Rows(ZN).Cells(2).Value <> "" Then
            DGVScoreZet.Rows(ZN).Cells(2).Value = TBScoNS.Text
            Beep()
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' Normal entry case: one zero is appended to the typed digits. Entering 4, 2 and Plus
        ' therefore submits "420".
        If DGVScoreZet.Rows(ZN).Cells(2).Value = "" Then
            ' If the box is empty at this point, appending gives "0", which is what ScoreEintrag
            ' receives.
            TBScoNS.Text += "0"
            ScoreEintrag()
            TBScoNS.Focus()
            Exit Sub
        End If
        ' This is reached when the row already holds a value and nothing was typed. The grid stays
        ' unchanged and only the focus returns to TBScoNS.
        TBScoNS.Focus()

    End Sub 'Plus Button im Score Eingang
#End Region


End Class
