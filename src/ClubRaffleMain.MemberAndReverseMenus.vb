' Keeps the members' draw menu and the reverse raffle menu in step with saved settings each time
' either menu is painted. For each menu, ten prize-list items take their captions from the shared
' setPrizeList1 to setPrizeList10 settings, and the item whose name matches the stored choice is
' ticked. The chosen theme item is ticked the same way, and three auto-draw items get a filled or
' empty star. Each pass also rewrites a two-slot readiness setting: slot 0 covers the prize list
' and slot 1 covers the theme. Both menus read the same prize lists but keep their own choice,
' theme and readiness settings.
Partial Public Class ClubRaffleMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on every Paint of MembersDrawMenu, so the menu and memberReady are worked out again on
    ''' each redraw rather than only when a choice changes. The selection is matched by the item's
    ''' Name held as text in memberPrizeChecked, so renaming a menu item in the designer breaks the
    ''' match without any error.
    ''' </summary>
    Private Sub checkMemberPrizeLists(sender As Object, e As PaintEventArgs) Handles MembersDrawMenu.Paint


        'part 1   ***************MEMBERS

        MemberPrizeListMenu1.Text = My.Settings.setPrizeList1(0)
        ' A prize list whose first element is the text "Empty" is hidden. Any other value,
        ' including an empty string, leaves the item shown with that caption. IIf evaluates both
        ' branches and returns Object, which is converted to Boolean for Visible.
        MemberPrizeListMenu1.Visible = IIf(My.Settings.setPrizeList1(0) = "Empty", False, True)
        ' The reset has to come before the first name comparison, so the ten checks below can only
        ' raise the flag. If memberPrizeChecked names none of the ten items, memberReady(0) stays
        ' "No".
        My.Settings.memberReady(0) = "No"
        ' Worked case: with memberPrizeChecked = "MemberPrizeListMenu3", only the third block
        ' matches, so item 3 gets the tick and memberReady(0) becomes "GoodToGo". Visibility is
        ' not tested here, so a hidden "Empty" item that is still the stored choice also marks the
        ' slot ready.
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu1" Then
            ' Checked and the tick image are only ever set here, never cleared. Any other item
            ' that was ticked before keeps its tick unless other code removes it.
            MemberPrizeListMenu1.Checked = True
            MemberPrizeListMenu1.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If

        ' Items 2 to 10 repeat the pattern of item 1 without the reset. The blocks are
        ' independent, so their order does not matter once the reset has run.
        MemberPrizeListMenu2.Text = My.Settings.setPrizeList2(0)
        MemberPrizeListMenu2.Visible = IIf(My.Settings.setPrizeList2(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu2" Then
            MemberPrizeListMenu2.Checked = True
            MemberPrizeListMenu2.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If

        MemberPrizeListMenu3.Text = My.Settings.setPrizeList3(0)
        MemberPrizeListMenu3.Visible = IIf(My.Settings.setPrizeList3(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu3" Then
            MemberPrizeListMenu3.Checked = True
            MemberPrizeListMenu3.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If

        MemberPrizeListMenu4.Text = My.Settings.setPrizeList4(0)
        MemberPrizeListMenu4.Visible = IIf(My.Settings.setPrizeList4(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu4" Then
            MemberPrizeListMenu4.Checked = True
            MemberPrizeListMenu4.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If

        MemberPrizeListMenu5.Text = My.Settings.setPrizeList5(0)
        MemberPrizeListMenu5.Visible = IIf(My.Settings.setPrizeList5(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu5" Then
            MemberPrizeListMenu5.Checked = True
            MemberPrizeListMenu5.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If

        MemberPrizeListMenu6.Text = My.Settings.setPrizeList6(0)
        MemberPrizeListMenu6.Visible = IIf(My.Settings.setPrizeList6(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu6" Then
            MemberPrizeListMenu6.Checked = True
            MemberPrizeListMenu6.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If

        MemberPrizeListMenu7.Text = My.Settings.setPrizeList7(0)
        MemberPrizeListMenu7.Visible = IIf(My.Settings.setPrizeList7(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu7" Then
            MemberPrizeListMenu7.Checked = True
            MemberPrizeListMenu7.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If

        MemberPrizeListMenu8.Text = My.Settings.setPrizeList8(0)
        MemberPrizeListMenu8.Visible = IIf(My.Settings.setPrizeList8(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu8" Then
            MemberPrizeListMenu8.Checked = True
            MemberPrizeListMenu8.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If

        MemberPrizeListMenu9.Text = My.Settings.setPrizeList9(0)
        MemberPrizeListMenu9.Visible = IIf(My.Settings.setPrizeList9(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu9" Then
            MemberPrizeListMenu9.Checked = True
            MemberPrizeListMenu9.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If

        MemberPrizeListMenu10.Text = My.Settings.setPrizeList10(0)
        MemberPrizeListMenu10.Visible = IIf(My.Settings.setPrizeList10(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu10" Then
            MemberPrizeListMenu10.Checked = True
            MemberPrizeListMenu10.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If

        'part 2  ************************THEMES ?
        My.Settings.memberReady(1) = "No"

        ' The theme slot is worked out like the prize slot: it is set to "No" just above and
        ' raised only when an item name equals memberThemeChecked. The loop variable is Object, so
        ' the Name, Checked and Image accesses are late-bound.
        For Each tsmi As Object In MembersDrawThemeMenu.DropDownItems
            ' AndAlso checks the type first, so only ToolStripMenuItem entries in the drop-down
            ' have their Name compared and can be ticked. Other item kinds in the list are
            ' skipped.
            If TypeOf tsmi Is ToolStripMenuItem AndAlso tsmi.Name = My.Settings.memberThemeChecked Then

                tsmi.Checked = True
                tsmi.Image = My.Resources.tick
                My.Settings.memberReady(1) = "GoodToGo"


            End If

        Next

        '3  ****************************************DOES AUTO DRAW CONFIG SEEM OK ?
        If My.Settings.autoMem1Details(0) = True Then
            ' Element 0 of each auto-draw details setting is compared with True to choose between
            ' the filled and the empty star. The caption comes from element 1 in both branches, so
            ' only the image depends on the flag.
            autoMem1Menu.Image = My.Resources.star
            autoMem1Menu.Text = My.Settings.autoMem1Details(1)
        Else
            autoMem1Menu.Image = My.Resources.star_empty
            autoMem1Menu.Text = My.Settings.autoMem1Details(1)
        End If
        If My.Settings.autoMem2Details(0) = True Then
            autoMem2Menu.Image = My.Resources.star
            autoMem2Menu.Text = My.Settings.autoMem2Details(1)
        Else
            autoMem2Menu.Image = My.Resources.star_empty
            autoMem2Menu.Text = My.Settings.autoMem2Details(1)
        End If
        If My.Settings.autoMem3Details(0) = True Then
            autoMem3Menu.Image = My.Resources.star
            autoMem3Menu.Text = My.Settings.autoMem3Details(1)
        Else
            autoMem3Menu.Image = My.Resources.star_empty
            autoMem3Menu.Text = My.Settings.autoMem3Details(1)
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the members handler for ReverseRaffleMenu. It uses the same ten prize-list settings
    ''' for captions but reads reversePrizeChecked and reverseThemeChecked and writes reverseReady.
    ''' A choice made in one menu therefore does not tick anything in the other.
    ''' </summary>
    Private Sub checkReversePrizeLists(sender As Object, e As PaintEventArgs) Handles ReverseRaffleMenu.Paint


        'part 1 PRIZES

        ReversePrizeListMenu1.Text = My.Settings.setPrizeList1(0)
        ' Visibility follows the same "Empty" test on the shared prize list. When a list is
        ' emptied, the matching item disappears from both menus on their next repaint.
        ReversePrizeListMenu1.Visible = IIf(My.Settings.setPrizeList1(0) = "Empty", False, True)
        ' Like memberReady(0), reverseReady(0) must be reset before the first comparison. A stored
        ' name that matches no item leaves it at "No".
        My.Settings.reverseReady(0) = "No"
        ' Worked case: reversePrizeChecked = "ReversePrizeListMenu10" matches only the last block.
        ' Item 10 gets the tick and reverseReady(0) becomes "GoodToGo", whether or not that item
        ' is visible.
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu1" Then
            ReversePrizeListMenu1.Checked = True
            ReversePrizeListMenu1.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If

        ReversePrizeListMenu2.Text = My.Settings.setPrizeList2(0)
        ReversePrizeListMenu2.Visible = IIf(My.Settings.setPrizeList2(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu2" Then
            ReversePrizeListMenu2.Checked = True
            ReversePrizeListMenu2.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If

        ReversePrizeListMenu3.Text = My.Settings.setPrizeList3(0)
        ReversePrizeListMenu3.Visible = IIf(My.Settings.setPrizeList3(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu3" Then
            ReversePrizeListMenu3.Checked = True
            ReversePrizeListMenu3.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If

        ReversePrizeListMenu4.Text = My.Settings.setPrizeList4(0)
        ReversePrizeListMenu4.Visible = IIf(My.Settings.setPrizeList4(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu4" Then
            ReversePrizeListMenu4.Checked = True
            ReversePrizeListMenu4.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If

        ReversePrizeListMenu5.Text = My.Settings.setPrizeList5(0)
        ReversePrizeListMenu5.Visible = IIf(My.Settings.setPrizeList5(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu5" Then
            ReversePrizeListMenu5.Checked = True
            ReversePrizeListMenu5.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If

        ReversePrizeListMenu6.Text = My.Settings.setPrizeList6(0)
        ReversePrizeListMenu6.Visible = IIf(My.Settings.setPrizeList6(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu6" Then
            ReversePrizeListMenu6.Checked = True
            ReversePrizeListMenu6.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If

        ReversePrizeListMenu7.Text = My.Settings.setPrizeList7(0)
        ReversePrizeListMenu7.Visible = IIf(My.Settings.setPrizeList7(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu7" Then
            ReversePrizeListMenu7.Checked = True
            ReversePrizeListMenu7.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If

        ReversePrizeListMenu8.Text = My.Settings.setPrizeList8(0)
        ReversePrizeListMenu8.Visible = IIf(My.Settings.setPrizeList8(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu8" Then
            ReversePrizeListMenu8.Checked = True
            ReversePrizeListMenu8.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If


        ReversePrizeListMenu9.Text = My.Settings.setPrizeList9(0)
        ReversePrizeListMenu9.Visible = IIf(My.Settings.setPrizeList9(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu9" Then
            ReversePrizeListMenu9.Checked = True
            ReversePrizeListMenu9.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If

        ReversePrizeListMenu10.Text = My.Settings.setPrizeList10(0)
        ReversePrizeListMenu10.Visible = IIf(My.Settings.setPrizeList10(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu10" Then
            ReversePrizeListMenu10.Checked = True
            ReversePrizeListMenu10.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If

        'part 2 THEMES
        My.Settings.reverseReady(1) = "No"

        ' Only ToolStripMenuItem entries whose Name equals reverseThemeChecked are ticked.
        ' reverseReady(1) is set to "No" just before the loop and stays "No" when nothing matches.
        For Each tsmi As Object In ReverseRaffleThemeMenu.DropDownItems
            If TypeOf tsmi Is ToolStripMenuItem AndAlso tsmi.Name = My.Settings.reverseThemeChecked Then

                tsmi.Checked = True
                tsmi.Image = My.Resources.tick
                My.Settings.reverseReady(1) = "GoodToGo"


            End If

        Next

        '3  AUTO DRAW
        If My.Settings.autoRev1Details(0) = True Then
            ' The autoRev1 to autoRev3 details settings follow the same layout as the member ones:
            ' element 0 picks the star image and element 1 supplies the caption in both branches.
            autoRev1Menu.Image = My.Resources.star
            autoRev1Menu.Text = My.Settings.autoRev1Details(1)
        Else
            autoRev1Menu.Image = My.Resources.star_empty
            autoRev1Menu.Text = My.Settings.autoRev1Details(1)
        End If
        If My.Settings.autoRev2Details(0) = True Then
            autoRev2Menu.Image = My.Resources.star
            autoRev2Menu.Text = My.Settings.autoRev2Details(1)
        Else
            autoRev2Menu.Image = My.Resources.star_empty
            autoRev2Menu.Text = My.Settings.autoRev2Details(1)
        End If
        If My.Settings.autoRev3Details(0) = True Then
            autoRev3Menu.Image = My.Resources.star
            autoRev3Menu.Text = My.Settings.autoRev3Details(1)
        Else
            autoRev3Menu.Image = My.Resources.star_empty
            autoRev3Menu.Text = My.Settings.autoRev3Details(1)
        End If


    End Sub
End Class
