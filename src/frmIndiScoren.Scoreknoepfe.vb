Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The entry happens on MouseDown, not Click. The score is entered as soon as the button is
    ''' pressed, even if the pointer leaves the button before release. A double click raises
    ''' MouseDown twice, so the same score is entered twice.
    ''' </summary>
    Private Sub Btm1570_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1570.MouseDown
        ' This is an exact equality test. Middle and extra mouse buttons match neither branch, so
        ' they do nothing. A press reported with more than one button flag also matches neither
        ' branch.
        If e.Button = MouseButtons.Left Then
            ' The box is filled before ScoreEintrag runs, so the call sees 1570 rather than the
            ' previous text. Setting Text to a different value raises TextChanged on TBScoNS
            ' before ScoreEintrag is reached.
            TBScoNS.Text = "1570"
            ScoreEintrag()
        End If

        ' This is a separate If rather than ElseIf. One MouseDown carries a single Button value,
        ' so at most one of the two branches runs per press.
        If e.Button = MouseButtons.Right Then
            ' The negative score is the same digits with "-" in front. Any parsing of TBScoNS has
            ' to accept a leading minus sign.
            TBScoNS.Text = "-1570"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' This uses the same left and right pattern as Btm1570_MouseDown, with 160 and -160.
    ''' </summary>
    Private Sub Btm160_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm160.MouseDown
        ' Handlers are ordered by the text of their names rather than by value, so Btm160 sits
        ' between Btm1570 and Btm1600; find a button by its name, not by numeric order. 160 is the
        ' smallest magnitude any handler here enters.
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "160"
            ScoreEintrag()
        End If

        ' Pressing Space or Enter on a focused button raises Click but not MouseDown, so keyboard
        ' activation runs neither branch and enters nothing.
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-160"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Suppose TBScoNS already reads "1600" from an earlier press. Setting it again raises no
    ''' TextChanged, because the text is unchanged, yet ScoreEintrag still runs and enters 1600 a
    ''' second time.
    ''' </summary>
    Private Sub Btm1600_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1600.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1600"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1600"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Left gives 1610, ten above Btm1600. No handler here enters 1620, so the step to the next
    ''' button, Btm1630, is 20.
    ''' </summary>
    Private Sub Btm1610_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1610.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1610"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1610"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' ScoreEintrag takes no argument, so TBScoNS is the only channel this handler uses to pass
    ''' 1630. Writing the text after the call instead would hand ScoreEintrag whatever the box held
    ''' before.
    ''' </summary>
    Private Sub Btm1630_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1630.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1630"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1630"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The Handles clause needs Btm1650 to be a WithEvents field of the form. Renaming the control
    ''' without updating this clause is a compile error rather than a handler that is silently
    ''' dropped.
    ''' </summary>
    Private Sub Btm1650_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1650.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1650"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1650"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The value goes in as a string literal, so the text is exactly "1660" or "-1660". No number
    ''' formatting or culture settings are applied on the way into TBScoNS.
    ''' </summary>
    Private Sub Btm1660_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1660.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1660"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1660"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' MouseEventArgs.Button carries no modifier keys, so a Shift or Ctrl press on Btm1670 enters
    ''' the same 1670 or -1670 as a plain press.
    ''' </summary>
    Private Sub Btm1670_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1670.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1670"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1670"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Holding the left button down on Btm1680 raises a single MouseDown, so one entry of 1680
    ''' results however long the press lasts.
    ''' </summary>
    Private Sub Btm1680_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1680.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1680"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1680"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Both If blocks end in ScoreEintrag. If they are merged into one call after the text is
    ''' chosen, that call must stay guarded. Otherwise a middle press would enter whatever TBScoNS
    ''' held before, for example a stale "1690" from the last left press.
    ''' </summary>
    Private Sub Btm1690_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1690.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1690"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1690"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 170 and Btm1700's 1700 differ only by a trailing zero. A dropped or added zero in either
    ''' literal enters a score ten times smaller or larger with nothing to flag it.
    ''' </summary>
    Private Sub Btm170_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm170.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "170"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-170"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Name text order is why Btm1700 comes after Btm170 and before Btm1710, even though 1700 is
    ''' ten times 170.
    ''' </summary>
    Private Sub Btm1700_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1700.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1700"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1700"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The right literal is the exact negation of the left one. A left press and a right press on
    ''' this button therefore enter values that sum to 0: 1710 plus -1710.
    ''' </summary>
    Private Sub Btm1710_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1710.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1710"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1710"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' No handler here enters 1720, so the gap between Btm1710 and Btm1730 is 20.
    ''' </summary>
    Private Sub Btm1730_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1730.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1730"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1730"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Windows Forms raises no MouseDown for a disabled control, so disabling Btm1740 is enough to
    ''' keep it from entering 1740 or -1740.
    ''' </summary>
    Private Sub Btm1740_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1740.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1740"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1740"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Btm1760 is followed by Btm1790. No handler here enters 1770 or 1780.
    ''' </summary>
    Private Sub Btm1760_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1760.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1760"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1760"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' When the primary and secondary mouse buttons are swapped in Windows settings, MouseButtons
    ''' reports the logical button. The physical right button then enters 1790 and the physical left
    ''' button enters -1790.
    ''' </summary>
    Private Sub Btm1790_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1790.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1790"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1790"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Three-digit values here run from 160 to 560 and four-digit values from 1570 to 2290. No
    ''' handler enters anything between 560 and 1570.
    ''' </summary>
    Private Sub Btm180_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm180.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "180"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-180"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' ScoreEintrag runs synchronously inside this handler, so the handler returns only after
    ''' ScoreEintrag has returned for the 1800 entry.
    ''' </summary>
    Private Sub Btm1800_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1800.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1800"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1800"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Button6 shares this handler with Btm1810. Sender is never read, so either button enters 1810
    ''' or -1810 in exactly the same way.
    ''' </summary>
    Private Sub Btm1810_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1810.MouseDown, Button6.MouseDown
        ' Editing "1810" here also changes what Button6 enters. To give Button6 a value of its
        ' own, write a separate handler and remove Button6.MouseDown from this Handles list.
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1810"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1810"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' After 1810 the next value is 1850. No handler here enters 1820, 1830 or 1840.
    ''' </summary>
    Private Sub Btm1850_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1850.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1850"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1850"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Button13 shares this handler with Btm1860. Sender is not consulted, so both buttons enter
    ''' 1860 or -1860.
    ''' </summary>
    Private Sub Btm1860_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1860.MouseDown, Button13.MouseDown
        ' Btm1860 and Button13 both run this code, so a change to either branch, including its
        ' sign, affects both buttons at once.
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1860"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1860"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Btm1850, Btm1860, Btm1870 and Btm1880 are spaced ten apart. Btm1870 has no second button in
    ''' its Handles clause.
    ''' </summary>
    Private Sub Btm1870_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1870.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1870"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1870"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' After 1880 the next four-digit value is 1900, reached through Btm1900. No handler here
    ''' enters 1890.
    ''' </summary>
    Private Sub Btm1880_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1880.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1880"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1880"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 190 and 1900 share their leading digits, just as 170 and 1700 do. Both literals here must
    ''' keep exactly three digits, or the press enters Btm1900's value instead.
    ''' </summary>
    Private Sub Btm190_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm190.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "190"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-190"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Name text order places Btm1900 after Btm190 and before Btm1910. Btm190 in turn sits after
    ''' Btm1880.
    ''' </summary>
    Private Sub Btm1900_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1900.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1900"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1900"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Button8 shares this handler with Btm1910. Both buttons enter 1910 or -1910, because sender
    ''' is ignored.
    ''' </summary>
    Private Sub Btm1910_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1910.MouseDown, Button8.MouseDown
        ' Button8 also raises this handler. Taking Btm1910 out of the Handles list would still
        ' leave Button8 entering 1910 or -1910 through this code.
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1910"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1910"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Button10 shares this handler with Btm1930. Both buttons enter 1930 or -1930, because sender
    ''' is ignored.
    ''' </summary>
    Private Sub Btm1930_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1930.MouseDown, Button10.MouseDown
        ' 1930 follows 1910, with no handler for 1920. Because Button10 shares this code, it makes
        ' the same jump.
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1930"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1930"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Btm1970 is the last value below 2000 here. No handler enters 1940, 1950, 1960, 1980 or 1990.
    ''' </summary>
    Private Sub Btm1970_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1970.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1970"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1970"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The pattern is the same as the others: left gives "200" and right gives "-200". To change a
    ''' button's value, edit the literal in both branches together, or the two signs will stop
    ''' matching.
    ''' </summary>
    Private Sub Btm200_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm200.MouseDown
        ' Btm200 sits between Btm1970 and Btm2000 only because of name text order. The next
        ' three-digit value up is Btm210's 210.
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "200"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-200"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' TextBox.MaxLength limits typed input but not text assigned through Text. The five characters
    ''' of "-2000" therefore land in full whatever limit the box has.
    ''' </summary>
    Private Sub Btm2000_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2000.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2000"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2000"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Button7 shares this handler with Btm2010. Both buttons enter 2010 or -2010, because sender
    ''' is ignored.
    ''' </summary>
    Private Sub Btm2010_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2010.MouseDown, Button7.MouseDown
        ' Button7 and Btm2010 share this handler. To see which buttons enter 2010, read the
        ' Handles clause rather than the method name.
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2010"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2010"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 2050 follows 2010. No handler here enters 2020, 2030 or 2040.
    ''' </summary>
    Private Sub Btm2050_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2050.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2050"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2050"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 2090 is the last value below 2100. No handler here enters 2060, 2070 or 2080.
    ''' </summary>
    Private Sub Btm2090_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2090.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2090"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2090"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 210 and 2100 again differ by one trailing zero. This handler serves only Btm210, while
    ''' Btm2100 and Button1 enter the larger value.
    ''' </summary>
    Private Sub Btm210_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm210.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "210"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-210"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Button1 shares this handler with Btm2100. Both buttons enter 2100 or -2100, because sender
    ''' is ignored.
    ''' </summary>
    Private Sub Btm2100_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2100.MouseDown, Button1.MouseDown
        ' Button1 is wired here too, so a left press on either Btm2100 or Button1 sets TBScoNS to
        ' "2100" before ScoreEintrag runs. A right press on either sets "-2100".
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2100"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2100"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Button11 shares this handler with Btm2120. Both buttons enter 2120 or -2120, because sender
    ''' is ignored.
    ''' </summary>
    Private Sub Btm2120_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2120.MouseDown, Button11.MouseDown
        ' Button11 shares this code. Changing "2120" without also changing "-2120" would mean a
        ' left and a right press on either button no longer sum to 0.
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2120"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2120"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Btm2130 has a handler of its own. Its neighbours Btm2120 and Btm2140 each carry a second
    ''' button.
    ''' </summary>
    Private Sub Btm2130_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2130.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2130"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2130"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Button14 shares this handler with Btm2140. Both buttons enter 2140 or -2140, because sender
    ''' is ignored.
    ''' </summary>
    Private Sub Btm2140_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2140.MouseDown, Button14.MouseDown
        ' Button14 enters 2140 through this code. That value is ten above Btm2130 and twenty below
        ' Btm2160.
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2140"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2140"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' No handler here enters 2150, so the step from Btm2140 to Btm2160 is 20.
    ''' </summary>
    Private Sub Btm2160_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2160.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2160"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2160"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Button15 shares this handler with Btm2170. Both buttons enter 2170 or -2170, because sender
    ''' is ignored.
    ''' </summary>
    Private Sub Btm2170_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2170.MouseDown, Button15.MouseDown
        ' Button15 also raises this handler. After 2170 the next value is 2200; no handler enters
        ' 2180 or 2190.
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2170"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2170"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Btm2200 starts a run spaced ten apart, 2200, 2210 and 2220, before the jump to 2250.
    ''' </summary>
    Private Sub Btm2200_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2200.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2200"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2200"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The text is assigned only inside a matching branch. When neither branch matches, this
    ''' handler leaves TBScoNS exactly as it was.
    ''' </summary>
    Private Sub Btm2210_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2210.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2210"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2210"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' After 2220 the next value is 2250. No handler here enters 2230 or 2240.
    ''' </summary>
    Private Sub Btm2220_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2220.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2220"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2220"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 2250 is followed by 2290. No handler here enters 2260, 2270 or 2280.
    ''' </summary>
    Private Sub Btm2250_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2250.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2250"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2250"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 2290 is the largest magnitude any handler here enters, so no button enters more than 2290 or
    ''' less than -2290.
    ''' </summary>
    Private Sub Btm2290_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm2290.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "2290"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-2290"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Btm230 follows Btm2290 only in name text order. By value it comes after Btm210, and no
    ''' handler here enters 220.
    ''' </summary>
    Private Sub Btm230_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm230.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "230"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-230"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The values from 230 to 290 step by ten with no gaps, one handler each, Btm230 through
    ''' Btm290.
    ''' </summary>
    Private Sub Btm240_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm240.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "240"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-240"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, ties this code to Btm250. Renaming the method keeps
    ''' the wiring, while editing the clause changes which button enters 250.
    ''' </summary>
    Private Sub Btm250_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm250.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "250"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-250"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The assignment replaces the whole text of TBScoNS. Anything typed into the box earlier is
    ''' discarded in favour of "260" or "-260".
    ''' </summary>
    Private Sub Btm260_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm260.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "260"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-260"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' A Button raises Click only for the left mouse button. Moving this code to a Click handler
    ''' would therefore stop right presses from entering -270.
    ''' </summary>
    Private Sub Btm270_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm270.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "270"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-270"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' ReadOnly on a TextBox blocks typing but not assignment through Text. A press here sets
    ''' TBScoNS even while the box is read-only.
    ''' </summary>
    Private Sub Btm280_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm280.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "280"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-280"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 290 closes the run from 230 to 290. The next value up is Btm300's 300, and the one after
    ''' that is 340.
    ''' </summary>
    Private Sub Btm290_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm290.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "290"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-290"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Left gives "300" and right gives "-300". The two literals must stay mirror images of each
    ''' other.
    ''' </summary>
    Private Sub Btm300_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm300.MouseDown
        ' No handler here enters 310, 320 or 330, so the step from Btm300 to Btm340 is 40.
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "300"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-300"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Btm340, Btm350 and Btm360 step by ten. No handler enters 370, so the next value is Btm380's
    ''' 380.
    ''' </summary>
    Private Sub Btm340_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm340.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "340"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-340"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Sender is never read. Adding a second control to this Handles clause would make it enter 350
    ''' too, as the shared handlers for Button1 and the others do.
    ''' </summary>
    Private Sub Btm350_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm350.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "350"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-350"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 360 and Btm380's 380 are twenty apart because no handler here enters 370.
    ''' </summary>
    Private Sub Btm360_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm360.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "360"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-360"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' After 380 the next value is 400. No handler here enters 390.
    ''' </summary>
    Private Sub Btm380_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm380.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "380"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-380"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 400 is followed by 420. No handler here enters 410.
    ''' </summary>
    Private Sub Btm400_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm400.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "400"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-400"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' From Btm420 to Btm560 the values step by ten with one handler each, fifteen handlers in all.
    ''' </summary>
    Private Sub Btm420_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm420.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "420"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-420"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' "430" and "-430" are the only texts this handler can write into TBScoNS.
    ''' </summary>
    Private Sub Btm430_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm430.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "430"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-430"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Windows Forms raises MouseDown on the thread that owns the form, so TBScoNS can be set
    ''' directly here without Invoke.
    ''' </summary>
    Private Sub Btm440_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm440.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "440"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-440"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 450 lies in the middle of the run from 420 to 480. The literal is entered as written, with
    ''' no scaling in this handler.
    ''' </summary>
    Private Sub Btm450_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm450.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "450"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-450"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' A single MouseDown matches at most one of the two tests, so swapping the order of the two
    ''' blocks would not change what is entered.
    ''' </summary>
    Private Sub Btm460_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm460.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "460"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-460"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Btm470 has a single entry in its Handles clause. No other handler here enters 470.
    ''' </summary>
    Private Sub Btm470_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm470.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "470"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-470"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The values around 500 here are 480, 490, 500, 510 and 520, each entered by its own button.
    ''' </summary>
    Private Sub Btm480_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm480.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "480"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-480"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' A left press that follows a right press on this button changes "-490" to "490". TextChanged
    ''' is raised even though the magnitude stays the same.
    ''' </summary>
    Private Sub Btm490_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm490.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "490"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-490"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Btm500 enters 500 or -500. Its neighbours Btm490 and Btm510 differ from it by ten on either
    ''' side.
    ''' </summary>
    Private Sub Btm500_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm500.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "500"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-500"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The literal and the control name agree here, but nothing in the code checks that. The
    ''' entered score comes from the literal alone.
    ''' </summary>
    Private Sub Btm510_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm510.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "510"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-510"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' TBScoNS is assigned before ScoreEintrag runs, so the box holds "520" or "-520" at the call,
    ''' whatever was typed into it just before the press.
    ''' </summary>
    Private Sub Btm520_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm520.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "520"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-520"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm530_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm530.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "530"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-530"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' Among the three-digit values here, only 550 and 560 are larger than 540.
    ''' </summary>
    Private Sub Btm540_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm540.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "540"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-540"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 550 has a value ten below it (540) and ten above it (560), the last full step of the run
    ''' from 420 to 560.
    ''' </summary>
    Private Sub Btm550_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm550.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "550"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-550"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 560 is the largest three-digit value here. The next value up is Btm1570's 1570, more than a
    ''' thousand higher.
    ''' </summary>
    Private Sub Btm560_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm560.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "560"
            ScoreEintrag()
        End If

        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-560"
            ScoreEintrag()
        End If

    End Sub

End Class
