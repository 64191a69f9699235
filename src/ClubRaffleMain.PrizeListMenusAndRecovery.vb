' Builds the main form's prize-list menus, keeps one prize list ticked in each draw's prize
' submenu, pauses a running draw from the keyboard and rebuilds draw state after a restart. Each
' bingo prize-list item takes its caption from the first entry of its saved setting and is hidden
' while that entry is "Empty". The member and reverse list choices are saved by item name in
' My.Settings, and the bingo choice is not. drawRecovery replays the saved winners into
' PrizeOnOffer, availPrizes, listofTickets and the winner and big-board forms, then sets
' prizesActive from what is left.
Partial Public Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every repaint of BingoMenu, so edits to the ten saved lists show up the next time
    ''' the menu draws, with no refresh call needed.
    ''' </summary>
    Private Sub checkBingoPrizeLists(sender As Object, e As PaintEventArgs) Handles BingoMenu.Paint
        BingoPrizeListMenu1.Text = My.Settings.setPrizeList1.Item(0)
        BingoPrizeListMenu1.Visible = IIf(My.Settings.setPrizeList1.Item(0) = "Empty", False, True)
        BingoPrizeListMenu2.Text = My.Settings.setPrizeList2.Item(0)
        BingoPrizeListMenu2.Visible = IIf(My.Settings.setPrizeList2.Item(0) = "Empty", False, True)
        BingoPrizeListMenu3.Text = My.Settings.setPrizeList3.Item(0)
        BingoPrizeListMenu3.Visible = IIf(My.Settings.setPrizeList3.Item(0) = "Empty", False, True)
        BingoPrizeListMenu4.Text = My.Settings.setPrizeList4.Item(0)
        BingoPrizeListMenu4.Visible = IIf(My.Settings.setPrizeList4.Item(0) = "Empty", False, True)
        BingoPrizeListMenu5.Text = My.Settings.setPrizeList5.Item(0)
        BingoPrizeListMenu5.Visible = IIf(My.Settings.setPrizeList5.Item(0) = "Empty", False, True)
        BingoPrizeListMenu6.Text = My.Settings.setPrizeList6.Item(0)
        BingoPrizeListMenu6.Visible = IIf(My.Settings.setPrizeList6.Item(0) = "Empty", False, True)
        BingoPrizeListMenu7.Text = My.Settings.setPrizeList7.Item(0)
        BingoPrizeListMenu7.Visible = IIf(My.Settings.setPrizeList7.Item(0) = "Empty", False, True)
        BingoPrizeListMenu8.Text = My.Settings.setPrizeList8.Item(0)
        BingoPrizeListMenu8.Visible = IIf(My.Settings.setPrizeList8.Item(0) = "Empty", False, True)
        BingoPrizeListMenu9.Text = My.Settings.setPrizeList9.Item(0)
        BingoPrizeListMenu9.Visible = IIf(My.Settings.setPrizeList9.Item(0) = "Empty", False, True)
        BingoPrizeListMenu10.Text = My.Settings.setPrizeList10.Item(0)
        BingoPrizeListMenu10.Visible = IIf(My.Settings.setPrizeList10.Item(0) = "Empty", False, True)
    End Sub


    ''' <summary>
    ''' Works like a radio group: every item in the prizes submenu is cleared, and then only the
    ''' clicked one is checked and given the tick image. Its Name goes into memberPrizeChecked, so
    ''' the choice lasts between sessions.
    ''' </summary>
    Private Sub MemberPrizeListMenu_Click(sender As Object, e As EventArgs) Handles MemberPrizeListMenu1.Click, MemberPrizeListMenu2.Click, MemberPrizeListMenu3.Click, MemberPrizeListMenu4.Click, MemberPrizeListMenu5.Click, MemberPrizeListMenu6.Click, MemberPrizeListMenu7.Click, MemberPrizeListMenu8.Click, MemberPrizeListMenu9.Click, MemberPrizeListMenu10.Click
        For Each menu As ToolStripMenuItem In MembersDrawPrizesMenu.DropDownItems
            menu.Checked = False
            menu.Image = Nothing
        Next
        sender.Checked = True
        sender.Image = My.Resources.tick
        My.Settings.memberPrizeChecked = sender.Name
        ' Opening the parent menu and then the prizes submenu keeps the menu open after the click,
        ' so the new tick can be seen at once.
        MembersDrawMenu.ShowDropDown()
        MembersDrawPrizesMenu.ShowDropDown()
    End Sub


    ''' <summary>
    ''' Does the same as the member handler for the reverse-raffle prize submenu and saves the
    ''' choice in reversePrizeChecked.
    ''' </summary>
    Private Sub ReversePrizeListMenu_Click(sender As Object, e As EventArgs) Handles ReversePrizeListMenu1.Click, ReversePrizeListMenu2.Click, ReversePrizeListMenu3.Click, ReversePrizeListMenu4.Click, ReversePrizeListMenu5.Click, ReversePrizeListMenu6.Click, ReversePrizeListMenu7.Click, ReversePrizeListMenu8.Click, ReversePrizeListMenu9.Click, ReversePrizeListMenu10.Click
        For Each menu As ToolStripMenuItem In ReverseRafflePrizesMenu.DropDownItems
            menu.Checked = False
            menu.Image = Nothing
        Next
        sender.Checked = True
        sender.Image = My.Resources.tick
        My.Settings.reversePrizeChecked = sender.Name
        ReverseRaffleMenu.ShowDropDown()
        ReverseRafflePrizesMenu.ShowDropDown()

    End Sub

    ''' <summary>
    ''' Unlike the member and reverse handlers, the bingo choice is not written to settings and the
    ''' menu is not reopened.
    ''' </summary>
    Private Sub BingoPrizeListMenu_Click(sender As Object, e As EventArgs) Handles BingoPrizeListMenu1.Click, BingoPrizeListMenu2.Click, BingoPrizeListMenu3.Click, BingoPrizeListMenu4.Click, BingoPrizeListMenu5.Click, BingoPrizeListMenu6.Click, BingoPrizeListMenu7.Click, BingoPrizeListMenu8.Click, BingoPrizeListMenu9.Click, BingoPrizeListMenu10.Click
        For Each menu As ToolStripMenuItem In BingoPrizesMenu.DropDownItems
            menu.Checked = False
            menu.Image = Nothing
        Next
        sender.Checked = True
        sender.Image = My.Resources.tick
    End Sub

    ''' <summary>
    ''' Sets the tick image from the item's current Checked state, so the image and the check mark
    ''' agree.
    ''' </summary>
    Private Sub addTick(sender As Object, e As EventArgs)
        If sender.checked Then
            sender.image = My.Resources.tick
        Else
            sender.image = Nothing
        End If
    End Sub

    Private Sub openBannerTextForm(sender As Object, e As EventArgs) Handles BannerEnterText.Click
        frmBannerText.ShowDialog()
    End Sub

    Private Sub frmClubRaffleMain_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' The space bar only pauses a draw that is running. Button2 on the control form is hidden
        ' in this pause.
        If e.KeyData = Keys.Space Then
            If RaffleActive Then
                pauseTheDraw = True
                frmControl.Button2.Visible = False
                frmControl.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replays the saved winners after a restart. Each prize already awarded moves PrizeOnOffer by
    ''' PrizeDirection and lowers availPrizes by one. Tickets that may not win again are taken out
    ''' of listofTickets.
    ''' </summary>
    Private Sub drawRecovery(drawType As String)
        If drawType = "Reverse" Then
            ' Tickets already out are dropped from listofTickets, and cancelled on the big board
            ' when it is visible.
            For i As Integer = 0 To My.Settings.ActiveDrawWinners.Count - 1
                If frmBigBoard.Visible Then
                    frmBigBoard.cancelTicket(My.Settings.ActiveDrawWinners(i))
                End If
                listofTickets.Remove(My.Settings.ActiveDrawWinners(i))
            Next
            ' For example, with PrizeOnOffer 10, PrizeDirection -1 and three saved extra prizes,
            ' the prizes shown are 9, 8 and 7, and availPrizes drops by 3.
            For a As Integer = 0 To My.Settings.reverseXtraPrize.Count - 1
                PrizeOnOffer += PrizeDirection
                frmWinners.showWinner(My.Settings.reverseXtraPrize(a), PrizeOnOffer)
                availPrizes -= 1
            Next
            ' Each saved number that was used is set to 0 wherever it matches in revIntPrizes
            ' slots 1 to 20, so it cannot be used again.
            For b As Integer = 0 To My.Settings.reverseXtraWinUsed.Count - 1
                For c As Integer = 1 To 20
                    If revIntPrizes(c) = Integer.Parse(My.Settings.reverseXtraWinUsed(b)) Then
                        revIntPrizes(c) = 0
                    End If
                Next
            Next

        Else

            For i As Integer = 0 To My.Settings.ActiveDrawWinners.Count - 1
                PrizeOnOffer += PrizeDirection
                If frmWinners.Visible Then
                    frmWinners.showWinner(My.Settings.ActiveDrawWinners(i), PrizeOnOffer)
                End If
                availPrizes -= 1
                ' This test checks the saved ActiveDrawType, not the drawType argument. Reverse
                ' draws always remove the ticket. Raffle and member draws remove it only when item
                ' 11 of their settings is False.
                If My.Settings.ActiveDrawType = "Reverse" Or (My.Settings.ActiveDrawType = "Raffle" And My.Settings.raffleSettings.Item(11) = False) Or (My.Settings.ActiveDrawType = "Member" And My.Settings.memberSettings.Item(11) = False) Then
                    listofTickets.Remove(My.Settings.ActiveDrawWinners(i))
                End If
            Next
        End If
        ' For a reverse draw, 12 tickets left against 10 prizes turns prizes off, and 8 tickets
        ' left turns them on. Any other draw type always turns them on.
        If drawType = "Reverse" And listofTickets.Count > availPrizes Then
            prizesActive = False
        Else
            prizesActive = True
        End If

    End Sub

End Class
