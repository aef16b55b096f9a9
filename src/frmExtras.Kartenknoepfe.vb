Partial Public Class frmExtras
    Inherits System.Windows.Forms.Form

    Private Sub Btm1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm1.Click
        PrüfenoballeKartenverteiltsind()

        ' abc is 1 only when the checked seat already holds 13 cards. The warning has been shown
        ' by then, and this card stays undealt.
        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' NoPi is Nord's Pik list. When Nord is checked, only NoPi, NoCo, NoKa and NoTr go
            ' into cb for the 13-card count.
            NoPi &= "1 "
            ca = NoPi
            KartensymboleInReihe()
            ' With NoPi "5 1 " the sort gives 1, 5 and the label reads "A 10 ". NoPi itself keeps
            ' "5 1 " in click order.
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            ' Each branch works on its seat's own list, so one click records the card in exactly
            ' one of NoPi, OsPi, SuPi and WePi.
            OsPi &= "1 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            SuPi &= "1 "
            ca = SuPi
            KartensymboleInReihe()
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            WePi &= "1 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        Btm1.Visible = False

        ' Whichever card is dealt last, this closing call sees 52 spaces across the sixteen lists.
        ' It then reports the full deal or, with a series and a board chosen, offers BoardSichern.
        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 2 is the Pik "K": (2 - 1) Mod 13 + 1 = 2 picks the second choice of the table in
    ''' KartensymboleInReihe.
    ''' </summary>
    Private Sub Btm2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm2.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' A Nord list "1 " becomes "1 2 ", shown as "A K ". Click order does not matter,
            ' because the whole list is sorted again each time.
            NoPi &= "2 "
            ca = NoPi
            KartensymboleInReihe()
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            OsPi &= "2 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            SuPi &= "2 "
            ca = SuPi
            KartensymboleInReihe()
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            WePi &= "2 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        ' Nothing in these handlers shows the button again. Grundlöschungen does so for the
        ' controls of Panel3 to Panel6, and it runs when a series or board is opened or a series
        ' is deleted.
        Btm2.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 3 is the Pik "D": (3 - 1) Mod 13 + 1 = 3.
    ''' </summary>
    Private Sub Btm3_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm3.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoPi &= "3 "
            ca = NoPi
            KartensymboleInReihe()
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            ' Ost with "13 " gets "13 3 ". The numeric sort puts 3 before 13, so the label reads
            ' "D 2 ".
            OsPi &= "3 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            SuPi &= "3 "
            ca = SuPi
            KartensymboleInReihe()
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            WePi &= "3 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        ' Grundlöschungen makes every control in Panel3 to Panel6 visible again, so a hidden card
        ' button returns there only if it sits in one of those panels.
        Btm3.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 4 is the Pik "B": (4 - 1) Mod 13 + 1 = 4.
    ''' </summary>
    Private Sub Btm4_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm4.Click
        PrüfenoballeKartenverteiltsind()

        ' The test reads all four suits of the seat. Nord with five Pik, four Coeur and four Karo
        ' already has 13 cards, so this Pik card is refused too.
        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoPi &= "4 "
            ca = NoPi
            KartensymboleInReihe()
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            OsPi &= "4 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            ' Süd is chosen by RBSued, but the label is lblSüdPik. Grundlöschungen, BoardSichern
            ' and BoardAufrufen find it by the composed name "lbl" & "Süd" & "Pik", so the label
            ' keeps its umlaut spelling.
            SuPi &= "4 "
            ca = SuPi
            KartensymboleInReihe()
            ' SuPi "9 2 4 " sorts to 2, 4, 9 and shows "K B 6 ".
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            WePi &= "4 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        Btm4.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 5 is the Pik "10": (5 - 1) Mod 13 + 1 = 5, the fifth choice.
    ''' </summary>
    Private Sub Btm5_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm5.Click
        PrüfenoballeKartenverteiltsind()

        ' abc comes from the call just before. It is reset to 0 on every call, so a full seat
        ' blocks cards only while it stays the checked seat.
        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoPi &= "5 "
            ca = NoPi
            KartensymboleInReihe()
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            OsPi &= "5 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            SuPi &= "5 "
            ca = SuPi
            KartensymboleInReihe()
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            ' West is tested by name as the last ElseIf, so with no radio button checked nothing
            ' is added here. PrüfenoballeKartenverteiltsind has still counted West's lists for its
            ' 13-card test, because its own Else falls to West.
            WePi &= "5 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        Btm5.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 6 is the Pik "9": (6 - 1) Mod 13 + 1 = 6.
    ''' </summary>
    Private Sub Btm6_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm6.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' NoPi "12 " plus "6 " gives "12 6 ". Sorted to 6, 12, it reads "9 3 ".
            NoPi &= "6 "
            ca = NoPi
            KartensymboleInReihe()
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            OsPi &= "6 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            SuPi &= "6 "
            ca = SuPi
            KartensymboleInReihe()
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            WePi &= "6 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        ' The board file that BoardSichern writes stores this label text, so a saved hand holds
        ' the symbol "9", not the number 6.
        Btm6.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 7 is the Pik "8": (7 - 1) Mod 13 + 1 = 7.
    ''' </summary>
    Private Sub Btm7_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm7.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' NoPi "1 10 " plus "7 " sorts to 1, 7, 10 and shows "A 8 5 ".
            NoPi &= "7 "
            ca = NoPi
            KartensymboleInReihe()
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            OsPi &= "7 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            SuPi &= "7 "
            ca = SuPi
            KartensymboleInReihe()
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            WePi &= "7 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        Btm7.Visible = False

        ' This closing call may set abc to 1 and show the 13-card message. The first call of the
        ' next click resets abc, so another seat can then be chosen and dealt to.
        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 8 is the Pik "7": (8 - 1) Mod 13 + 1 = 8.
    ''' </summary>
    Private Sub Btm8_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm8.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' Each number adds one space to NoPi. The 13-card and 52-card tests count those
            ' spaces, not the label text.
            NoPi &= "8 "
            ca = NoPi
            KartensymboleInReihe()
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            OsPi &= "8 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            ' SuPi "8 " alone gives "7 ". KartensymboleInReihe trims ca before splitting, so a
            ' one-card list is read as the single number 8.
            SuPi &= "8 "
            ca = SuPi
            KartensymboleInReihe()
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            WePi &= "8 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        Btm8.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 9 is the Pik "6": (9 - 1) Mod 13 + 1 = 9.
    ''' </summary>
    Private Sub Btm9_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm9.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoPi &= "9 "
            ca = NoPi
            KartensymboleInReihe()
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            OsPi &= "9 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            SuPi &= "9 "
            ca = SuPi
            KartensymboleInReihe()
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            ' WePi "9 3 " sorts to 3, 9 and shows "D 6 ". The sort changes only ca, and WePi keeps
            ' its click order.
            WePi &= "9 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        ' When a saved board is opened, BoardAufrufen hides every control in Panel3 to Panel6 and
        ' leaves the number lists empty. The stored hand then lives only in the labels.
        Btm9.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 10 is the Pik "5": (10 - 1) Mod 13 + 1 = 10.
    ''' </summary>
    Private Sub Btm10_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm10.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' The number has two digits here, but the closing space keeps numbers apart: "1 10 "
            ' splits into 1 and 10 and shows "A 5 ".
            NoPi &= "10 "
            ca = NoPi
            KartensymboleInReihe()
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            OsPi &= "10 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            SuPi &= "10 "
            ca = SuPi
            KartensymboleInReihe()
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            WePi &= "10 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        Btm10.Visible = False

        ' With 51 cards out and Nord one short, dealing this card to Nord makes 52, and this call
        ' offers to save board Nrx.
        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 11 is the Pik "4": (11 - 1) Mod 13 + 1 = 11.
    ''' </summary>
    Private Sub Btm11_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm11.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoPi &= "11 "
            ca = NoPi
            KartensymboleInReihe()
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            ' OsPi, OsCo, OsKa and OsTr together are the Ost hand that
            ' PrüfenoballeKartenverteiltsind joins into cb when Ost is checked.
            OsPi &= "11 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            SuPi &= "11 "
            ca = SuPi
            KartensymboleInReihe()
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            WePi &= "11 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        Btm11.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 12 is the Pik "3": (12 - 1) Mod 13 + 1 = 12, the next to last choice.
    ''' </summary>
    Private Sub Btm12_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm12.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoPi &= "12 "
            ca = NoPi
            KartensymboleInReihe()
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            OsPi &= "12 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            ' SuPi "12 2 " sorts numerically to 2, 12 and shows "K 3 ". Sorted as text, "12" would
            ' come first.
            SuPi &= "12 "
            ca = SuPi
            KartensymboleInReihe()
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            WePi &= "12 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        ' The hidden button and the "12 " in one seat's Pik list both mark this card as dealt.
        ' Grundlöschungen and ZwischenFarbenLöschen undo the two, and every caller here runs them
        ' together.
        Btm12.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 13 to the checked seat's Pik list. It is the only Pik card in this file: 14 to 26
    ''' go to Coeur, 27 to 39 to Karo, and 40 and 41 to Treff. The Handles clause ties the method to
    ''' Btm13.Click. The method name plays no part.
    ''' </summary>
    Private Sub Btm13_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm13.Click
        ' Kept ahead of the abc test below, so the deal is checked before this card can be added.
        PrüfenoballeKartenverteiltsind()

        ' When abc is 1 the click ends here. No list grows, no label changes and the button stays
        ' visible.
        If abc = 1 Then : Exit Sub : End If

        ' Only the first checked seat, in the order Nord, Ost, Süd, West, gets the card. If none
        ' is checked, nothing is added, yet the button below is still hidden, so this card can no
        ' longer be dealt from this form.
        If RBNord.Checked Then
            ' Each card is added as its number plus one space, in click order and unsorted. Adding
            ' 13 to a list reading "2 7 " gives "2 7 13 ". The trailing space keeps numbers apart;
            ' without it, 1 followed by 3 would read as 13.
            NoPi &= "13 "
            ' ca is one buffer shared by every seat and suit. It is loaded with this seat's list
            ' right before KartensymboleInReihe and read back right after, so the two steps must
            ' stay together.
            ca = NoPi
            ' (13 - 1) Mod 13 + 1 = 13 picks the last choice, "2", so card 13 always ends its Pik
            ' label.
            KartensymboleInReihe()
            ' The label shows ca as it stands after KartensymboleInReihe, not NoPi directly.
            lblNordPik.Text = ca
        ElseIf RBOst.Checked Then
            ' With OsPi "1 " the list becomes "1 13 " and the label "A 2 ".
            OsPi &= "13 "
            ca = OsPi
            KartensymboleInReihe()
            lblOstPik.Text = ca
        ElseIf RBSued.Checked Then
            SuPi &= "13 "
            ca = SuPi
            KartensymboleInReihe()
            lblSüdPik.Text = ca
        ElseIf RBWest.Checked Then
            ' An empty WePi before this card gives "13 " and the label "2 ".
            WePi &= "13 "
            ca = WePi
            KartensymboleInReihe()
            lblWestPik.Text = ca
        End If

        ' Hiding the button is what stops the same card from being dealt twice, because a hidden
        ' Windows Forms button raises no Click. This runs even when no seat was checked.
        Btm13.Visible = False

        ' Checked again after this card is placed and its button hidden, so the check already
        ' includes this card instead of waiting for the next click.
        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 14, the first Coeur card. All thirteen numbers from 14 to 26 go to NoCo, OsCo,
    ''' SuCo or WeCo and the matching Coeur label. A number moved across this boundary needs both
    ''' its list and its label changed.
    ''' </summary>
    Private Sub Btm14_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm14.Click
        ' The check before dealing reads the seat's four lists, so a Nord hand already holding 13
        ' Pik refuses this Coeur card too.
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (14 - 1) Mod 13 + 1 = 1, so this first Coeur number shows as "A", just as card 1
            ' does in Pik.
            NoCo &= "14 "
            ca = NoCo
            KartensymboleInReihe()
            ' Each branch pairs a seat's own list with that seat's own label. Pairing NoCo with
            ' another seat's label would show the card in the wrong hand.
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            OsCo &= "14 "
            ca = OsCo
            KartensymboleInReihe()
            ' OsCo "20 " plus "14 " sorts to 14, 20 and reads "A 8 ".
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            SuCo &= "14 "
            ca = SuCo
            KartensymboleInReihe()
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            WeCo &= "14 "
            ca = WeCo
            KartensymboleInReihe()
            lblWestCoeur.Text = ca
        End If

        Btm14.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 15 to the checked seat's Coeur list and hides its button, with the same steps as
    ''' card 13.
    ''' </summary>
    Private Sub Btm15_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm15.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (15 - 1) Mod 13 + 1 = 2, shown as "K".
            NoCo &= "15 "
            ca = NoCo
            KartensymboleInReihe()
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            OsCo &= "15 "
            ca = OsCo
            KartensymboleInReihe()
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            SuCo &= "15 "
            ca = SuCo
            KartensymboleInReihe()
            ' SuCo "26 15 " sorts to 15, 26 and reads "K 2 ".
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            WeCo &= "15 "
            ca = WeCo
            KartensymboleInReihe()
            lblWestCoeur.Text = ca
        End If

        Btm15.Visible = False

        ' If this was Süd's thirteenth card, the message naming "Süd" comes at once from this
        ' call, taken from pruf.
        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 16 to the checked seat's Coeur list, then hides Btm16.
    ''' </summary>
    Private Sub Btm16_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm16.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (16 - 1) Mod 13 + 1 = 3, shown as "D".
            NoCo &= "16 "
            ca = NoCo
            KartensymboleInReihe()
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            ' OsCo "14 " plus "16 " reads "A D ". Only the Ost Coeur label changes.
            OsCo &= "16 "
            ca = OsCo
            KartensymboleInReihe()
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            SuCo &= "16 "
            ca = SuCo
            KartensymboleInReihe()
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            WeCo &= "16 "
            ca = WeCo
            KartensymboleInReihe()
            lblWestCoeur.Text = ca
        End If

        Btm16.Visible = False

        ' A save offered by this call writes all sixteen labels as they stand into Board<Nrx>.bri.
        ' BoardsAuflisten then turns that board's button white.
        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 17 to the checked seat's Coeur list, then hides Btm17.
    ''' </summary>
    Private Sub Btm17_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm17.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (17 - 1) Mod 13 + 1 = 4, shown as "B".
            NoCo &= "17 "
            ca = NoCo
            KartensymboleInReihe()
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            OsCo &= "17 "
            ca = OsCo
            KartensymboleInReihe()
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            SuCo &= "17 "
            ca = SuCo
            KartensymboleInReihe()
            ' SuCo "17 14 " sorts to 14, 17 and reads "A B ".
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            WeCo &= "17 "
            ca = WeCo
            KartensymboleInReihe()
            lblWestCoeur.Text = ca
        End If


        ' The blank lines above are layout only. The order stays append, load ca, sort, set label,
        ' hide, check.
        Btm17.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 18 to the checked seat's Coeur list, then hides Btm18.
    ''' </summary>
    Private Sub Btm18_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm18.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (18 - 1) Mod 13 + 1 = 5, shown as "10". That symbol has two characters, so label
            ' length is no card count. The counts use the spaces in the number lists.
            NoCo &= "18 "
            ca = NoCo
            KartensymboleInReihe()
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            OsCo &= "18 "
            ca = OsCo
            KartensymboleInReihe()
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            SuCo &= "18 "
            ca = SuCo
            KartensymboleInReihe()
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            WeCo &= "18 "
            ca = WeCo
            KartensymboleInReihe()
            ' WeCo "24 18 " sorts to 18, 24 and reads "10 4 ".
            lblWestCoeur.Text = ca
        End If

        Btm18.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 19 to the checked seat's Coeur list, then hides Btm19.
    ''' </summary>
    Private Sub Btm19_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm19.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (19 - 1) Mod 13 + 1 = 6, shown as "9".
            NoCo &= "19 "
            ca = NoCo
            KartensymboleInReihe()
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            OsCo &= "19 "
            ca = OsCo
            KartensymboleInReihe()
            ' OsCo "19 15 " sorts to 15, 19 and reads "K 9 ".
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            SuCo &= "19 "
            ca = SuCo
            KartensymboleInReihe()
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            WeCo &= "19 "
            ca = WeCo
            KartensymboleInReihe()
            lblWestCoeur.Text = ca
        End If

        Btm19.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 20 to the checked seat's Coeur list, then hides Btm20.
    ''' </summary>
    Private Sub Btm20_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm20.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (20 - 1) Mod 13 + 1 = 7, shown as "8".
            NoCo &= "20 "
            ca = NoCo
            KartensymboleInReihe()
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            OsCo &= "20 "
            ca = OsCo
            KartensymboleInReihe()
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            SuCo &= "20 "
            ca = SuCo
            KartensymboleInReihe()
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            WeCo &= "20 "
            ca = WeCo
            KartensymboleInReihe()
            ' WeCo "26 20 14 " sorts to 14, 20, 26 and reads "A 8 2 ".
            lblWestCoeur.Text = ca
        End If

        Btm20.Visible = False

        ' A 13-card message from this call names the seat that just received this card.
        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 21 to the checked seat's Coeur list, then hides Btm21.
    ''' </summary>
    Private Sub Btm21_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm21.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (21 - 1) Mod 13 + 1 = 8, shown as "7".
            NoCo &= "21 "
            ca = NoCo
            KartensymboleInReihe()
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            OsCo &= "21 "
            ca = OsCo
            KartensymboleInReihe()
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            SuCo &= "21 "
            ca = SuCo
            ' Only SuCo and lblSüdCoeur change. Süd's other suit labels keep their text.
            KartensymboleInReihe()
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            WeCo &= "21 "
            ca = WeCo
            KartensymboleInReihe()
            lblWestCoeur.Text = ca
        End If

        Btm21.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 22 to the checked seat's Coeur list, then hides Btm22.
    ''' </summary>
    Private Sub Btm22_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm22.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (22 - 1) Mod 13 + 1 = 9, shown as "6".
            NoCo &= "22 "
            ca = NoCo
            KartensymboleInReihe()
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            OsCo &= "22 "
            ca = OsCo
            KartensymboleInReihe()
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            ' SuCo "22 21 " sorts to 21, 22 and reads "7 6 ".
            SuCo &= "22 "
            ca = SuCo
            KartensymboleInReihe()
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            WeCo &= "22 "
            ca = WeCo
            KartensymboleInReihe()
            lblWestCoeur.Text = ca
        End If

        Btm22.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 23 to the checked seat's Coeur list, then hides Btm23.
    ''' </summary>
    Private Sub Btm23_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm23.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (23 - 1) Mod 13 + 1 = 10, shown as "5".
            NoCo &= "23 "
            ca = NoCo
            KartensymboleInReihe()
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            OsCo &= "23 "
            ca = OsCo
            KartensymboleInReihe()
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            SuCo &= "23 "
            ca = SuCo
            KartensymboleInReihe()
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            ' WeCo "23 16 " sorts to 16, 23 and reads "D 5 ".
            WeCo &= "23 "
            ca = WeCo
            KartensymboleInReihe()
            lblWestCoeur.Text = ca
        End If

        Btm23.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 24 to the checked seat's Coeur list, then hides Btm24.
    ''' </summary>
    Private Sub Btm24_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm24.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (24 - 1) Mod 13 + 1 = 11, shown as "4".
            NoCo &= "24 "
            ca = NoCo
            KartensymboleInReihe()
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            ' OsCo "24 23 " sorts to 23, 24 and reads "5 4 ".
            OsCo &= "24 "
            ca = OsCo
            KartensymboleInReihe()
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            SuCo &= "24 "
            ca = SuCo
            KartensymboleInReihe()
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            WeCo &= "24 "
            ca = WeCo
            KartensymboleInReihe()
            lblWestCoeur.Text = ca
        End If

        ' The button is hidden after the label is set, so the label already shows "4" for this
        ' card.
        Btm24.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 25 to the checked seat's Coeur list, then hides Btm25.
    ''' </summary>
    Private Sub Btm25_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm25.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (25 - 1) Mod 13 + 1 = 12, shown as "3".
            NoCo &= "25 "
            ca = NoCo
            KartensymboleInReihe()
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            OsCo &= "25 "
            ca = OsCo
            KartensymboleInReihe()
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            SuCo &= "25 "
            ca = SuCo
            KartensymboleInReihe()
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            ' WeCo "25 14 " sorts to 14, 25 and reads "A 3 ".
            WeCo &= "25 "
            ca = WeCo
            KartensymboleInReihe()
            lblWestCoeur.Text = ca
        End If


        Btm25.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 26, the last Coeur card. The next number, 27, belongs to Karo.
    ''' </summary>
    Private Sub Btm26_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm26.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (26 - 1) Mod 13 + 1 = 13, shown as "2", so this card always ends its Coeur label.
            NoCo &= "26 "
            ca = NoCo
            KartensymboleInReihe()
            lblNordCoeur.Text = ca
        ElseIf RBOst.Checked Then
            OsCo &= "26 "
            ca = OsCo
            KartensymboleInReihe()
            lblOstCoeur.Text = ca
        ElseIf RBSued.Checked Then
            ' SuCo "26 18 " sorts to 18, 26 and reads "10 2 ".
            SuCo &= "26 "
            ca = SuCo
            KartensymboleInReihe()
            lblSüdCoeur.Text = ca
        ElseIf RBWest.Checked Then
            WeCo &= "26 "
            ca = WeCo
            KartensymboleInReihe()
            lblWestCoeur.Text = ca
        End If

        Btm26.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 27, the first Karo card. Numbers 27 to 39 go to the Karo lists and Karo labels,
    ''' with the same steps as card 13.
    ''' </summary>
    Private Sub Btm27_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm27.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (27 - 1) Mod 13 + 1 = 1, shown as "A". 26 Mod 13 is 0, so the Karo numbers start the
            ' table again.
            NoKa &= "27 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            OsKa &= "27 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            ' SuKa "33 27 " sorts to 27, 33 and reads "A 8 ".
            SuKa &= "27 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            WeKa &= "27 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        Btm27.Visible = False

        ' This Karo card counts toward the seat's 13 and the deck's 52 just as a Pik or Coeur card
        ' does, since every list adds one space per card.
        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 28 to the checked seat's Karo list, then hides Btm28.
    ''' </summary>
    Private Sub Btm28_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm28.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (28 - 1) Mod 13 + 1 = 2, shown as "K".
            NoKa &= "28 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            OsKa &= "28 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            SuKa &= "28 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            ' WeKa "39 28 " sorts to 28, 39 and reads "K 2 ".
            WeKa &= "28 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        Btm28.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 29 to the checked seat's Karo list, then hides Btm29.
    ''' </summary>
    Private Sub Btm29_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm29.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (29 - 1) Mod 13 + 1 = 3, shown as "D".
            NoKa &= "29 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            ' OsKa "29 27 " sorts to 27, 29 and reads "A D ".
            OsKa &= "29 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            SuKa &= "29 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            WeKa &= "29 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        Btm29.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 30 to the checked seat's Karo list, then hides Btm30.
    ''' </summary>
    Private Sub Btm30_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm30.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (30 - 1) Mod 13 + 1 = 4, shown as "B".
            NoKa &= "30 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            OsKa &= "30 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            SuKa &= "30 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            ' WeKa "30 28 " sorts to 28, 30 and reads "K B ".
            WeKa &= "30 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        ' No step in the form removes one number from a list. Only ZwischenFarbenLöschen empties
        ' all sixteen at once, so a dealt card is taken back only by resetting the board.
        Btm30.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 31 to the checked seat's Karo list, then hides Btm31.
    ''' </summary>
    Private Sub Btm31_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm31.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (31 - 1) Mod 13 + 1 = 5, shown as "10".
            NoKa &= "31 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            OsKa &= "31 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            ' SuKa "35 31 " sorts to 31, 35 and reads "10 6 ".
            SuKa &= "31 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            WeKa &= "31 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        Btm31.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 32 to the checked seat's Karo list, then hides Btm32.
    ''' </summary>
    Private Sub Btm32_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm32.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (32 - 1) Mod 13 + 1 = 6, shown as "9".
            NoKa &= "32 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            ' OsKa "32 30 " sorts to 30, 32 and reads "B 9 ".
            OsKa &= "32 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            SuKa &= "32 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            WeKa &= "32 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        Btm32.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 33 to the checked seat's Karo list, then hides Btm33.
    ''' </summary>
    Private Sub Btm33_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm33.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (33 - 1) Mod 13 + 1 = 7, shown as "8".
            NoKa &= "33 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            OsKa &= "33 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            SuKa &= "33 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            ' WeKa "39 33 27 " sorts to 27, 33, 39 and reads "A 8 2 ".
            WeKa &= "33 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        Btm33.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 34 to the checked seat's Karo list, then hides Btm34.
    ''' </summary>
    Private Sub Btm34_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm34.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (34 - 1) Mod 13 + 1 = 8, shown as "7".
            NoKa &= "34 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            OsKa &= "34 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            ' SuKa "34 29 " sorts to 29, 34 and reads "D 7 ".
            SuKa &= "34 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            WeKa &= "34 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        Btm34.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 35 to the checked seat's Karo list, then hides Btm35.
    ''' </summary>
    Private Sub Btm35_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm35.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (35 - 1) Mod 13 + 1 = 9, shown as "6".
            NoKa &= "35 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            ' OsKa "35 " with no other Karo reads "6 ". The label is rewritten from the whole list
            ' on each click.
            OsKa &= "35 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            SuKa &= "35 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            WeKa &= "35 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        Btm35.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 36 to the checked seat's Karo list, then hides Btm36.
    ''' </summary>
    Private Sub Btm36_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm36.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (36 - 1) Mod 13 + 1 = 10, shown as "5".
            NoKa &= "36 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            OsKa &= "36 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            SuKa &= "36 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            ' WeKa "36 31 " sorts to 31, 36 and reads "10 5 ".
            WeKa &= "36 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        Btm36.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 37 to the checked seat's Karo list, then hides Btm37.
    ''' </summary>
    Private Sub Btm37_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm37.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (37 - 1) Mod 13 + 1 = 11, shown as "4".
            NoKa &= "37 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            OsKa &= "37 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            ' SuKa "37 36 " sorts to 36, 37 and reads "5 4 ".
            SuKa &= "37 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            WeKa &= "37 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        Btm37.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 38 to the checked seat's Karo list, then hides Btm38.
    ''' </summary>
    Private Sub Btm38_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm38.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (38 - 1) Mod 13 + 1 = 12, shown as "3".
            NoKa &= "38 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            OsKa &= "38 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            SuKa &= "38 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            ' WeKa "38 27 " sorts to 27, 38 and reads "A 3 ".
            WeKa &= "38 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        Btm38.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 39, the last Karo card. The next number, 40, belongs to Treff.
    ''' </summary>
    Private Sub Btm39_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm39.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (39 - 1) Mod 13 + 1 = 13, shown as "2", always the last entry of the Karo label.
            NoKa &= "39 "
            ca = NoKa
            KartensymboleInReihe()
            lblNordKaro.Text = ca
        ElseIf RBOst.Checked Then
            OsKa &= "39 "
            ca = OsKa
            KartensymboleInReihe()
            lblOstKaro.Text = ca
        ElseIf RBSued.Checked Then
            ' SuKa "39 30 " sorts to 30, 39 and reads "B 2 ".
            SuKa &= "39 "
            ca = SuKa
            KartensymboleInReihe()
            lblSüdKaro.Text = ca
        ElseIf RBWest.Checked Then
            WeKa &= "39 "
            ca = WeKa
            KartensymboleInReihe()
            lblWestKaro.Text = ca
        End If


        Btm39.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 40, the first Treff card. 40 and 41 go to the Treff lists and Treff labels.
    ''' </summary>
    Private Sub Btm40_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm40.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (40 - 1) Mod 13 + 1 = 1, shown as "A". 39 Mod 13 is 0, as for 1, 14 and 27.
            NoTr &= "40 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            OsTr &= "40 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            SuTr &= "40 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            ' WeTr "46 40 " sorts to 40, 46 and reads "A 8 ".
            WeTr &= "40 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If


        Btm40.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Deals card 41 to the checked seat's Treff list, then hides Btm41. The done check runs before
    ''' and after, as for card 13.
    ''' </summary>
    Private Sub Btm41_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm41.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' (41 - 1) Mod 13 + 1 = 2, shown as "K".
            NoTr &= "41 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            OsTr &= "41 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            ' SuTr "52 41 " sorts to 41, 52 and reads "K 2 ".
            SuTr &= "41 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            WeTr &= "41 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If


        Btm41.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 42 goes to the Treff lists and Treff labels: (42 - 1) Mod 13 + 1 = 3, shown as "D".
    ''' </summary>
    Private Sub Btm42_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm42.Click
        PrüfenoballeKartenverteiltsind()

        ' A refused click changes nothing, so another seat can be checked and this card clicked
        ' again.
        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoTr &= "42 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            ' OsTr "40 " plus "42 " reads "A D ".
            OsTr &= "42 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            SuTr &= "42 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            WeTr &= "42 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If

        Btm42.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 43 goes to the Treff lists and labels: (43 - 1) Mod 13 + 1 = 4, shown as "B".
    ''' </summary>
    Private Sub Btm43_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm43.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoTr &= "43 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            OsTr &= "43 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            ' SuTr "43 41 " sorts to 41, 43 and reads "K B ".
            SuTr &= "43 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            WeTr &= "43 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If

        Btm43.Visible = False

        ' Any card may be the 52nd, so the save offer can come from this call as well as from any
        ' other handler.
        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 44 goes to the Treff lists and labels: (44 - 1) Mod 13 + 1 = 5, shown as "10".
    ''' </summary>
    Private Sub Btm44_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm44.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' NoTr "44 " alone reads "10 ". A two-character symbol still gets one space after it,
            ' so the label has one entry per card.
            NoTr &= "44 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            OsTr &= "44 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            SuTr &= "44 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            WeTr &= "44 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If

        Btm44.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 45 goes to the Treff lists and labels: (45 - 1) Mod 13 + 1 = 6, shown as "9".
    ''' </summary>
    Private Sub Btm45_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm45.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoTr &= "45 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            OsTr &= "45 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            SuTr &= "45 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            ' WeTr "45 44 " sorts to 44, 45 and reads "10 9 ".
            WeTr &= "45 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If

        Btm45.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 46 goes to the Treff lists and labels: (46 - 1) Mod 13 + 1 = 7, shown as "8".
    ''' </summary>
    Private Sub Btm46_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm46.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoTr &= "46 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            ' OsTr "52 46 40 " sorts to 40, 46, 52 and reads "A 8 2 ".
            OsTr &= "46 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            SuTr &= "46 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            WeTr &= "46 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If

        Btm46.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 47 goes to the Treff lists and labels: (47 - 1) Mod 13 + 1 = 8, shown as "7".
    ''' </summary>
    Private Sub Btm47_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm47.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoTr &= "47 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            OsTr &= "47 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            ' SuTr "48 47 " sorts to 47, 48 and reads "7 6 ".
            SuTr &= "47 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            WeTr &= "47 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If

        Btm47.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 48 goes to the Treff lists and labels: (48 - 1) Mod 13 + 1 = 9, shown as "6".
    ''' </summary>
    Private Sub Btm48_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm48.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoTr &= "48 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            OsTr &= "48 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            SuTr &= "48 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            ' WeTr "50 48 " sorts to 48, 50 and reads "6 4 ".
            WeTr &= "48 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If

        Btm48.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 49 goes to the Treff lists and labels: (49 - 1) Mod 13 + 1 = 10, shown as "5".
    ''' </summary>
    Private Sub Btm49_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm49.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoTr &= "49 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            ' OsTr "49 42 " sorts to 42, 49 and reads "D 5 ".
            OsTr &= "49 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            SuTr &= "49 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            WeTr &= "49 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If

        Btm49.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 50 goes to the Treff lists and labels: (50 - 1) Mod 13 + 1 = 11, shown as "4".
    ''' </summary>
    Private Sub Btm50_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm50.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoTr &= "50 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            OsTr &= "50 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            ' SuTr "51 50 " sorts to 50, 51 and reads "4 3 ".
            SuTr &= "50 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            WeTr &= "50 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If

        Btm50.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 51 goes to the Treff lists and labels: (51 - 1) Mod 13 + 1 = 12, shown as "3".
    ''' </summary>
    Private Sub Btm51_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm51.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            NoTr &= "51 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            OsTr &= "51 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            SuTr &= "51 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            ' WeTr "51 43 " sorts to 43, 51 and reads "B 3 ".
            WeTr &= "51 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If

        Btm51.Visible = False

        PrüfenoballeKartenverteiltsind()

    End Sub

    ''' <summary>
    ''' Card 52 is the highest number and the Treff "2": (52 - 1) Mod 13 + 1 = 13, the last choice,
    ''' so it always ends its Treff label.
    ''' </summary>
    Private Sub Btm52_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btm52.Click
        PrüfenoballeKartenverteiltsind()

        If abc = 1 Then : Exit Sub : End If

        If RBNord.Checked Then
            ' NoTr "40 52 " sorts to 40, 52 and reads "A 2 ".
            NoTr &= "52 "
            ca = NoTr
            KartensymboleInReihe()
            lblNordTreff.Text = ca
        ElseIf RBOst.Checked Then
            OsTr &= "52 "
            ca = OsTr
            KartensymboleInReihe()
            lblOstTreff.Text = ca
        ElseIf RBSued.Checked Then
            SuTr &= "52 "
            ca = SuTr
            KartensymboleInReihe()
            lblSüdTreff.Text = ca
        ElseIf RBWest.Checked Then
            WeTr &= "52 "
            ca = WeTr
            KartensymboleInReihe()
            lblWestTreff.Text = ca
        End If

        ' Once every card button is hidden, nothing more can be dealt until a board or series
        ' change runs Grundlöschungen.
        Btm52.Visible = False

        ' If this card completes the deal, this call shows the full-deal message, or the save
        ' offer for board Nrx when a series and a board are chosen.
        PrüfenoballeKartenverteiltsind()

    End Sub

End Class
