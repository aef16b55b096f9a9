Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form


    ''================================================================= FONTAREA/ÜBERSICHT Anfang
    Sub Gefahrenlagen()
        ' Sets the vulnerability colours of the score grid from the board number in Nrx. A red
        ' background with white text marks a vulnerable side. A white background with black text
        ' marks a side that is not vulnerable.
        Dim GefNr As Integer
        ' VulNSbg and VulNSf hold the background and text colours for the North-South columns.
        ' They are filled by the second Select and copied into the grid by the loop below.
        Dim VulNSbg As Color
        Dim VulNSf As Color
        ' The East-West pair mirrors the North-South pair: VulEWbg is the background and VulEWf
        ' the text colour for columns 4 and 5.
        Dim VulEWbg As Color
        Dim VulEWf As Color

        ' Boards repeat in a cycle of 16, so each block of 16 is shifted back onto 1 to 16. Board
        ' 37 gives 37 - 32 = 5 and gets the colours of board 5. A session longer than 80 boards
        ' needs one more Case here for each further block of 16.
        Select Case CInt(Nrx)
            ' Board numbers 1 to 16 are already inside the cycle and pass through unchanged, so
            ' board 7 stays 7.
            Case 1 To 16
                GefNr = Nrx
            ' In the second block, board 17 becomes 1 and board 32 becomes 16, so the same colours
            ' come back in the same order.
            Case 17 To 32
                GefNr = Nrx - 16
            ' In the third block, board 33 becomes 1 and board 48 becomes 16.
            Case 33 To 48
                GefNr = Nrx - 32
            ' In the fourth block, board 49 becomes 1 and board 64 becomes 16.
            Case 49 To 64
                GefNr = Nrx - 48
            ' This is the last block that is handled. Board 65 becomes 1 and board 80 becomes 16,
            ' while board 81 falls through to Case Else.
            Case 65 To 80
                GefNr = Nrx - 64


            ' Numbers outside 1 to 80 match no range, so GefNr keeps 0. The second Select then
            ' also ends in its empty Case Else, and the four colour variables keep the default
            ' Color value.
            Case Else

        End Select

        ' This table follows the standard 16-board duplicate bridge vulnerability cycle. Boards 1
        ' to 4 are none, NS, EW, both. Each later group of four starts one step further along that
        ' same order: 5 is NS, 9 is EW and 13 is both. Any change to a single case breaks that
        ' rotation.
        Select Case GefNr
            ' Every case below sets all four local variables, and any one left out would keep the
            ' default Color value. In each case both pairs are either red with white text or white
            ' with black text, so the text keeps contrast with its background. Boards 1, 17, 33,
            ' 49 and 65 land here, and neither side is vulnerable.
            Case 1
                VulNSbg = Color.White
                VulNSf = Color.Black
                VulEWbg = Color.White
                VulEWf = Color.Black

            ' Only the North-South pair turns red. Boards 2, 18, 34, 50 and 66 end here.
            Case 2
                VulNSbg = Color.Red
                VulNSf = Color.White
                VulEWbg = Color.White
                VulEWf = Color.Black

            ' Board 3 and its repeats 19, 35, 51 and 67 show East-West in red and North-South in
            ' white.
            Case 3
                VulNSbg = Color.White
                VulNSf = Color.Black
                VulEWbg = Color.Red
                VulEWf = Color.White

            ' Both pairs are red. Boards 4, 20, 36, 52 and 68 reach this case.
            Case 4
                VulNSbg = Color.Red
                VulNSf = Color.White
                VulEWbg = Color.Red
                VulEWf = Color.White

            ' Board 5 opens the second group one step along the order, so it starts with
            ' North-South and takes the same colours as board 2.
            Case 5
                VulNSbg = Color.Red
                VulNSf = Color.White
                VulEWbg = Color.White
                VulEWf = Color.Black

            ' Board 6 takes the same colours as board 3, with only East-West red.
            Case 6
                VulNSbg = Color.White
                VulNSf = Color.Black
                VulEWbg = Color.Red
                VulEWf = Color.White

            ' Board 7 takes the same colours as board 4, with both sides red.
            Case 7
                VulNSbg = Color.Red
                VulNSf = Color.White
                VulEWbg = Color.Red
                VulEWf = Color.White

            ' Board 8 wraps round to no vulnerability, the same colours as board 1. Boards 24, 40,
            ' 56 and 72 also land here.
            Case 8
                VulNSbg = Color.White
                VulNSf = Color.Black
                VulEWbg = Color.White
                VulEWf = Color.Black

            ' The third group starts at East-West, so board 9 takes the same colours as boards 3
            ' and 6.
            Case 9
                VulNSbg = Color.White
                VulNSf = Color.Black
                VulEWbg = Color.Red
                VulEWf = Color.White

            ' Board 10 has both sides red, like boards 4 and 7.
            Case 10
                VulNSbg = Color.Red
                VulNSf = Color.White
                VulEWbg = Color.Red
                VulEWf = Color.White

            ' Board 11 has neither side vulnerable, like boards 1 and 8.
            Case 11
                VulNSbg = Color.White
                VulNSf = Color.Black
                VulEWbg = Color.White
                VulEWf = Color.Black

            ' Board 12 has only North-South vulnerable, like boards 2 and 5.
            Case 12
                VulNSbg = Color.Red
                VulNSf = Color.White
                VulEWbg = Color.White
                VulEWf = Color.Black

            ' The last group starts at both sides red, so board 13 takes the same colours as
            ' boards 4, 7 and 10.
            Case 13
                VulNSbg = Color.Red
                VulNSf = Color.White
                VulEWbg = Color.Red
                VulEWf = Color.White

            ' Board 14 has neither side vulnerable, like boards 1, 8 and 11.
            Case 14
                VulNSbg = Color.White
                VulNSf = Color.Black
                VulEWbg = Color.White
                VulEWf = Color.Black

            ' Board 15 has only North-South red, like boards 2, 5 and 12.
            Case 15
                VulNSbg = Color.Red
                VulNSf = Color.White
                VulEWbg = Color.White
                VulEWf = Color.Black

            ' Board 16 closes the cycle with only East-West red. Boards 32, 48, 64 and 80 also end
            ' here after the shift.
            Case 16
                VulNSbg = Color.White
                VulNSf = Color.Black
                VulEWbg = Color.Red
                VulEWf = Color.White

            Case Else


        End Select


        ' The body never uses ix and only sets column-wide default styles, so one pass would give
        ' the same result. When the grid has no rows, the body never runs and the colours of the
        ' previous board remain.
        For ix = 0 To DGVScoreZet.RowCount - 1
            'NSbg.  NSf.    EWbg.  EWf.
            DGVScoreZet.Columns.Item(1).DefaultCellStyle.BackColor = VulNSbg
            ' The text colour goes into the same column style as the background. In a
            ' DataGridView, a style set on a single cell or on a row's own DefaultCellStyle takes
            ' precedence over this column default.
            DGVScoreZet.Columns.Item(1).DefaultCellStyle.ForeColor = VulNSf

            ' Both North-South columns get the same pair of colours. Column 0 and column 3 are
            ' never styled here.
            DGVScoreZet.Columns.Item(2).DefaultCellStyle.BackColor = VulNSbg
            ' Column 2 must get the same values as column 1. If one line of the pair is changed
            ' alone, the two North-South columns show different colours for one board.
            DGVScoreZet.Columns.Item(2).DefaultCellStyle.ForeColor = VulNSf

            ' Columns 4 and 5 carry the East-West pair and must change together, just as columns 1
            ' and 2 do.
            DGVScoreZet.Columns.Item(4).DefaultCellStyle.BackColor = VulEWbg
            ' Columns.Item takes the position in the Columns collection. Inserting a column in
            ' front of index 4 would move the East-West colours onto a different column.
            DGVScoreZet.Columns.Item(4).DefaultCellStyle.ForeColor = VulEWf

            ' After an out-of-range board, these assignments write the default Color value, which
            ' is Color.Empty. An empty colour in a DataGridViewCellStyle counts as unset, so the
            ' column falls back on the style it inherits from the grid.
            DGVScoreZet.Columns.Item(5).DefaultCellStyle.BackColor = VulEWbg
            DGVScoreZet.Columns.Item(5).DefaultCellStyle.ForeColor = VulEWf

        Next

    End Sub

#Region "3. Runde     '100"

    ''' <summary>
    ''' MouseDown is used because a Button raises Click only for the left mouse button, and here the
    ''' right button has to give the negative score. Any other mouse button does nothing. A keyboard
    ''' press raises no MouseDown, so these buttons work only with the mouse. Every score button
    ''' below follows this same pattern and differs only in its value.
    ''' </summary>
    Private Sub Btm100_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm100.MouseDown
        ' Left and Right are different values, so at most one of the two blocks runs for a single
        ' MouseDown. The left button gives the positive score.
        If e.Button = MouseButtons.Left Then
            ' Assigning Text replaces whatever TBScoNS held before, including anything typed by
            ' hand, so the button press always overrides the earlier entry.
            TBScoNS.Text = "100"
            ' TBScoNS already holds the new text when ScoreEintrag runs. ScoreEintrag is called
            ' with no argument, so the box is the only way the value reaches it.
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            ' The negative value is the same number with a leading minus sign.
            TBScoNS.Text = "-100"
            ' ScoreEintrag runs on every press, even when the box already holds the same text. Two
            ' presses of the same button therefore reach it twice.
            ScoreEintrag()
        End If
    End Sub

#End Region

#Region "1. ExtraRunde  '1000"
    ''' <summary>
    ''' Same left and right pattern as Btm100_MouseDown, with 1000 as the value.
    ''' </summary>
    Private Sub Btm1000_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1000.MouseDown
        ' The sender argument is never read, and the value is written as a literal. A handler
        ' therefore serves only the button named in its Handles clause.
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1000"
            ScoreEintrag()
        End If
        ' The minus sign is part of the second literal and is not computed from the first. A
        ' change of value has to edit both strings together.
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1000"
            ScoreEintrag()
        End If
    End Sub

#End Region

#Region "2. ExtraRunde '1010"
    ''' <summary>
    ''' The Handles clause binds this method to Btm1010's MouseDown, and the method name plays no
    ''' part in that wiring. A renamed button needs a changed Handles clause.
    ''' </summary>
    Private Sub Btm1010_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1010.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1010"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1010"
            ScoreEintrag()
        End If
    End Sub
#End Region

#Region "100er '1050"
    ''' <summary>
    ''' This region's handlers write 1050, 1080, 1070, 1090, 1020 and 1030 in that file order. Only
    ''' the literal in each one decides the value that goes into the box.
    ''' </summary>
    Private Sub Btm1050_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1050.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1050"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1050"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' 1080 follows 1050 here although 1070 comes after it, and the order of methods has no effect
    ''' on the result.
    ''' </summary>
    Private Sub Btm1080_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1080.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1080"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1080"
            ScoreEintrag()
        End If
    End Sub

    Private Sub Btm1070_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1070.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1070"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1070"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' A right click writes "-1090", the left value with a leading minus sign.
    ''' </summary>
    Private Sub Btm1090_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1090.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1090"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1090"
            ScoreEintrag()
        End If
    End Sub
    ''' <summary>
    ''' 1020 sits after 1090 in the file but is otherwise handled exactly like the neighbouring
    ''' buttons.
    ''' </summary>
    Private Sub Btm1020_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1020.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1020"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1020"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm1030_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1030.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1030"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1030"
            ScoreEintrag()
        End If
    End Sub
#End Region

#Region "110er'1120"
    ''' <summary>
    ''' This region starts with 110, 140, 130 and 120 before the values from 1100 upwards.
    ''' </summary>
    Private Sub Btm110_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm110.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "110"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-110"
            ScoreEintrag()
        End If
    End Sub
    ''' <summary>
    ''' The right button gives -140. This negative text goes through the same ScoreEintrag call as
    ''' the positive one.
    ''' </summary>
    Private Sub Btm140_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm140.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "140"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-140"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm130_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm130.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "130"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-130"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm120_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm120.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "120"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-120"
            ScoreEintrag()
        End If
    End Sub
    ''' <summary>
    ''' From here the values run from 1100 to 1190 in steps of ten, with one handler for each step.
    ''' </summary>
    Private Sub Btm1100_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1100.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1100"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1100"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm1110_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1110.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1110"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1110"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm1120_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1120.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "     1120"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "     -1120"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm1130_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1130.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1130"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1130"
            ScoreEintrag()
        End If
    End Sub
    ''' <summary>
    ''' The left button writes 1140 and the right button writes -1140. No other button changes the
    ''' box.
    ''' </summary>
    Private Sub Btm1140_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1140.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1140"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1140"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm1150_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1150.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1150"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1150"
            ScoreEintrag()
        End If
    End Sub
    ''' <summary>
    ''' The right button writes -1160, following the same left and right pattern as the handlers
    ''' above.
    ''' </summary>
    Private Sub Btm1160_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1160.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1160"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1160"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm1170_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1170.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1170"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1170"
            ScoreEintrag()
        End If
    End Sub
    ''' <summary>
    ''' The left button writes 1180 and the right button writes -1180 before ScoreEintrag reads the
    ''' box.
    ''' </summary>
    Private Sub Btm1180_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1180.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1180"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1180"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm1190_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1190.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1190"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1190"
            ScoreEintrag()
        End If
    End Sub
#End Region

#Region "1200er"
    ''' <summary>
    ''' This region has handlers for 1200, 1210, 1230, 1250, 1270, 1280 and 1290.
    ''' </summary>
    Private Sub Btm1200_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1200.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1200"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1200"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm1210_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1210.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1210"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1210"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm1230_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1230.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1230"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1230"
            ScoreEintrag()
        End If
    End Sub
    ''' <summary>
    ''' The right button gives -1250, built the same way as every other negative value here, with a
    ''' literal minus sign.
    ''' </summary>
    Private Sub Btm1250_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1250.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1250"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1250"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm1270_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1270.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1270"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1270"
            ScoreEintrag()
        End If
    End Sub
    Private Sub Btm1280_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1280.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1280"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1280"
            ScoreEintrag()
        End If
    End Sub
    ''' <summary>
    ''' 1290 is the highest value in this region. Its right-button text is "-1290".
    ''' </summary>
    Private Sub Btm1290_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1290.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1290"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1290"
            ScoreEintrag()
        End If
    End Sub
#End Region

#Region "Andere"
    ''' <summary>
    ''' 150 sits alone in its region but uses the same left and right pattern.
    ''' </summary>
    Private Sub Btm150_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm150.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "150"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-150"
            ScoreEintrag()
        End If
    End Sub
#End Region

#Region "1er"
    ''' <summary>
    ''' Zero has no sign, so both the left and the right button write "0".
    ''' </summary>
    Private Sub Btm0_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm0.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "0"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "0"
            ScoreEintrag()
        End If
    End Sub

    ''' <summary>
    ''' The left button gives 50 and the right button gives -50, the smallest nonzero values written
    ''' by any handler here.
    ''' </summary>
    Private Sub Btm50_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm50.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "50"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-50"
            ScoreEintrag()
        End If
    End Sub
#End Region


#Region "4er"
    ''' <summary>
    ''' This region writes 1440, 1400, 1410, 1450, 1460, 1430 and 1470, in file order rather than
    ''' numeric order.
    ''' </summary>
    Private Sub Btm1440_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1440.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1440"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1440"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm1400_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1400.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1400"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1400"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The blank lines inside this method have no effect. It behaves exactly like its neighbours.
    ''' </summary>
    Private Sub Btm1410_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1410.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1410"
            ScoreEintrag()

        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1410"
            ScoreEintrag()

        End If

    End Sub

    Private Sub Btm1450_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1450.MouseDown

        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1450"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1450"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The left button writes 1460 and the right button writes -1460 before ScoreEintrag runs.
    ''' </summary>
    Private Sub Btm1460_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1460.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1460"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1460"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm1430_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1430.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1430"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1430"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm1470_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1470.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1470"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1470"
            ScoreEintrag()
        End If

    End Sub
#End Region

#Region "5er"
    ''' <summary>
    ''' This region writes 1390, 1360, 1340, 1370, 1350, 1380, 1300, 1310 and 1330.
    ''' </summary>
    Private Sub Btm1390_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1390.MouseDown

        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1390"
            ScoreEintrag()

        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1390"
            ScoreEintrag()

        End If

    End Sub

    Private Sub Btm1360_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1360.MouseDown

        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1360"
            ScoreEintrag()

        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1360"
            ScoreEintrag()

        End If

    End Sub

    Private Sub Btm1340_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1340.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1340"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1340"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm1370_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1370.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1370"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1370"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The right button gives -1350, and the left button gives 1350.
    ''' </summary>
    Private Sub Btm1350_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1350.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1350"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1350"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm1380_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1380.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1380"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1380"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' 1300 is the lowest value in this region. Both of its strings are written out in full.
    ''' </summary>
    Private Sub Btm1300_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1300.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1300"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1300"
            ScoreEintrag()
        End If

    End Sub

    Private Sub Btm1310_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1310.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1310"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1310"
            ScoreEintrag()
        End If

    End Sub

    ''' <summary>
    ''' The left button writes 1330 and the right button writes -1330, following the same pattern as
    ''' the rest of the region.
    ''' </summary>
    Private Sub Btm1330_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1330.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1330"
            ScoreEintrag()
        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1330"
            ScoreEintrag()
        End If

    End Sub
#End Region

#Region "6er"

    ''' <summary>
    ''' This region has two handlers, for 1490 and 1480.
    ''' </summary>
    Private Sub Btm1490_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1490.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1490"
            ScoreEintrag()

        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1490"
            ScoreEintrag()

        End If
    End Sub

    Private Sub Btm1480_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1480.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1480"
            ScoreEintrag()

        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1480"
            ScoreEintrag()

        End If
    End Sub

#End Region

#Region "7er"

    ''' <summary>
    ''' This region writes 1540, 1530, 1520, 1500, 1510 and 1550. 1550 is the largest value that any
    ''' handler here puts into the box.
    ''' </summary>
    Private Sub Btm1540_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1540.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1540"
            ScoreEintrag()

        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1540"
            ScoreEintrag()

        End If
    End Sub
    Private Sub Btm1530_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1530.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1530"
            ScoreEintrag()

        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1530"
            ScoreEintrag()

        End If
    End Sub
    Private Sub Btm1520_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1520.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1520"
            ScoreEintrag()

        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1520"
            ScoreEintrag()

        End If
    End Sub
    ''' <summary>
    ''' The left button writes 1500 and the right button writes -1500 before ScoreEintrag reads the
    ''' box.
    ''' </summary>
    Private Sub Btm1500_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1500.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1500"
            ScoreEintrag()

        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1500"
            ScoreEintrag()

        End If
    End Sub
    Private Sub Btm1510_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1510.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1510"
            ScoreEintrag()

        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1510"
            ScoreEintrag()

        End If
    End Sub
    ''' <summary>
    ''' Like every handler here, it writes only to TBScoNS. None of the button handlers sets an
    ''' East-West score box directly.
    ''' </summary>
    Private Sub Btm1550_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btm1550.MouseDown
        If e.Button = MouseButtons.Left Then
            TBScoNS.Text = "1550"
            ScoreEintrag()

        End If
        If e.Button = MouseButtons.Right Then
            TBScoNS.Text = "-1550"
            ScoreEintrag()

        End If
    End Sub
#End Region
End Class
