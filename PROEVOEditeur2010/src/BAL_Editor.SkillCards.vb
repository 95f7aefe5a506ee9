Imports System.Math
Imports System.Environment

Imports Bass.Net

Partial Public Class BAL_Editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Highlights the goalkeeper box in yellow while ticked and gives it a transparent background
    ''' when cleared; it changes no card count.
    ''' </summary>
    Private Sub CheckBoxGK_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGK.CheckedChanged

        ' Checked already holds the new state when CheckedChanged runs, because the event is
        ' raised after the value changes. The same holds for every handler in this class, so each
        ' branch describes the box as it is now, not as it was before the click.
        If CheckBoxGK.Checked Then

            ' Only BackColor changes here. The goalkeeper box keeps its designer font, unlike the
            ' card boxes below, which switch to bold Arial when ticked.
            CheckBoxGK.BackColor = Color.Yellow

        Else

            ' Transparent lets the background of the box's parent show through, so a cleared box
            ' blends into the panel it sits on.
            CheckBoxGK.BackColor = Color.Transparent

        End If

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxReflexe_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxReflexe.CheckedChanged

        ' Every card handler below follows this shape: the ticked branch adds one to Count_Cards
        ' and the cleared branch takes one away. The pair stays balanced because CheckedChanged is
        ' raised only when Checked actually changes, so two ticks can never happen without a clear
        ' between them. Setting Checked from code, for example when a player is loaded, raises the
        ' event as well and counts the card the same way.
        If CheckBoxReflexe.Checked Then

            ' A new bold 9-point Arial font is built on each tick.
            CheckBoxReflexe.Font = New Font("Arial", 9, FontStyle.Bold)

            ' Index 12 picks the card icon from the label's image list; every card up to
            ' CheckBox_S21 uses this same index.
            Label69.ImageIndex = 12

            ' The marker label is enabled only while its card is ticked, so its state mirrors the
            ' box.
            Label592.Enabled = True

            ' The count is updated before Remaining_Cards is called, so that call always sees the
            ' new total.
            Count_Cards += 1

        Else

            ' Font here is the form's own Font, so clearing the box returns it to the form's
            ' default look rather than to a fixed typeface.
            CheckBoxReflexe.Font = Font

            ' An ImageIndex of -1 means no image, which hides the card icon.
            Label69.ImageIndex = -1

            ' A disabled label is drawn with greyed text, so a cleared card's marker still shows
            ' on the form but looks inactive.
            Label592.Enabled = False

            ' This undoes the add in the ticked branch exactly. With Count_Cards at 4, ticking
            ' this card gives 5 and clearing it brings the total back to 4.
            Count_Cards -= 1

        End If

        ' Called on both branches so the remaining-cards display refreshes whether a card was
        ' added or removed.
        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxPasseur_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPasseur.CheckedChanged

        ' Icon on Label73, marker Label589.
        If CheckBoxPasseur.Checked Then

            CheckBoxPasseur.Font = New Font("Arial", 9, FontStyle.Bold)

            ' No other handler in this class sets Label73, so this box alone decides whether that
            ' icon shows.
            Label73.ImageIndex = 12

            Label589.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxPasseur.Font = Font

            Label73.ImageIndex = -1

            Label589.Enabled = False

            ' Count_Cards is the only state that all the card handlers share; each icon label,
            ' marker label and font belongs to one box only.
            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxBut1vs1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxBut1vs1.CheckedChanged

        ' Icon on Label71, marker Label587.
        If CheckBoxBut1vs1.Checked Then

            ' The handler never reads sender or e and names its own box directly. If another box
            ' were attached to this handler, it would still update only this box's icon and
            ' marker.
            CheckBoxBut1vs1.Font = New Font("Arial", 9, FontStyle.Bold)

            Label71.ImageIndex = 12

            Label587.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxBut1vs1.Font = Font

            Label71.ImageIndex = -1

            Label587.Enabled = False

            ' With five cards ticked, clearing this one leaves Count_Cards at four before
            ' Remaining_Cards is called.
            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxTirPenalty_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTirPenalty.CheckedChanged

        ' Icon on Label77, marker Label581.
        If CheckBoxTirPenalty.Checked Then

            CheckBoxTirPenalty.Font = New Font("Arial", 9, FontStyle.Bold)

            ' Setting ImageIndex does not change Checked, so this handler cannot raise its own
            ' event again while it runs.
            Label77.ImageIndex = 12

            Label581.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxTirPenalty.Font = Font

            Label77.ImageIndex = -1

            Label581.Enabled = False

            ' The decrement does not depend on any other box, so clearing cards in any order gives
            ' the same final total.
            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxPasseSSCont_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPasseSSCont.CheckedChanged

        ' Icon on Label76, marker Label580.
        If CheckBoxPasseSSCont.Checked Then

            CheckBoxPasseSSCont.Font = New Font("Arial", 9, FontStyle.Bold)

            Label76.ImageIndex = 12

            ' Label580 is the marker for this box alone; no other handler here enables or disables
            ' it.
            Label580.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxPasseSSCont.Font = Font

            Label76.ImageIndex = -1

            Label580.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxExt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxExt.CheckedChanged

        ' Icon on Label75, marker Label579.
        If CheckBoxExt.Checked Then

            CheckBoxExt.Font = New Font("Arial", 9, FontStyle.Bold)

            Label75.ImageIndex = 12

            Label579.Enabled = True

            ' The add is unconditional: this handler never refuses a tick, whatever the current
            ' total is.
            Count_Cards += 1

        Else

            CheckBoxExt.Font = Font

            Label75.ImageIndex = -1

            Label579.Enabled = False

            ' If this box starts ticked and is then cleared, the total drops by one, the same as
            ' for a box the user ticked by hand.
            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxMarquage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMarquage.CheckedChanged

        ' Icon on Label176, marker Label602.
        If CheckBoxMarquage.Checked Then

            ' Inside each branch, the font, icon and marker steps do not read one another, so
            ' their order among themselves does not matter.
            CheckBoxMarquage.Font = New Font("Arial", 9, FontStyle.Bold)

            Label176.ImageIndex = 12

            Label602.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxMarquage.Font = Font

            Label176.ImageIndex = -1

            Label602.Enabled = False

            ' The cleared branch mirrors the ticked branch step by step, so it leaves the box,
            ' both labels and the total as they were before the tick.
            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxTacleGlis_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTacleGlis.CheckedChanged

        ' Icon on Label175, marker Label601.
        If CheckBoxTacleGlis.Checked Then

            CheckBoxTacleGlis.Font = New Font("Arial", 9, FontStyle.Bold)

            Label175.ImageIndex = 12

            Label601.Enabled = True

            ' Ticking this box after the marking box raises the total by two in all, one from each
            ' handler.
            Count_Cards += 1

        Else

            CheckBoxTacleGlis.Font = Font

            Label175.ImageIndex = -1

            Label601.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxCouv_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCouv.CheckedChanged

        ' Icon on Label174, marker Label600.
        If CheckBoxCouv.Checked Then

            CheckBoxCouv.Font = New Font("Arial", 9, FontStyle.Bold)

            ' Label174 is set only by this handler, so its icon cannot be hidden by clearing some
            ' other card.
            Label174.ImageIndex = 12

            Label600.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxCouv.Font = Font

            Label174.ImageIndex = -1

            Label600.Enabled = False

            ' Clearing four different cards one after another lowers Count_Cards by four, one for
            ' each handler.
            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxDefenLigne_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDefenLigne.CheckedChanged

        ' Icon on Label173, marker Label597.
        If CheckBoxDefenLigne.Checked Then

            CheckBoxDefenLigne.Font = New Font("Arial", 9, FontStyle.Bold)

            ' The ticked icon for this defensive card uses the same image index as the attacking
            ' cards above it, so the icon alone does not tell the two kinds apart.
            Label173.ImageIndex = 12

            Label597.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxDefenLigne.Font = Font

            Label173.ImageIndex = -1

            Label597.Enabled = False

            Count_Cards -= 1

        End If

        ' Remaining_Cards takes no argument, so it works from shared form state such as
        ' Count_Cards rather than from anything passed by this handler.
        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxGBTab_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGBTab.CheckedChanged

        ' Icon on Label172, marker Label596.
        If CheckBoxGBTab.Checked Then

            CheckBoxGBTab.Font = New Font("Arial", 9, FontStyle.Bold)

            Label172.ImageIndex = 12

            Label596.Enabled = True

            ' From zero ticked cards, ticking this box and the one below gives Count_Cards a value
            ' of 2.
            Count_Cards += 1

        Else

            CheckBoxGBTab.Font = Font

            Label172.ImageIndex = -1

            Label596.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxGB1vs1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGB1vs1.CheckedChanged

        ' Icon on Label171, marker Label598.
        If CheckBoxGB1vs1.Checked Then

            CheckBoxGB1vs1.Font = New Font("Arial", 9, FontStyle.Bold)

            Label171.ImageIndex = 12

            Label598.Enabled = True

            ' This is the same single-step add as the other cards; the goalkeeper box above it
            ' plays no part in the count.
            Count_Cards += 1

        Else

            CheckBoxGB1vs1.Font = Font

            Label171.ImageIndex = -1

            Label598.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxToucheLg_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxToucheLg.CheckedChanged

        ' Icon on Label170, marker Label603.
        If CheckBoxToucheLg.Checked Then

            CheckBoxToucheLg.Font = New Font("Arial", 9, FontStyle.Bold)

            Label170.ImageIndex = 12

            Label603.Enabled = True

            ' The count moves before the summary call, as in every card handler. Placing the call
            ' earlier in the method would show the total from before this change.
            Count_Cards += 1

        Else

            CheckBoxToucheLg.Font = Font

            Label170.ImageIndex = -1

            Label603.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxCrossOverTurn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCrossOverTurn.CheckedChanged

        ' Icon on Label768, marker Label905.
        If CheckBoxCrossOverTurn.Checked Then

            CheckBoxCrossOverTurn.Font = New Font("Arial", 9, FontStyle.Bold)

            ' This is the first of the trick cards. It draws the same icon as the skill cards,
            ' because its ImageIndex is 12 like theirs.
            Label768.ImageIndex = 12

            Label905.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxCrossOverTurn.Font = Font

            Label768.ImageIndex = -1

            Label905.Enabled = False

            ' With Count_Cards at 7 after loading a player, clearing this card gives 6.
            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxElastico_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxElastico.CheckedChanged

        ' Icon on Label769, marker Label907.
        If CheckBoxElastico.Checked Then

            CheckBoxElastico.Font = New Font("Arial", 9, FontStyle.Bold)

            ' Label769 and Label907 belong to this box alone, so editing this handler cannot
            ' affect any other card's display.
            Label769.ImageIndex = 12

            Label907.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxElastico.Font = Font

            Label769.ImageIndex = -1

            Label907.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxCruyffTurn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCruyffTurn.CheckedChanged

        ' Icon on Label773, marker Label910.
        If CheckBoxCruyffTurn.Checked Then

            CheckBoxCruyffTurn.Font = New Font("Arial", 9, FontStyle.Bold)

            ' The ticked branch changes four things: the font, the icon, the marker and the count.
            ' The cleared branch reverts all four.
            Label773.ImageIndex = 12

            Label910.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxCruyffTurn.Font = Font

            Label773.ImageIndex = -1

            Label910.Enabled = False

            ' The decrement happens whether the clear comes from a click or from code setting
            ' Checked to False.
            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxMarseilleRoulette_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMarseilleRoulette.CheckedChanged

        ' Icon on Label771, marker Label909.
        If CheckBoxMarseilleRoulette.Checked Then

            CheckBoxMarseilleRoulette.Font = New Font("Arial", 9, FontStyle.Bold)

            ' Like every card icon in this class, the icon index is a fixed number, not one chosen
            ' from the box's state.
            Label771.ImageIndex = 12

            Label909.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxMarseilleRoulette.Font = Font

            Label771.ImageIndex = -1

            Label909.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxOneFootedRoulette_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxOneFootedRoulette.CheckedChanged

        ' Icon on Label770, marker Label908.
        If CheckBoxOneFootedRoulette.Checked Then

            CheckBoxOneFootedRoulette.Font = New Font("Arial", 9, FontStyle.Bold)

            ' ImageIndex must be a valid position in the label's image list. Index 12 therefore
            ' needs at least thirteen images in that list.
            Label770.ImageIndex = 12

            Label908.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxOneFootedRoulette.Font = Font

            Label770.ImageIndex = -1

            Label908.Enabled = False

            Count_Cards -= 1

        End If

        ' Each card handler, this one included, calls the same summary routine once per change.
        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxQuickScissors_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxQuickScissors.CheckedChanged

        ' Icon on Label767, marker Label904.
        If CheckBoxQuickScissors.Checked Then

            CheckBoxQuickScissors.Font = New Font("Arial", 9, FontStyle.Bold)

            ' As in the other handlers, the icon and the marker switch together, so the two labels
            ' never disagree for this card.
            Label767.ImageIndex = 12

            Label904.Enabled = True

            Count_Cards += 1

        Else

            CheckBoxQuickScissors.Font = Font

            Label767.ImageIndex = -1

            Label904.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxScooping_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxScooping.CheckedChanged

        ' Icon on Label766, marker Label906.
        If CheckBoxScooping.Checked Then

            CheckBoxScooping.Font = New Font("Arial", 9, FontStyle.Bold)

            Label766.ImageIndex = 12

            Label906.Enabled = True

            ' Ticking this card after the other nineteen cards above it raises the total by
            ' twenty, one from each handler, counted from its starting value.
            Count_Cards += 1

        Else

            CheckBoxScooping.Font = Font

            Label766.ImageIndex = -1

            Label906.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox_S21_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_S21.CheckedChanged

        ' Icon on Label828, marker Label902.
        If CheckBox_S21.Checked Then

            CheckBox_S21.Font = New Font("Arial", 9, FontStyle.Bold)

            ' This is the last card to use index 12; the handlers after it switch to 13.
            Label828.ImageIndex = 12

            Label902.Enabled = True

            Count_Cards += 1

        Else

            CheckBox_S21.Font = Font

            Label828.ImageIndex = -1

            Label902.Enabled = False

            Count_Cards -= 1

        End If

        ' After this call the first twenty-one card handlers have all been shown. Each of them
        ' ends with the same step.
        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox83_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox83.CheckedChanged

        ' From here on the cards use image index 13 instead of 12; the pattern is otherwise
        ' unchanged. Icon on Label893, marker Label943.
        If CheckBox83.Checked Then

            CheckBox83.Font = New Font("Arial", 9, FontStyle.Bold)

            ' Only the tick uses the new index. The clear still sets -1, so both groups of cards
            ' hide their icon the same way. The image list needs at least fourteen images for
            ' index 13 to be valid.
            Label893.ImageIndex = 13

            Label943.Enabled = True

            Count_Cards += 1

        Else

            CheckBox83.Font = Font

            Label893.ImageIndex = -1

            Label943.Enabled = False

            ' A card in this second group is counted exactly like one in the first group: one step
            ' per change, with no weighting by image index.
            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox85_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox85.CheckedChanged

        ' Icon on Label892, marker Label942.
        If CheckBox85.Checked Then

            CheckBox85.Font = New Font("Arial", 9, FontStyle.Bold)

            ' The handler order in the file does not follow the box numbers; this box's icon is
            ' Label892 and its marker is Label942.
            Label892.ImageIndex = 13

            Label942.Enabled = True

            Count_Cards += 1

        Else

            CheckBox85.Font = Font

            Label892.ImageIndex = -1

            Label942.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox87_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox87.CheckedChanged

        ' Icon on Label891, marker Label941.
        If CheckBox87.Checked Then

            CheckBox87.Font = New Font("Arial", 9, FontStyle.Bold)

            ' Index 13 draws a different icon from the first group, so these cards look different
            ' from them while being counted the same way.
            Label891.ImageIndex = 13

            Label941.Enabled = True

            Count_Cards += 1

        Else

            CheckBox87.Font = Font

            Label891.ImageIndex = -1

            Label941.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox89_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox89.CheckedChanged

        ' Icon on Label890, marker Label940.
        If CheckBox89.Checked Then

            CheckBox89.Font = New Font("Arial", 9, FontStyle.Bold)

            Label890.ImageIndex = 13

            Label940.Enabled = True

            ' With twelve cards ticked, ticking this one makes Count_Cards 13.
            Count_Cards += 1

        Else

            CheckBox89.Font = Font

            Label890.ImageIndex = -1

            Label940.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox91_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox91.CheckedChanged

        ' Icon on Label889, marker Label939.
        If CheckBox91.Checked Then

            CheckBox91.Font = New Font("Arial", 9, FontStyle.Bold)

            ' This icon label belongs to this box alone; no other handler sets Label889.
            Label889.ImageIndex = 13

            Label939.Enabled = True

            Count_Cards += 1

        Else

            CheckBox91.Font = Font

            Label889.ImageIndex = -1

            Label939.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox93_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox93.CheckedChanged

        ' Icon on Label888, marker Label938.
        If CheckBox93.Checked Then

            CheckBox93.Font = New Font("Arial", 9, FontStyle.Bold)

            Label888.ImageIndex = 13

            Label938.Enabled = True

            ' The count does not depend on which group a card is in. Ticking one card from each
            ' group adds two.
            Count_Cards += 1

        Else

            CheckBox93.Font = Font

            Label888.ImageIndex = -1

            Label938.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox95_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox95.CheckedChanged

        ' Icon on Label887, marker Label937.
        If CheckBox95.Checked Then

            CheckBox95.Font = New Font("Arial", 9, FontStyle.Bold)

            Label887.ImageIndex = 13

            Label937.Enabled = True

            ' The ticked branch creates a bold font, while the cleared branch reuses the form's
            ' font, so only ticks build new Font objects.
            Count_Cards += 1

        Else

            CheckBox95.Font = Font

            Label887.ImageIndex = -1

            Label937.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox94_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox94.CheckedChanged

        ' Icon on Label886, marker Label936.
        If CheckBox94.Checked Then

            CheckBox94.Font = New Font("Arial", 9, FontStyle.Bold)

            Label886.ImageIndex = 13

            Label936.Enabled = True

            ' This add is the same in every card handler. The total is always the starting value
            ' plus the number of ticks minus the number of clears since then.
            Count_Cards += 1

        Else

            CheckBox94.Font = Font

            Label886.ImageIndex = -1

            Label936.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox92_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox92.CheckedChanged

        ' Icon on Label885, marker Label928.
        If CheckBox92.Checked Then

            CheckBox92.Font = New Font("Arial", 9, FontStyle.Bold)

            Label885.ImageIndex = 13

            ' The marker number is not in sequence with the icon label (Label885 pairs with
            ' Label928), so a maintainer must take the pairing from this handler and not from the
            ' numbers.
            Label928.Enabled = True

            Count_Cards += 1

        Else

            CheckBox92.Font = Font

            Label885.ImageIndex = -1

            Label928.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox90_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox90.CheckedChanged

        ' Icon on Label883, marker Label927.
        If CheckBox90.Checked Then

            CheckBox90.Font = New Font("Arial", 9, FontStyle.Bold)

            Label883.ImageIndex = 13

            Label927.Enabled = True

            ' Ticking this card and clearing another in the same session leaves the total
            ' unchanged.
            Count_Cards += 1

        Else

            CheckBox90.Font = Font

            Label883.ImageIndex = -1

            Label927.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox88_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox88.CheckedChanged

        ' Icon on Label849, marker Label926.
        If CheckBox88.Checked Then

            CheckBox88.Font = New Font("Arial", 9, FontStyle.Bold)

            ' Label849 is used only by this handler, even though it sits numerically among the
            ' icon labels of other boxes.
            Label849.ImageIndex = 13

            Label926.Enabled = True

            Count_Cards += 1

        Else

            CheckBox88.Font = Font

            Label849.ImageIndex = -1

            Label926.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox86_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox86.CheckedChanged

        ' Icon on Label847, marker Label925.
        If CheckBox86.Checked Then

            CheckBox86.Font = New Font("Arial", 9, FontStyle.Bold)

            Label847.ImageIndex = 13

            Label925.Enabled = True

            ' The increment is the same for every card, whatever its position on the form.
            Count_Cards += 1

        Else

            CheckBox86.Font = Font

            Label847.ImageIndex = -1

            Label925.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox84_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox84.CheckedChanged

        ' Icon on Label845, marker Label924.
        If CheckBox84.Checked Then

            CheckBox84.Font = New Font("Arial", 9, FontStyle.Bold)

            ' The icon index is fixed and no other value is read here, so the icon looks the same
            ' whatever the box's font or the current count.
            Label845.ImageIndex = 13

            Label924.Enabled = True

            Count_Cards += 1

        Else

            CheckBox84.Font = Font

            Label845.ImageIndex = -1

            Label924.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox80_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox80.CheckedChanged

        ' Icon on Label884, marker Label921.
        If CheckBox80.Checked Then

            CheckBox80.Font = New Font("Arial", 9, FontStyle.Bold)

            Label884.ImageIndex = 13

            Label921.Enabled = True

            ' The boxes from here on follow a different number order; the count logic is
            ' unchanged.
            Count_Cards += 1

        Else

            CheckBox80.Font = Font

            Label884.ImageIndex = -1

            Label921.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox79_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox79.CheckedChanged

        ' Icon on Label848, marker Label920.
        If CheckBox79.Checked Then

            CheckBox79.Font = New Font("Arial", 9, FontStyle.Bold)

            ' With twenty cards ticked, ticking this one brings Count_Cards to 21.
            Label848.ImageIndex = 13

            Label920.Enabled = True

            Count_Cards += 1

        Else

            CheckBox79.Font = Font

            Label848.ImageIndex = -1

            Label920.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox78_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox78.CheckedChanged

        ' Icon on Label846, marker Label916.
        If CheckBox78.Checked Then

            CheckBox78.Font = New Font("Arial", 9, FontStyle.Bold)

            ' Label846 pairs with Label916. The icon and marker of each card are always switched
            ' together inside one branch.
            Label846.ImageIndex = 13

            Label916.Enabled = True

            Count_Cards += 1

        Else

            CheckBox78.Font = Font

            Label846.ImageIndex = -1

            Label916.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox81_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox81.CheckedChanged

        ' Icon on Label844, marker Label915.
        If CheckBox81.Checked Then

            CheckBox81.Font = New Font("Arial", 9, FontStyle.Bold)

            Label844.ImageIndex = 13

            Label915.Enabled = True

            ' An add here is always matched by the subtract in the cleared branch, because the
            ' event fires only when Checked changes.
            Count_Cards += 1

        Else

            CheckBox81.Font = Font

            Label844.ImageIndex = -1

            Label915.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox82_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox82.CheckedChanged

        ' Icon on Label832, marker Label914.
        If CheckBox82.Checked Then

            CheckBox82.Font = New Font("Arial", 9, FontStyle.Bold)

            ' Index 13 is shared by the whole second group, so the icon alone does not say which
            ' card of that group it belongs to.
            Label832.ImageIndex = 13

            Label914.Enabled = True

            Count_Cards += 1

        Else

            CheckBox82.Font = Font

            Label832.ImageIndex = -1

            Label914.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox77_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox77.CheckedChanged

        ' Icon on Label831, marker Label913.
        If CheckBox77.Checked Then

            CheckBox77.Font = New Font("Arial", 9, FontStyle.Bold)

            Label831.ImageIndex = 13

            ' Enabling the marker has no effect on Count_Cards; only the line below changes the
            ' total.
            Label913.Enabled = True

            Count_Cards += 1

        Else

            CheckBox77.Font = Font

            Label831.ImageIndex = -1

            Label913.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox76_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox76.CheckedChanged

        ' Icon on Label830, marker Label912.
        If CheckBox76.Checked Then

            CheckBox76.Font = New Font("Arial", 9, FontStyle.Bold)

            Label830.ImageIndex = 13

            Label912.Enabled = True

            ' If all the cards handled in this class are ticked from a start of zero, Count_Cards
            ' equals the number of card handlers here.
            Count_Cards += 1

        Else

            CheckBox76.Font = Font

            Label830.ImageIndex = -1

            Label912.Enabled = False

            Count_Cards -= 1

        End If

        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBox74_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox74.CheckedChanged

        ' Icon on Label829, marker Label911.
        If CheckBox74.Checked Then

            CheckBox74.Font = New Font("Arial", 9, FontStyle.Bold)

            Label829.ImageIndex = 13

            ' This is the last card handler. Its marker, Label911, follows the same pattern as all
            ' the others.
            Label911.Enabled = True

            Count_Cards += 1

        Else

            CheckBox74.Font = Font

            Label829.ImageIndex = -1

            Label911.Enabled = False

            Count_Cards -= 1

        End If

        ' The final card call, like every one before it, runs on both branches and after the count
        ' has changed.
        Remaining_Cards()

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxGloves_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGloves.CheckedChanged

        ' Ticking shows "AUTO" on LabelGloves and clearing empties it; the gloves option changes
        ' no card count and does not call Remaining_Cards.
        If CheckBoxGloves.Checked Then

            ' Bold Arial marks the option as on, the same look the card boxes use.
            CheckBoxGloves.Font = New Font("Arial", 9, FontStyle.Bold)

            ' The literal text AUTO is the only content this handler ever puts in LabelGloves.
            LabelGloves.Text = "AUTO"

        Else

            CheckBoxGloves.Font = Font

            ' Clearing empties the text but leaves the label visible, so its place on the form
            ' stays reserved.
            LabelGloves.Text = ""

        End If

    End Sub
    '*******************************

    '*******************************

    Private Sub CheckBoxTape_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTape.CheckedChanged

        ' The tape option changes only the font.
        If CheckBoxTape.Checked Then

            ' Bold Arial 9 shows the tape option as on. No label, count or colour is touched.
            CheckBoxTape.Font = New Font("Arial", 9, FontStyle.Bold)

        Else

            ' Going back to the form's font is the only effect of clearing.
            CheckBoxTape.Font = Font

        End If

    End Sub
    '*******************************

    Private Sub CheckBoxUndershort_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxUndershort.CheckedChanged

        ' Read before anything else changes; this index alone picks the preview colour.
        ' SelectedIndex is -1 when no item is picked.
        Dim Selected As Integer = ComboBoxCUS.SelectedIndex

        ' This box changes no card count. Ticking it turns on a colour picker and paints a
        ' preview, and clearing it turns both off.
        If CheckBoxUndershort.Checked Then

            CheckBoxUndershort.Font = New Font("Arial", 9, FontStyle.Bold)

            ' The picker is usable only while the box is ticked, because the cleared branch
            ' disables it again.
            ComboBoxCUS.Enabled = True

            ' Cases 0 to 7 must follow the order of the items in ComboBoxCUS. An index of -1 or
            ' above 7 matches no case, so the preview keeps whatever colour it already had.
            Select Case Selected

                ' Example: with the first item picked, Selected is 0 and the preview turns white.
                Case 0 : TextBoxCUS.BackColor = Color.White

                Case 1 : TextBoxCUS.BackColor = Color.Black

                ' Example: with the third item picked, Selected is 2 and the preview turns red.
                Case 2 : TextBoxCUS.BackColor = Color.Red

                Case 3 : TextBoxCUS.BackColor = Color.Blue

                Case 4 : TextBoxCUS.BackColor = Color.Yellow

                Case 5 : TextBoxCUS.BackColor = Color.Green

                Case 6 : TextBoxCUS.BackColor = Color.Purple

                ' Item 7 here shows the system Control colour, the same background used when the
                ' option is off, whereas both boot pickers show cyan at 7.
                Case 7 : TextBoxCUS.BackColor = Color.FromName("Control")

            End Select

        Else

            ' Clearing first restores the form's font, then disables the picker and resets the
            ' preview.
            CheckBoxUndershort.Font = Font

            ' Only the picker is disabled; its SelectedIndex is kept, so ticking the box again
            ' shows the colour of the item still selected.
            ComboBoxCUS.Enabled = False

            ' FromName("Control") gives the system colour named Control, the default control
            ' background.
            TextBoxCUS.BackColor = Color.FromName("Control")

        End If

    End Sub

    ''' <summary>
    ''' Right boot colour: works like the undershorts, except that index 7 is cyan and every other
    ''' index, including -1, falls back to Control.
    ''' </summary>
    Private Sub CheckBoxFBR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxFBR.CheckedChanged

        ' Reading the index before the picker is enabled gives the same value as after, because
        ' changing Enabled does not change SelectedIndex.
        Dim Selected As Integer = ComboBoxCFBR.SelectedIndex

        If CheckBoxFBR.Checked Then

            CheckBoxFBR.Font = New Font("Arial", 9, FontStyle.Bold)

            ' Unlike the undershort handler, the right boot handler's Select below has a Case
            ' Else, so a preview colour is always set on a tick.
            ComboBoxCFBR.Enabled = True

            Select Case Selected

                ' Example: index 0 paints the right boot preview white.
                Case 0 : TextBoxCFBR.BackColor = Color.White

                Case 1 : TextBoxCFBR.BackColor = Color.Black

                Case 2 : TextBoxCFBR.BackColor = Color.Red

                ' Example: the fourth item gives index 3, so the preview turns blue.
                Case 3 : TextBoxCFBR.BackColor = Color.Blue

                Case 4 : TextBoxCFBR.BackColor = Color.Yellow

                Case 5 : TextBoxCFBR.BackColor = Color.Green

                Case 6 : TextBoxCFBR.BackColor = Color.Purple

                Case 7 : TextBoxCFBR.BackColor = Color.Cyan

                ' Catches -1 and any index past 7, so the preview never keeps the colour from an
                ' earlier selection.
                Case Else : TextBoxCFBR.BackColor = Color.FromName("Control")

            End Select

        Else

            CheckBoxFBR.Font = Font

            ' While the box is cleared, the disabled picker stops the user from changing the right
            ' boot colour until the box is ticked again.
            ComboBoxCFBR.Enabled = False

            ' This is the same reset colour that Case Else uses, so a cleared box and an unpicked
            ' colour look identical in the preview.
            TextBoxCFBR.BackColor = Color.FromName("Control")

        End If

    End Sub

    ''' <summary>
    ''' Left boot colour, with the same behaviour as the right boot handler but its own picker and
    ''' preview.
    ''' </summary>
    Private Sub CheckBoxFBL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxFBL.CheckedChanged

        ' Only ComboBoxCFBL is read here and nothing is shared with the right boot, so the two
        ' boots can show different colours at once.
        Dim Selected As Integer = ComboBoxCFBL.SelectedIndex

        If CheckBoxFBL.Checked Then

            CheckBoxFBL.Font = New Font("Arial", 9, FontStyle.Bold)

            ComboBoxCFBL.Enabled = True

            ' Example: index 5 makes the left preview green, while the right preview can stay
            ' white with its own picker at index 0.
            Select Case Selected

                Case 0 : TextBoxCFBL.BackColor = Color.White

                Case 1 : TextBoxCFBL.BackColor = Color.Black

                Case 2 : TextBoxCFBL.BackColor = Color.Red

                Case 3 : TextBoxCFBL.BackColor = Color.Blue

                Case 4 : TextBoxCFBL.BackColor = Color.Yellow

                Case 5 : TextBoxCFBL.BackColor = Color.Green

                Case 6 : TextBoxCFBL.BackColor = Color.Purple

                Case 7 : TextBoxCFBL.BackColor = Color.Cyan

                ' Case Else keeps the left preview from showing a stale colour when nothing is
                ' picked.
                Case Else : TextBoxCFBL.BackColor = Color.FromName("Control")

            End Select

        Else

            CheckBoxFBL.Font = Font

            ComboBoxCFBL.Enabled = False

            ' Resetting to Control on a clear means a later tick always repaints the left preview
            ' from the current selection.
            TextBoxCFBL.BackColor = Color.FromName("Control")

        End If

    End Sub

End Class
