Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' MouseDown is used instead of Click because a button raises Click only for the left mouse
    ''' button; handling MouseDown is what lets a right press enter the negative score. The value is
    ''' entered on press, not on release, so dragging the pointer off the button before letting go
    ''' does not cancel it. Each press runs the handler once, so a quick double press enters and
    ''' records the score twice.
    ''' </summary>
    Private Sub Btm1610_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1610.MouseDown
        ' e.Button is compared for equality with Left and Right only, so a middle or extra mouse
        ' button matches neither block and the press does nothing.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The value is a fixed string literal, so the box receives exactly "1610". No number
            ' formatting or culture-dependent separator is involved.
            TBScoNS.Text = "1610"
            ' TBScoNS is filled before ScoreEintrag is called, so the new value is already in the
            ' box while it runs. Swapping the two lines would leave the previous score in the box
            ' during the call.
            ScoreEintrag()
        End If
        ' The two literals in each handler must differ only by the leading minus. Otherwise a left
        ' and a right press on the same button would enter different magnitudes. For example,
        ' "1610" pairs with "-1610".
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' The sign reaches ScoreEintrag only through this text. No separate flag or argument
            ' is passed.
            TBScoNS.Text = "-1610"
            ' Both branches call ScoreEintrag in the same way; only the text written before the
            ' call differs.
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 1630 on a left press and -1630 on a right press. None of these handlers enters 1620,
    ''' so this value is 20 above the first button's.
    ''' </summary>
    Private Sub Btm1630_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1630.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Assigning Text replaces the whole content of TBScoNS, including anything typed into
            ' it by hand, so the box holds exactly "1630" when ScoreEintrag starts.
            TBScoNS.Text = "1630"
            ScoreEintrag()
        End If
        ' A second If is used instead of ElseIf. One value cannot equal both Left and Right, so
        ' the two tests exclude each other and at most one block runs per press.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1630"
            ' ScoreEintrag takes no arguments, so the text just written is the only way this
            ' handler passes the score on. The box reads "-1630" for the whole call.
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Left gives 1650 and right gives -1650. No handler here enters 1640, so the step from Btm1630
    ''' is again 20.
    ''' </summary>
    Private Sub Btm1650_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1650.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The value is kept only as text. This handler stores no numeric copy, so anything
            ' that needs a number has to get it from the box.
            TBScoNS.Text = "1650"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Example of a right press: e.Button equals Right, the Left test fails, this block
            ' runs, the box becomes "-1650" and ScoreEintrag is called once.
            TBScoNS.Text = "-1650"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 1660 or -1660. It starts a run of handlers whose values rise by 10 each, up to 1710.
    ''' </summary>
    Private Sub Btm1660_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1660.MouseDown
        ' Handles connects this method when the WithEvents field Btm1660 is assigned. Presses are
        ' handled from that point on, with no AddHandler call needed.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1660"
            ' Pressing the space bar or Enter on a focused button raises Click, not MouseDown, so
            ' activating this button from the keyboard enters no score.
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1660"
            ' The right-press text is the left-press text with "-" in front. Dropping the first
            ' character of a negative entry gives back the positive one.
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 1670 or -1670, 10 above Btm1660.
    ''' </summary>
    Private Sub Btm1670_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1670.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1670"
            ' The handler runs on the form's UI thread and ScoreEintrag runs inside it. Further
            ' presses wait in the message queue until this call returns.
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1670"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 1680 or -1680.
    ''' </summary>
    Private Sub Btm1680_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1680.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Assigning Text raises TBScoNS's TextChanged event when the text actually changes.
            ' Any handler attached to that event therefore runs before ScoreEintrag, not after it.
            TBScoNS.Text = "1680"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' The sender argument is never read in any of these handlers. The value entered
            ' depends only on which handler runs, not on which control raised the event.
            TBScoNS.Text = "-1680"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 1690 or -1690. It is the last four-digit value before the name order drops back to
    ''' Btm170.
    ''' </summary>
    Private Sub Btm1690_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1690.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1690"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1690"
            ' After this call the box shows this press's value, whatever an earlier button left
            ' there. Every handler in this class writes the same TBScoNS.
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Handlers are laid out in the text order of their names, not in numeric order, which is why
    ''' Btm170 sits between Btm1690 and Btm1700. Their order in the class has no effect, so a new
    ''' button's handler can go anywhere. All values here are multiples of 10, from 170 up to 2290.
    ''' </summary>
    Private Sub Btm170_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm170.MouseDown
        ' Writes the three-character string "170" where the neighbouring handlers write four
        ' characters. The box holds whatever length the last press wrote.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "170"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right press writes "-170". Nothing here checks the size of the value, so
            ' three-digit and four-digit scores go through the same call in the same way.
            TBScoNS.Text = "-170"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Btm1700 and Btm170 differ by one digit in both name and literal. A copied handler needs both
    ''' literals and the Handles target checked together.
    ''' </summary>
    Private Sub Btm1700_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1700.MouseDown
        ' Enters 1700 or -1700, 10 above Btm1690.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1700"
            ' For a left press, MouseDown is raised before the button's Click. Any Click handler
            ' on this button would run only after ScoreEintrag has returned.
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1700"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 1710 or -1710. No handler enters 1720, so the next button, Btm1730, is 20 higher.
    ''' </summary>
    Private Sub Btm1710_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1710.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1710"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1710"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 1730 or -1730.
    ''' </summary>
    Private Sub Btm1730_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1730.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The compiler does not check that this string is a number. A mistyped literal would
            ' still build and would reach ScoreEintrag exactly as written.
            TBScoNS.Text = "1730"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1730"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 1740 or -1740. No handler enters 1750, so the next value, 1760, is again 20 higher.
    ''' </summary>
    Private Sub Btm1740_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1740.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1740"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1740"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 1760 or -1760. The next handler enters 1790; no handler here enters 1770 or 1780.
    ''' </summary>
    Private Sub Btm1760_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1760.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1760"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1760"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 1790 or -1790, the last value below 1800.
    ''' </summary>
    Private Sub Btm1790_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1790.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1790"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1790"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 180 or -180. It sits between Btm1790 and Btm1800 because "180" falls between them in
    ''' text order.
    ''' </summary>
    Private Sub Btm180_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm180.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "180"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-180"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 1800 or -1800. Together with Btm1810 it forms a pair 10 apart. The next value is
    ''' 1850, so 1820, 1830 and 1840 have no handler.
    ''' </summary>
    Private Sub Btm1800_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1800.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1800"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1800"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' This handler also serves Button6, so pressing Button6 enters 1810 or -1810 exactly as
    ''' Btm1810 does. Removing or renaming either control means updating this Handles clause as
    ''' well, or the class stops compiling.
    ''' </summary>
    Private Sub Btm1810_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1810.MouseDown, Button6.MouseDown
        ' Example: a left press on Button6 raises its MouseDown and the Handles clause routes it
        ' here. e.Button is Left, so the box gets "1810" before ScoreEintrag runs.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1810"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Because sender is ignored, a right press on either Btm1810 or Button6 leaves the
            ' same "-1810" in the box. Nothing in TBScoNS shows which control was pressed.
            TBScoNS.Text = "-1810"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Button18 shares this handler, so it enters 1850 or -1850 just like Btm1850. Changing the
    ''' literals here changes both buttons at once.
    ''' </summary>
    Private Sub Btm1850_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1850.MouseDown, Button18.MouseDown
        ' Example: a right press on Button18 fails the Left test, reaches the second block and
        ' writes "-1850".
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1850"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1850"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Button13 shares this handler and enters 1860 or -1860. Giving it a different value needs its
    ''' own handler, not an edit to these literals.
    ''' </summary>
    Private Sub Btm1860_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1860.MouseDown, Button13.MouseDown
        ' Enters 1860 or -1860 for either of its two controls, 10 above 1850.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1860"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1860"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the 1850, 1860 and 1880 handlers around it, this one lists a single control in its
    ''' Handles clause, so only Btm1870 enters 1870.
    ''' </summary>
    Private Sub Btm1870_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1870.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1870"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1870"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Button20 shares this handler and enters 1880 or -1880 like Btm1880.
    ''' </summary>
    Private Sub Btm1880_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1880.MouseDown, Button20.MouseDown
        ' Enters 1880 or -1880. The next four-digit value is 1900, so 1890 has no handler.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1880"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1880"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 190 or -190. In text order it comes after Btm1880 and before Btm1900.
    ''' </summary>
    Private Sub Btm190_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm190.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "190"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-190"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 1900 or -1900, 10 below the shared 1910 handler.
    ''' </summary>
    Private Sub Btm1900_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1900.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1900"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1900"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Button8 shares this handler and enters 1910 or -1910 like Btm1910.
    ''' </summary>
    Private Sub Btm1910_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1910.MouseDown, Button8.MouseDown
        ' Enters 1910 or -1910 for both listed controls. No handler enters 1920, so the next value
        ' is 1930.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1910"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1910"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Button10 shares this handler and enters 1930 or -1930 like Btm1930.
    ''' </summary>
    Private Sub Btm1930_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1930.MouseDown, Button10.MouseDown
        ' As with the other shared handlers, Btm1930 and Button10 leave identical text in the box,
        ' so TBScoNS alone cannot tell them apart.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1930"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1930"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Button16 shares this handler and enters 1970 or -1970 like Btm1970.
    ''' </summary>
    Private Sub Btm1970_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm1970.MouseDown, Button16.MouseDown
        ' Enters 1970 or -1970. No handler here enters 1940, 1950 or 1960.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "1970"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-1970"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 200 or -200. It sits between Btm1970 and Btm2000 in text order, and no handler enters
    ''' 1980 or 1990.
    ''' </summary>
    Private Sub Btm200_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm200.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "200"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-200"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 2000 or -2000, the lowest value of 2000 or more.
    ''' </summary>
    Private Sub Btm2000_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2000.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2000"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2000"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Button7 shares this handler and enters 2010 or -2010 like Btm2010.
    ''' </summary>
    Private Sub Btm2010_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2010.MouseDown, Button7.MouseDown
        ' Enters 2010 or -2010 for both listed controls, 10 above Btm2000.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2010"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2010"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Button19 shares this handler and enters 2050 or -2050 like Btm2050.
    ''' </summary>
    Private Sub Btm2050_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2050.MouseDown, Button19.MouseDown
        ' Enters 2050 or -2050. The values 2020, 2030 and 2040 have no handler here.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2050"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2050"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 2090 or -2090. The values 2060, 2070 and 2080 have no handler here.
    ''' </summary>
    Private Sub Btm2090_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2090.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2090"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2090"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 210 or -210. The next three-digit value is 230, so 220 has no handler in this set.
    ''' </summary>
    Private Sub Btm210_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm210.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "210"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-210"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Button1 shares this handler and enters 2100 or -2100 like Btm2100. The value comes from the
    ''' literals below, not from the button's name or caption.
    ''' </summary>
    Private Sub Btm2100_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2100.MouseDown, Button1.MouseDown
        ' Enters 2100 or -2100, 10 above Btm2090, although Btm210 sits between the two in the
        ' class.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2100"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2100"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Button11 shares this handler and enters 2120 or -2120 like Btm2120.
    ''' </summary>
    Private Sub Btm2120_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2120.MouseDown, Button11.MouseDown
        ' Enters 2120 or -2120. No handler enters 2110.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2120"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2120"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 2130 or -2130. Unlike the 2120 and 2140 handlers on either side of it, it serves only
    ''' Btm2130.
    ''' </summary>
    Private Sub Btm2130_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2130.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2130"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2130"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Button14 shares this handler and enters 2140 or -2140 like Btm2140.
    ''' </summary>
    Private Sub Btm2140_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2140.MouseDown, Button14.MouseDown
        ' Enters 2140 or -2140 for both listed controls.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2140"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2140"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 2160 or -2160. No handler enters 2150.
    ''' </summary>
    Private Sub Btm2160_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2160.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2160"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2160"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Button15 shares this handler and enters 2170 or -2170 like Btm2170.
    ''' </summary>
    Private Sub Btm2170_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2170.MouseDown, Button15.MouseDown
        ' 2170 is the highest value served by two controls. Every handler after this one lists a
        ' single control.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2170"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2170"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 2200 or -2200. No handler enters 2180 or 2190.
    ''' </summary>
    Private Sub Btm2200_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2200.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2200"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2200"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 2210 or -2210.
    ''' </summary>
    Private Sub Btm2210_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2210.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2210"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2210"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 2220 or -2220. It completes a run of three values, each 10 apart, starting at 2200.
    ''' </summary>
    Private Sub Btm2220_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2220.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2220"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2220"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 2250 or -2250. The values 2230 and 2240 have no handler.
    ''' </summary>
    Private Sub Btm2250_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2250.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2250"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2250"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' 2290 is the largest value entered by any handler here. A right press gives -2290, the
    ''' smallest.
    ''' </summary>
    Private Sub Btm2290_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm2290.MouseDown
        ' No handler enters 2260, 2270 or 2280, so the step from Btm2250 to this button is 40.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "2290"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-2290"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' From here on the values are three-digit scores from 230 to 590. They follow the same
    ''' left-positive, right-negative rule as the four-digit ones.
    ''' </summary>
    Private Sub Btm230_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm230.MouseDown
        ' In text order "230" sorts after "2290", which is why this handler follows the one with
        ' the largest value.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "230"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-230"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 240 or -240. From 230 up to 300, each handler's value is 10 above the previous one.
    ''' </summary>
    Private Sub Btm240_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm240.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "240"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-240"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 250 or -250.
    ''' </summary>
    Private Sub Btm250_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm250.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "250"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-250"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 260 or -260.
    ''' </summary>
    Private Sub Btm260_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm260.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "260"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-260"
            ' Example: a right press here writes "-260", so for that call ScoreEintrag finds a
            ' four-character string starting with a minus in the box.
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 270 or -270.
    ''' </summary>
    Private Sub Btm270_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm270.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "270"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-270"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 280 or -280.
    ''' </summary>
    Private Sub Btm280_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm280.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "280"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-280"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 290 or -290.
    ''' </summary>
    Private Sub Btm290_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm290.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "290"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-290"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Btm300 is followed by Btm340; there is no handler here for 310, 320 or 330, so those values
    ''' cannot be entered with a button on this path.
    ''' </summary>
    Private Sub Btm300_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm300.MouseDown
        ' Writes "300", the last value in the run that starts at 230.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "300"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-300"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 340 or -340, 40 above Btm300.
    ''' </summary>
    Private Sub Btm340_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm340.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "340"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-340"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 350 or -350.
    ''' </summary>
    Private Sub Btm350_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm350.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "350"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-350"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 360 or -360. No handler enters 370, so Btm380 is next.
    ''' </summary>
    Private Sub Btm360_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm360.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "360"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-360"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 380 or -380. No handler enters 390, so Btm400 is next.
    ''' </summary>
    Private Sub Btm380_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm380.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "380"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-380"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 400 or -400. No handler enters 410, so Btm420 is next.
    ''' </summary>
    Private Sub Btm400_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm400.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "400"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-400"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 420 or -420. From here to 590 every value is 10 above the previous handler's.
    ''' </summary>
    Private Sub Btm420_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm420.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "420"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-420"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 430 or -430.
    ''' </summary>
    Private Sub Btm430_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm430.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "430"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-430"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 440 or -440.
    ''' </summary>
    Private Sub Btm440_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm440.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "440"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-440"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 450 or -450.
    ''' </summary>
    Private Sub Btm450_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm450.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "450"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-450"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 460 or -460.
    ''' </summary>
    Private Sub Btm460_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm460.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "460"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-460"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 470 or -470.
    ''' </summary>
    Private Sub Btm470_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm470.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "470"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-470"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 480 or -480.
    ''' </summary>
    Private Sub Btm480_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm480.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "480"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-480"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 490 or -490.
    ''' </summary>
    Private Sub Btm490_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm490.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "490"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-490"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 500 or -500.
    ''' </summary>
    Private Sub Btm500_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm500.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Example of a left press: e.Button equals Left, so this block writes "500" and calls
            ' ScoreEintrag. The Right test that follows then fails and nothing more happens.
            TBScoNS.Text = "500"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-500"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 510 or -510.
    ''' </summary>
    Private Sub Btm510_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm510.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "510"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-510"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 520 or -520.
    ''' </summary>
    Private Sub Btm520_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm520.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "520"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-520"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 530 or -530.
    ''' </summary>
    Private Sub Btm530_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm530.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "530"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-530"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 540 or -540.
    ''' </summary>
    Private Sub Btm540_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm540.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "540"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-540"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 550 or -550.
    ''' </summary>
    Private Sub Btm550_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm550.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "550"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-550"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 560 or -560.
    ''' </summary>
    Private Sub Btm560_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm560.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "560"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-560"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 570 or -570.
    ''' </summary>
    Private Sub Btm570_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm570.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "570"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-570"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 580 or -580.
    ''' </summary>
    Private Sub Btm580_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm580.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "580"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TBScoNS.Text = "-580"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' Enters 590 or -590, the largest three-digit value in this class.
    ''' </summary>
    Private Sub Btm590_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Btm590.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TBScoNS.Text = "590"
            ScoreEintrag()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Every handler in this class repeats this same body, including the shared ones. A
            ' change to how a press becomes an entry has to be made in each handler separately.
            TBScoNS.Text = "-590"
            ScoreEintrag()
        End If
    End Sub

End Class
