'Auto-Scheduled Draw Form
''' <summary>
''' Edits are made on the temp lists below. The stored auto draw slot is only rewritten by Save,
''' while Copy TO overwrites the live draw settings. tempAutoXtra is used only by Reverse Raffle,
''' and Members Draw uses neither tickets nor ticket sequences.
''' </summary>
Public Class frmAutoSchedule

    'Localised Temp holders for MySettings
    Dim tempAutoDetails As New List(Of String)
    ''' <summary>
    ''' Holds the draw-specific settings list for this slot. It is filled from the slot on Load or
    ''' from the live draw settings by Copy FROM, and emptied by Delete. Save writes it back to the
    ''' slot and Copy TO writes it into the live settings, so all four handlers share it.
    ''' </summary>
    Dim tempAutoSettings As New List(Of String)
    ''' <summary>
    ''' Ticket total for Raffle and Reverse Raffle slots. It stays 0 for Members Draw, and any value
    ''' of 1 or less makes the ticket label show "Invalid".
    ''' </summary>
    Dim tempAutoTickets As Integer
    ''' <summary>
    ''' Ticket sequences travel with tempAutoTickets. They are copied, saved and restored at the
    ''' same points, but only for Raffle and Reverse Raffle.
    ''' </summary>
    Dim tempAutoTicketSeqs As New List(Of String)
    ''' <summary>
    ''' Extra-winner entries. Only the Reverse Raffle branches read or write this list: Load, Copy
    ''' FROM, Save and Copy TO.
    ''' </summary>
    Dim tempAutoXtra As New List(Of String)
    'Var to hold the type of draw to be run eg Raffle, Reverse Raffle, Members Draw

    Dim strDrawType As String
    'Close Form
    Private Sub closeSchedule(sender As Object, e As EventArgs) Handles CancelTextList.Click
        ' Closes without writing the temp lists back. Unsaved edits, a Copy FROM or a Delete are
        ' discarded here, while a Copy TO has already been persisted by its own My.Settings.Save
        ' call.
        Me.Dispose()
    End Sub
    'MainForm Loaded - Get the draw type, recall settings and populate this form
    Private Sub frmAutoSchedule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every temp holder starts empty so the Select below can append the stored items in their
        ' original order and count. The Save handler then writes them back one for one.
        tempAutoDetails.Clear()
        tempAutoSettings.Clear()
        tempAutoTickets = 0
        tempAutoTicketSeqs.Clear()
        tempAutoXtra.Clear()
        'Store the Draw Type (Name)
        strDrawType = ClubRaffleMain.autoMenuRun
        'Raffle Auto Schedule 1, copy stored settings from MySettings to temp location
        Select Case strDrawType
            ' The Select has no Case Else. ClubRaffleMain.autoMenuRun must be one of the nine slot
            ' keys, otherwise tempAutoDetails stays empty and reading tempAutoDetails(0) after the
            ' Select throws.
            Case "autoRaf1"
                drawType.Text = "Raffle"
                ' Items are copied one by one into the form's own list rather than sharing the
                ' settings collection. Edits to the temp list therefore reach My.Settings only
                ' through Save or Copy TO.
                For i As Integer = 0 To My.Settings.autoRaf1Details.Count - 1
                    tempAutoDetails.Add(My.Settings.autoRaf1Details.Item(i))
                Next
                For i As Integer = 0 To My.Settings.autoRaf1Settings.Count - 1
                    tempAutoSettings.Add(My.Settings.autoRaf1Settings.Item(i))
                Next
                tempAutoTickets = My.Settings.autoRaf1Tickets
                For i As Integer = 0 To My.Settings.autoRaf1TicketSeqs.Count - 1
                    tempAutoTicketSeqs.Add(My.Settings.autoRaf1TicketSeqs.Item(i))
                Next
                ' IIf needs more than one ticket to show a number. For example 250 shows "250",
                ' while 0 or 1 shows "Invalid", which the Save handler then treats as an invalid
                ' setup.
                TotTickets.Text = IIf(tempAutoTickets > 1, tempAutoTickets.ToString, "Invalid")
            ' The second and third Raffle slots follow the same steps as slot 1, with only the
            ' settings property names changing.
            Case "autoRaf2"
                drawType.Text = "Raffle"
                For i As Integer = 0 To My.Settings.autoRaf2Details.Count - 1
                    tempAutoDetails.Add(My.Settings.autoRaf2Details.Item(i))
                Next
                For i As Integer = 0 To My.Settings.autoRaf2Settings.Count - 1
                    tempAutoSettings.Add(My.Settings.autoRaf2Settings.Item(i))
                Next
                tempAutoTickets = My.Settings.autoRaf2Tickets
                For i As Integer = 0 To My.Settings.autoRaf2TicketSeqs.Count - 1
                    tempAutoTicketSeqs.Add(My.Settings.autoRaf2TicketSeqs.Item(i))
                Next
                TotTickets.Text = IIf(tempAutoTickets > 1, tempAutoTickets.ToString, "Invalid")
            Case "autoRaf3"
                drawType.Text = "Raffle"
                For i As Integer = 0 To My.Settings.autoRaf3Details.Count - 1
                    tempAutoDetails.Add(My.Settings.autoRaf3Details.Item(i))
                Next
                For i As Integer = 0 To My.Settings.autoRaf3Settings.Count - 1
                    tempAutoSettings.Add(My.Settings.autoRaf3Settings.Item(i))
                Next
                tempAutoTickets = My.Settings.autoRaf3Tickets
                For i As Integer = 0 To My.Settings.autoRaf3TicketSeqs.Count - 1
                    tempAutoTicketSeqs.Add(My.Settings.autoRaf3TicketSeqs.Item(i))
                Next
                TotTickets.Text = IIf(tempAutoTickets > 1, tempAutoTickets.ToString, "Invalid")
                'Reverse Raffle Auto Schedule 1, copy stored settings from MySettings to temp location
            Case "autoRev1"
                drawType.Text = "Reverse Raffle"
                For i As Integer = 0 To My.Settings.autoRev1Details.Count - 1
                    tempAutoDetails.Add(My.Settings.autoRev1Details.Item(i))
                Next
                For i As Integer = 0 To My.Settings.autoRev1Settings.Count - 1
                    tempAutoSettings.Add(My.Settings.autoRev1Settings.Item(i))
                Next
                tempAutoTickets = My.Settings.autoRev1Tickets
                For i As Integer = 0 To My.Settings.autoRev1TicketSeqs.Count - 1
                    tempAutoTicketSeqs.Add(My.Settings.autoRev1TicketSeqs.Item(i))
                Next
                ' Only Reverse Raffle stores an extra-winner list, so this loop has no counterpart
                ' in the Raffle or Members cases.
                For i As Integer = 0 To My.Settings.autoRev1Xtra.Count - 1
                    tempAutoXtra.Add(My.Settings.autoRev1Xtra.Item(i))
                Next
                ' A settings list of 0 or 1 items is treated as unset and shows "Invalid" without
                ' reading any index. Longer lists are assumed to carry the mode flag at index 0
                ' and a file path at index 17.
                If My.Settings.autoRev1Settings.Count > 1 Then
                    ' Index 0 holding "True" selects ticket mode, so the label shows the ticket
                    ' count. Any other value selects member-list mode, which depends on the file
                    ' named at index 17.
                    If My.Settings.autoRev1Settings(0) = "True" Then
                        TotTickets.Text = IIf(tempAutoTickets > 1, tempAutoTickets.ToString, "Invalid")
                    Else
                        ' In member-list mode the label reads "Member List" only if the file at
                        ' settings index 17 exists when the form opens. A moved or deleted file
                        ' shows "Invalid".
                        If IO.File.Exists(My.Settings.autoRev1Settings(17)) = True Then
                            TotTickets.Text = "Member List"
                        Else
                            TotTickets.Text = "Invalid"
                        End If
                    End If
                Else
                    TotTickets.Text = "Invalid"
                End If
            ' Same decision as slot 1, but for the second Reverse Raffle slot: ticket count in
            ' ticket mode, otherwise a check for the member file at index 17.
            Case "autoRev2"
                drawType.Text = "Reverse Raffle"
                For i As Integer = 0 To My.Settings.autoRev2Details.Count - 1
                    tempAutoDetails.Add(My.Settings.autoRev2Details.Item(i))
                Next
                For i As Integer = 0 To My.Settings.autoRev2Settings.Count - 1
                    tempAutoSettings.Add(My.Settings.autoRev2Settings.Item(i))
                Next
                tempAutoTickets = My.Settings.autoRev2Tickets
                For i As Integer = 0 To My.Settings.autoRev2TicketSeqs.Count - 1
                    tempAutoTicketSeqs.Add(My.Settings.autoRev2TicketSeqs.Item(i))
                Next
                For i As Integer = 0 To My.Settings.autoRev2Xtra.Count - 1
                    tempAutoXtra.Add(My.Settings.autoRev2Xtra.Item(i))
                Next
                If My.Settings.autoRev2Settings.Count > 1 Then
                    If My.Settings.autoRev2Settings(0) = "True" Then
                        TotTickets.Text = IIf(tempAutoTickets > 1, tempAutoTickets.ToString, "Invalid")
                    Else
                        If IO.File.Exists(My.Settings.autoRev2Settings(17)) = True Then
                            TotTickets.Text = "Member List"
                        Else
                            TotTickets.Text = "Invalid"
                        End If
                    End If
                Else
                    TotTickets.Text = "Invalid"
                End If
            ' Same decision as slot 1, but for the third Reverse Raffle slot.
            Case "autoRev3"
                drawType.Text = "Reverse Raffle"
                For i As Integer = 0 To My.Settings.autoRev3Details.Count - 1
                    tempAutoDetails.Add(My.Settings.autoRev3Details.Item(i))
                Next
                For i As Integer = 0 To My.Settings.autoRev3Settings.Count - 1
                    tempAutoSettings.Add(My.Settings.autoRev3Settings.Item(i))
                Next
                tempAutoTickets = My.Settings.autoRev3Tickets
                For i As Integer = 0 To My.Settings.autoRev3TicketSeqs.Count - 1
                    tempAutoTicketSeqs.Add(My.Settings.autoRev3TicketSeqs.Item(i))
                Next
                For i As Integer = 0 To My.Settings.autoRev3Xtra.Count - 1
                    tempAutoXtra.Add(My.Settings.autoRev3Xtra.Item(i))
                Next
                If My.Settings.autoRev3Settings.Count > 1 Then
                    If My.Settings.autoRev3Settings(0) = "True" Then
                        TotTickets.Text = IIf(tempAutoTickets > 1, tempAutoTickets.ToString, "Invalid")
                    Else
                        If IO.File.Exists(My.Settings.autoRev3Settings(17)) = True Then
                            TotTickets.Text = "Member List"
                        Else
                            TotTickets.Text = "Invalid"
                        End If
                    End If
                Else
                    TotTickets.Text = "Invalid"
                End If
                'Members Draw Auto Schedule 1, copy stored settings from MySettings to temp location
            Case "autoMem1"
                drawType.Text = "Members Draw"
                For i As Integer = 0 To My.Settings.autoMem1Details.Count - 1
                    tempAutoDetails.Add(My.Settings.autoMem1Details.Item(i))
                Next
                For i As Integer = 0 To My.Settings.autoMem1Settings.Count - 1
                    tempAutoSettings.Add(My.Settings.autoMem1Settings.Item(i))
                Next
                ' Members Draw keeps its member file path at settings index 16, not 17 as in
                ' Reverse Raffle. The same two-item minimum decides whether the list is read at
                ' all.
                If My.Settings.autoMem1Settings.Count > 1 Then
                    If IO.File.Exists(My.Settings.autoMem1Settings(16)) = True Then
                        TotTickets.Text = "Member List"
                    Else
                        TotTickets.Text = "Invalid"
                    End If
                Else
                    TotTickets.Text = "Invalid"
                End If
            ' Second Members Draw slot, checked the same way against its own index 16 path.
            Case "autoMem2"
                drawType.Text = "Members Draw"
                For i As Integer = 0 To My.Settings.autoMem2Details.Count - 1
                    tempAutoDetails.Add(My.Settings.autoMem2Details.Item(i))
                Next
                For i As Integer = 0 To My.Settings.autoMem2Settings.Count - 1
                    tempAutoSettings.Add(My.Settings.autoMem2Settings.Item(i))
                Next
                If My.Settings.autoMem2Settings.Count > 1 Then
                    If IO.File.Exists(My.Settings.autoMem2Settings(16)) = True Then
                        TotTickets.Text = "Member List"
                    Else
                        TotTickets.Text = "Invalid"
                    End If
                Else
                    TotTickets.Text = "Invalid"
                End If
            ' Third Members Draw slot, checked the same way against its own index 16 path.
            Case "autoMem3"
                drawType.Text = "Members Draw"
                For i As Integer = 0 To My.Settings.autoMem3Details.Count - 1
                    tempAutoDetails.Add(My.Settings.autoMem3Details.Item(i))
                Next
                For i As Integer = 0 To My.Settings.autoMem3Settings.Count - 1
                    tempAutoSettings.Add(My.Settings.autoMem3Settings.Item(i))
                Next
                If My.Settings.autoMem3Settings.Count > 1 Then
                    If IO.File.Exists(My.Settings.autoMem3Settings(16)) = True Then
                        TotTickets.Text = "Member List"
                    Else
                        TotTickets.Text = "Invalid"
                    End If
                Else
                    TotTickets.Text = "Invalid"
                End If
        End Select
        'CheckBox Active
        autoActive.Checked = tempAutoDetails(0)
        'Draw Name
        autoName.Text = tempAutoDetails(1)
        'Prize List
        PrizeList.Text = checkPrizelist(tempAutoDetails(2))
        'Theme
        Theme.Text = checkThemeList(tempAutoDetails(3))
        'Valid Prize List and Theme?
        validSettings.Text = tempAutoDetails(4)
        'Run at Time? Run and theseDays of the week eg 1500 Mon & Fri
        autoTime.Value = New Date(1960, 1, 1, tempAutoDetails(5), tempAutoDetails(6), 0)
        'Set Days of the week
        CheckMon.Checked = tempAutoDetails(7)
        ' Details items 7 to 13 hold Monday to Sunday as "True"/"False" strings that convert to
        ' Boolean here. Load needs all 14 details items (0 to 13) to exist, since each is read by
        ' position. Items 5 and 6, read just above, are the hour and minute; the fixed date only
        ' carries them, and Save reads back only Hour and Minute.
        CheckTue.Checked = tempAutoDetails(8)
        CheckWed.Checked = tempAutoDetails(9)
        CheckThu.Checked = tempAutoDetails(10)
        CheckFri.Checked = tempAutoDetails(11)
        CheckSat.Checked = tempAutoDetails(12)
        CheckSun.Checked = tempAutoDetails(13)
    End Sub
    'Copy FROM Currently Active Settings
    Private Sub copyFromBTN_Click(sender As Object, e As EventArgs) _
        Handles copyFromBTN.Click
        'Reset all settings
        tempAutoSettings.Clear()
        ' Copy FROM replaces only the draw data (items 2 to 4 and the settings lists). The active
        ' flag, name, time and weekdays from items 0, 1 and 5 to 13 are left as they are on the
        ' form.
        tempAutoTickets = 0
        tempAutoTicketSeqs.Clear()
        tempAutoXtra.Clear()
        ' Prize list, theme and validity all start as "Invalid" and only become real values if the
        ' live menus and Run button below supply them. This relies on Load having already filled
        ' tempAutoDetails.
        tempAutoDetails.Item(2) = "Invalid"
        PrizeList.Text = "Invalid"
        Theme.Text = "Invalid"
        tempAutoDetails.Item(3) = "Invalid"
        validSettings.Text = "Invalid"
        tempAutoDetails.Item(4) = "Invalid"

        'Raffle First
        If strDrawType = "autoRaf1" Or strDrawType = "autoRaf2" Or strDrawType = "autoRaf3" Then
            'Prizes
            For Each ToolStripMenuItemFound In ClubRaffleMain.RafflePrizesMenu.DropDownItems
                ' The loop variable is untyped, so Checked and Text are resolved at run time. An
                ' item without them, such as a separator, raises an error that the empty Catch
                ' discards, and the scan continues with the next item.
                Try
                    If ToolStripMenuItemFound.Checked = True Then
                        ' Every checked item overwrites the label and items 2 and 3, so if more
                        ' than one is checked the last one in menu order wins.
                        PrizeList.Text = ToolStripMenuItemFound.Text
                        tempAutoDetails.Item(2) = ToolStripMenuItemFound.Text
                    End If
                Catch
                End Try
            Next
            'Theme
            For Each ToolStripMenuItemFound In ClubRaffleMain.RaffleThemeMenu.DropDownItems
                Try
                    If ToolStripMenuItemFound.Checked = True Then
                        Theme.Text = ToolStripMenuItemFound.Text
                        tempAutoDetails.Item(3) = ToolStripMenuItemFound.Text
                    End If
                Catch ex As Exception

                End Try
            Next
            'Valid Settings?
            If ClubRaffleMain.RunRaffle.Enabled = True Then
                ' The live Raffle settings are copied only while the main form's Run Raffle item
                ' is enabled. When it is disabled, the temp lists stay empty and tempAutoTickets
                ' stays 0.
                validSettings.Text = "Valid"
                tempAutoDetails.Item(4) = "Valid"
                'Gather other settings for temp save
                For i As Integer = 0 To My.Settings.raffleSettings.Count - 1
                    ' The live raffleSettings, ticket sequences and ticket count are appended to
                    ' the temp lists that were just cleared. The slot therefore receives an
                    ' item-for-item copy, but only once Save is pressed.
                    tempAutoSettings.Add(My.Settings.raffleSettings.Item(i))
                Next
                For i As Integer = 0 To My.Settings.raffleTicketSeqs.Count - 1
                    tempAutoTicketSeqs.Add(My.Settings.raffleTicketSeqs.Item(i))
                Next
                tempAutoTickets = My.Settings.raffleTickets
            End If
            ' This is computed after the copy. For example, a disabled Run Raffle leaves
            ' tempAutoTickets at 0, so the label shows "Invalid".
            TotTickets.Text = IIf(tempAutoTickets > 1, tempAutoTickets.ToString, "Invalid")
        ElseIf strDrawType = "autoRev1" Or strDrawType = "autoRev2" Or strDrawType = "autoRev3" Then
            'Prizes
            For Each ToolStripMenuItemFound In ClubRaffleMain.ReverseRafflePrizesMenu.DropDownItems
                Try
                    If ToolStripMenuItemFound.Checked = True Then
                        PrizeList.Text = ToolStripMenuItemFound.Text
                        tempAutoDetails.Item(2) = ToolStripMenuItemFound.Text
                    End If
                Catch
                End Try
            Next
            'Theme
            For Each ToolStripMenuItemFound In ClubRaffleMain.ReverseRaffleThemeMenu.DropDownItems
                Try
                    If ToolStripMenuItemFound.Checked = True Then
                        Theme.Text = ToolStripMenuItemFound.Text
                        tempAutoDetails.Item(3) = ToolStripMenuItemFound.Text
                    End If
                Catch ex As Exception

                End Try
            Next
            'Valid Settings?
            If ClubRaffleMain.RunReverseRaffle.Enabled = True Then
                ' Validity again comes only from the enabled state of the main form's Run Reverse
                ' Raffle item.
                validSettings.Text = "Valid"
                tempAutoDetails.Item(4) = "Valid"
                'Gather other settings for temp save
                For i As Integer = 0 To My.Settings.reverseSettings.Count - 1
                    tempAutoSettings.Add(My.Settings.reverseSettings.Item(i))
                Next
                ' The Reverse Raffle copy brings over four holders: settings, ticket total,
                ' sequences and extra winners.
                tempAutoTickets = My.Settings.reverseTickets
                For i As Integer = 0 To My.Settings.reverseTicketSeqs.Count - 1
                    tempAutoTicketSeqs.Add(My.Settings.reverseTicketSeqs.Item(i))
                Next
                For i As Integer = 0 To My.Settings.reverseXtraWin.Count - 1
                    tempAutoXtra.Add(My.Settings.reverseXtraWin.Item(i))
                Next
            End If
            ' The label decision reads the live reverseSettings, using the same rules as Load:
            ' index 0 selects ticket mode, otherwise the index 17 file decides. This happens
            ' whether or not the copy above took place.
            If My.Settings.reverseSettings.Count > 1 Then
                If My.Settings.reverseSettings(0) = "True" Then
                    TotTickets.Text = IIf(tempAutoTickets > 1, tempAutoTickets.ToString, "Invalid")
                Else
                    If IO.File.Exists(My.Settings.reverseSettings(17)) = True Then
                        TotTickets.Text = "Member List"
                    Else
                        TotTickets.Text = "Invalid"
                    End If
                End If
            Else
                TotTickets.Text = "Invalid"
            End If
        ElseIf strDrawType = "autoMem1" Or strDrawType = "autoMem2" Or strDrawType = "autoMem3" Then
            'Prizes
            For Each ToolStripMenuItemFound In ClubRaffleMain.MembersDrawPrizesMenu.DropDownItems
                Try
                    If ToolStripMenuItemFound.Checked = True Then
                        PrizeList.Text = ToolStripMenuItemFound.Text
                        tempAutoDetails.Item(2) = ToolStripMenuItemFound.Text
                    End If
                Catch
                End Try
            Next
            'Theme
            For Each ToolStripMenuItemFound In ClubRaffleMain.MembersDrawThemeMenu.DropDownItems
                Try
                    If ToolStripMenuItemFound.Checked = True Then
                        Theme.Text = ToolStripMenuItemFound.Text
                        tempAutoDetails.Item(3) = ToolStripMenuItemFound.Text
                    End If
                Catch ex As Exception

                End Try
            Next
            'Valid Settings?
            If ClubRaffleMain.RunMembersDraw.Enabled = True Then
                ' Validity follows the main form's Run Members Draw item.
                validSettings.Text = "Valid"
                tempAutoDetails.Item(4) = "Valid"
                'Gather other settings for temp save
                For i As Integer = 0 To My.Settings.memberSettings.Count - 1
                    tempAutoSettings.Add(My.Settings.memberSettings.Item(i))
                Next
            End If
            ' Like the Reverse case, this reads the live memberSettings rather than the temp copy,
            ' with the member file path at index 16.
            If My.Settings.memberSettings.Count > 1 Then
                If IO.File.Exists(My.Settings.memberSettings(16)) = True Then
                    TotTickets.Text = "Member List"
                Else
                    TotTickets.Text = "Invalid"
                End If
            Else
                TotTickets.Text = "Invalid"
            End If
        End If
        ' This confirmation appears after every Copy FROM, even if every field ended up "Invalid".
        MsgBox("Your settings have been copied", , "Confirmation")
    End Sub
    'Save
    Private Sub SaveTextList_Click(sender As Object, e As EventArgs) Handles SaveTextList.Click
        'Check validity and show warning if valid
        If (validSettings.Text = "Invalid" Or PrizeList.Text = "Invalid" Or Theme.Text = "Invalid" Or TotTickets.Text = "Invalid") And autoActive.Checked = True Then
            ' An active draw is never saved while any of the four labels reads "Invalid". The
            ' settings are still saved, but the active box is cleared first, so item 0 below
            ' stores False.
            MsgBox("Your current settings are Invalid, they will be saved however your Auto-Draw will be marked as Inactive", , "Warning")
            autoActive.Checked = False
        End If
        'Save FROM Form
        tempAutoDetails.Item(0) = autoActive.Checked
        tempAutoDetails.Item(1) = autoName.Text
        tempAutoDetails.Item(2) = PrizeList.Text
        tempAutoDetails.Item(3) = Theme.Text
        tempAutoDetails.Item(4) = validSettings.Text
        ' Only the hour and minute are kept. A picker value of 15:30 stores "15" in item 5 and
        ' "30" in item 6, and Load rebuilds 15:30 from them.
        tempAutoDetails.Item(5) = Hour(autoTime.Value)
        tempAutoDetails.Item(6) = Minute(autoTime.Value)
        tempAutoDetails.Item(7) = CheckMon.Checked
        tempAutoDetails.Item(8) = CheckTue.Checked
        tempAutoDetails.Item(9) = CheckWed.Checked
        tempAutoDetails.Item(10) = CheckThu.Checked
        tempAutoDetails.Item(11) = CheckFri.Checked
        tempAutoDetails.Item(12) = CheckSat.Checked
        tempAutoDetails.Item(13) = CheckSun.Checked
        'Temp save complete save, select which Draw to save
        Select Case ClubRaffleMain.autoMenuRun
            ' The slot is chosen by reading ClubRaffleMain.autoMenuRun again rather than
            ' strDrawType. Each case clears the stored slot and then appends the temp items, so
            ' the stored lists end up matching the temp lists exactly.
            Case "autoRaf1"
                My.Settings.autoRaf1Details.Clear()
                My.Settings.autoRaf1Settings.Clear()
                ' The ticket count is zeroed with the lists and then immediately replaced by
                ' tempAutoTickets, so a Copy FROM without valid settings saves 0.
                My.Settings.autoRaf1Tickets = 0
                My.Settings.autoRaf1TicketSeqs.Clear()
                For i As Integer = 0 To tempAutoDetails.Count - 1
                    My.Settings.autoRaf1Details.Add(tempAutoDetails.Item(i))
                Next
                For i As Integer = 0 To tempAutoSettings.Count - 1
                    My.Settings.autoRaf1Settings.Add(tempAutoSettings.Item(i))
                Next
                My.Settings.autoRaf1Tickets = tempAutoTickets
                For i As Integer = 0 To tempAutoTicketSeqs.Count - 1
                    My.Settings.autoRaf1TicketSeqs.Add(tempAutoTicketSeqs.Item(i))
                Next
            Case "autoRaf2"
                My.Settings.autoRaf2Details.Clear()
                My.Settings.autoRaf2Settings.Clear()
                My.Settings.autoRaf2Tickets = 0
                My.Settings.autoRaf2TicketSeqs.Clear()
                For i As Integer = 0 To tempAutoDetails.Count - 1
                    My.Settings.autoRaf2Details.Add(tempAutoDetails.Item(i))
                Next
                For i As Integer = 0 To tempAutoSettings.Count - 1
                    My.Settings.autoRaf2Settings.Add(tempAutoSettings.Item(i))
                Next
                My.Settings.autoRaf2Tickets = tempAutoTickets
                For i As Integer = 0 To tempAutoTicketSeqs.Count - 1
                    My.Settings.autoRaf2TicketSeqs.Add(tempAutoTicketSeqs.Item(i))
                Next
            Case "autoRaf3"
                My.Settings.autoRaf3Details.Clear()
                My.Settings.autoRaf3Settings.Clear()
                My.Settings.autoRaf3Tickets = 0
                My.Settings.autoRaf3TicketSeqs.Clear()
                For i As Integer = 0 To tempAutoDetails.Count - 1
                    My.Settings.autoRaf3Details.Add(tempAutoDetails.Item(i))
                Next
                For i As Integer = 0 To tempAutoSettings.Count - 1
                    My.Settings.autoRaf3Settings.Add(tempAutoSettings.Item(i))
                Next
                My.Settings.autoRaf3Tickets = tempAutoTickets
                For i As Integer = 0 To tempAutoTicketSeqs.Count - 1
                    My.Settings.autoRaf3TicketSeqs.Add(tempAutoTicketSeqs.Item(i))
                Next
            ' The Reverse Raffle slots also clear and rewrite their extra-winner list from
            ' tempAutoXtra.
            Case "autoRev1"
                My.Settings.autoRev1Details.Clear()
                My.Settings.autoRev1Settings.Clear()
                My.Settings.autoRev1Tickets = 0
                My.Settings.autoRev1TicketSeqs.Clear()
                My.Settings.autoRev1Xtra.Clear()
                For i As Integer = 0 To tempAutoDetails.Count - 1
                    My.Settings.autoRev1Details.Add(tempAutoDetails.Item(i))
                Next
                For i As Integer = 0 To tempAutoSettings.Count - 1
                    My.Settings.autoRev1Settings.Add(tempAutoSettings.Item(i))
                Next
                My.Settings.autoRev1Tickets = tempAutoTickets
                For i As Integer = 0 To tempAutoTicketSeqs.Count - 1
                    My.Settings.autoRev1TicketSeqs.Add(tempAutoTicketSeqs.Item(i))
                Next
                For i As Integer = 0 To tempAutoXtra.Count - 1
                    My.Settings.autoRev1Xtra.Add(tempAutoXtra.Item(i))
                Next
            Case "autoRev2"
                My.Settings.autoRev2Details.Clear()
                My.Settings.autoRev2Settings.Clear()
                My.Settings.autoRev2Tickets = 0
                My.Settings.autoRev2TicketSeqs.Clear()
                My.Settings.autoRev2Xtra.Clear()
                For i As Integer = 0 To tempAutoDetails.Count - 1
                    My.Settings.autoRev2Details.Add(tempAutoDetails.Item(i))
                Next
                For i As Integer = 0 To tempAutoSettings.Count - 1
                    My.Settings.autoRev2Settings.Add(tempAutoSettings.Item(i))
                Next
                My.Settings.autoRev2Tickets = tempAutoTickets
                For i As Integer = 0 To tempAutoTicketSeqs.Count - 1
                    My.Settings.autoRev2TicketSeqs.Add(tempAutoTicketSeqs.Item(i))
                Next
                For i As Integer = 0 To tempAutoXtra.Count - 1
                    My.Settings.autoRev2Xtra.Add(tempAutoXtra.Item(i))
                Next
            Case "autoRev3"
                My.Settings.autoRev3Details.Clear()
                My.Settings.autoRev3Settings.Clear()
                My.Settings.autoRev3Tickets = 0
                My.Settings.autoRev3TicketSeqs.Clear()
                My.Settings.autoRev3Xtra.Clear()
                For i As Integer = 0 To tempAutoDetails.Count - 1
                    My.Settings.autoRev3Details.Add(tempAutoDetails.Item(i))
                Next
                For i As Integer = 0 To tempAutoSettings.Count - 1
                    My.Settings.autoRev3Settings.Add(tempAutoSettings.Item(i))
                Next
                My.Settings.autoRev3Tickets = tempAutoTickets
                For i As Integer = 0 To tempAutoTicketSeqs.Count - 1
                    My.Settings.autoRev3TicketSeqs.Add(tempAutoTicketSeqs.Item(i))
                Next
                For i As Integer = 0 To tempAutoXtra.Count - 1
                    My.Settings.autoRev3Xtra.Add(tempAutoXtra.Item(i))
                Next
            ' The Members Draw slots rewrite only the details and settings lists, since this draw
            ' type has no ticket fields.
            Case "autoMem1"
                My.Settings.autoMem1Details.Clear()
                My.Settings.autoMem1Settings.Clear()
                For i As Integer = 0 To tempAutoDetails.Count - 1
                    My.Settings.autoMem1Details.Add(tempAutoDetails.Item(i))
                Next
                For i As Integer = 0 To tempAutoSettings.Count - 1
                    My.Settings.autoMem1Settings.Add(tempAutoSettings.Item(i))
                Next
            Case "autoMem2"
                My.Settings.autoMem2Details.Clear()
                My.Settings.autoMem2Settings.Clear()
                For i As Integer = 0 To tempAutoDetails.Count - 1
                    My.Settings.autoMem2Details.Add(tempAutoDetails.Item(i))
                Next
                For i As Integer = 0 To tempAutoSettings.Count - 1
                    My.Settings.autoMem2Settings.Add(tempAutoSettings.Item(i))
                Next
            Case "autoMem3"
                My.Settings.autoMem3Details.Clear()
                My.Settings.autoMem3Settings.Clear()
                For i As Integer = 0 To tempAutoDetails.Count - 1
                    My.Settings.autoMem3Details.Add(tempAutoDetails.Item(i))
                Next
                For i As Integer = 0 To tempAutoSettings.Count - 1
                    My.Settings.autoMem3Settings.Add(tempAutoSettings.Item(i))
                Next
        End Select
        ' This persists every application setting, including the slot just rewritten, so it
        ' reloads on the next Load.
        My.Settings.Save()

        ' The form closes straight after saving, so Save also acts as OK.
        Me.Dispose()
    End Sub
    'Copy TO Active Settings
    Private Sub copyToBTN_Click(sender As Object, e As EventArgs) Handles copyToBTN.Click
        'We have saved the last used draw type to strDrawType on load, this means we will know which settings to save too,

        'Raffle First
        If strDrawType = "autoRaf1" Or strDrawType = "autoRaf2" Or strDrawType = "autoRaf3" Then
            'Reset MySettings
            My.Settings.raffleSettings.Clear()
            ' The live settings of the matching draw type are wiped before the temp values are
            ' written. A slot with empty temp lists therefore leaves the live draw with empty
            ' lists and 0 tickets.
            My.Settings.raffleTickets = 0
            My.Settings.raffleTicketSeqs.Clear()
            ' The remembered prize and theme selections are cleared. They stay Nothing if no menu
            ' item's text matches the slot's stored names.
            My.Settings.rafflePrizeChecked = Nothing
            My.Settings.raffleThemeChecked = Nothing
            'Prizes
            For Each ToolStripMenuItemFound In ClubRaffleMain.RafflePrizesMenu.DropDownItems
                Try
                    ' Matching is by exact display text against details item 2. A slot holding
                    ' "Invalid", or a list that was renamed, matches nothing, so every item ends
                    ' up unchecked.
                    If ToolStripMenuItemFound.Text = tempAutoDetails(2) Then
                        ToolStripMenuItemFound.Checked = True
                        ToolStripMenuItemFound.Image = My.Resources.tick
                        ' The menu item's Name, not its Text, is recorded as the live selection.
                        My.Settings.rafflePrizeChecked = ToolStripMenuItemFound.Name
                    Else
                        ' Every non-matching item is unchecked and loses its tick image, so at
                        ' most one prize list is marked.
                        ToolStripMenuItemFound.Checked = False
                        ToolStripMenuItemFound.Image = Nothing
                    End If
                Catch
                End Try
            Next
            'Theme
            For Each ToolStripMenuItemFound In ClubRaffleMain.RaffleThemeMenu.DropDownItems
                Try
                    ' The theme menu is synchronised the same way from details item 3.
                    If ToolStripMenuItemFound.Text = tempAutoDetails(3) Then
                        ToolStripMenuItemFound.Checked = True
                        ToolStripMenuItemFound.Image = My.Resources.tick
                        My.Settings.raffleThemeChecked = ToolStripMenuItemFound.Name
                    Else
                        ToolStripMenuItemFound.Checked = False
                        ToolStripMenuItemFound.Image = Nothing
                    End If
                Catch ex As Exception

                End Try
            Next
            'Valid Settings?
            If tempAutoDetails(4) = "Valid" Then
                ' The Run item is enabled only when the slot's stored validity is exactly "Valid".
                ' Anything else disables it.
                ClubRaffleMain.RunRaffle.Enabled = True
            Else
                ClubRaffleMain.RunRaffle.Enabled = False
            End If
            'Gather other settings for save
            For i As Integer = 0 To tempAutoSettings.Count - 1
                ' The slot's settings, ticket count and sequences replace the live Raffle values
                ' that were cleared above.
                My.Settings.raffleSettings.Add(tempAutoSettings.Item(i))
            Next
            My.Settings.raffleTickets = tempAutoTickets
            For i As Integer = 0 To tempAutoTicketSeqs.Count - 1
                My.Settings.raffleTicketSeqs.Add(tempAutoTicketSeqs.Item(i))
            Next
        ElseIf strDrawType = "autoRev1" Or strDrawType = "autoRev2" Or strDrawType = "autoRev3" Then
            'Reset MySettings
            My.Settings.reverseSettings.Clear()
            My.Settings.reverseTickets = 0
            My.Settings.reverseTicketSeqs.Clear()
            ' Reverse Raffle also clears and then refills the live extra-winner list from
            ' tempAutoXtra.
            My.Settings.reverseXtraWin.Clear()
            My.Settings.reversePrizeChecked = Nothing
            My.Settings.reverseThemeChecked = Nothing
            'Prizes
            For Each ToolStripMenuItemFound In ClubRaffleMain.ReverseRafflePrizesMenu.DropDownItems
                Try
                    If ToolStripMenuItemFound.Text = tempAutoDetails(2) Then
                        ToolStripMenuItemFound.Checked = True
                        ToolStripMenuItemFound.Image = My.Resources.tick
                        My.Settings.reversePrizeChecked = ToolStripMenuItemFound.Name
                    Else
                        ToolStripMenuItemFound.Checked = False
                        ToolStripMenuItemFound.Image = Nothing
                    End If
                Catch
                End Try
            Next
            'Theme
            For Each ToolStripMenuItemFound In ClubRaffleMain.ReverseRaffleThemeMenu.DropDownItems
                Try
                    If ToolStripMenuItemFound.Text = tempAutoDetails(3) Then
                        ToolStripMenuItemFound.Checked = True
                        ToolStripMenuItemFound.Image = My.Resources.tick
                        My.Settings.reverseThemeChecked = ToolStripMenuItemFound.Name
                    Else
                        ToolStripMenuItemFound.Checked = False
                        ToolStripMenuItemFound.Image = Nothing
                    End If
                Catch ex As Exception

                End Try
            Next
            'Valid Settings?
            If tempAutoDetails(4) = "Valid" Then
                ' The slot's validity sets the Run Reverse Raffle item the same way.
                ClubRaffleMain.RunReverseRaffle.Enabled = True
            Else
                ClubRaffleMain.RunReverseRaffle.Enabled = False
            End If
            'Gather other settings for save
            For i As Integer = 0 To tempAutoSettings.Count - 1
                My.Settings.reverseSettings.Add(tempAutoSettings.Item(i))
            Next
            My.Settings.reverseTickets = tempAutoTickets
            For i As Integer = 0 To tempAutoTicketSeqs.Count - 1
                My.Settings.reverseTicketSeqs.Add(tempAutoTicketSeqs.Item(i))
            Next
            For i As Integer = 0 To tempAutoXtra.Count - 1
                My.Settings.reverseXtraWin.Add(tempAutoXtra.Item(i))
            Next
        ElseIf strDrawType = "autoMem1" Or strDrawType = "autoMem2" Or strDrawType = "autoMem3" Then
            'Reset MySettings
            My.Settings.memberSettings.Clear()
            ' Members Draw clears only its settings and the remembered selections, since it stores
            ' no ticket data.
            My.Settings.memberPrizeChecked = Nothing
            My.Settings.memberThemeChecked = Nothing
            'Prizes
            For Each ToolStripMenuItemFound In ClubRaffleMain.MembersDrawPrizesMenu.DropDownItems
                Try
                    If ToolStripMenuItemFound.Text = tempAutoDetails(2) Then
                        ToolStripMenuItemFound.Checked = True
                        ToolStripMenuItemFound.Image = My.Resources.tick
                        My.Settings.memberPrizeChecked = ToolStripMenuItemFound.Name
                    Else
                        ToolStripMenuItemFound.Checked = False
                        ToolStripMenuItemFound.Image = Nothing
                    End If
                Catch
                End Try
            Next
            'Theme
            For Each ToolStripMenuItemFound In ClubRaffleMain.MembersDrawThemeMenu.DropDownItems
                Try
                    If ToolStripMenuItemFound.Text = tempAutoDetails(3) Then
                        ToolStripMenuItemFound.Checked = True
                        ToolStripMenuItemFound.Image = My.Resources.tick
                        My.Settings.memberThemeChecked = ToolStripMenuItemFound.Name
                    Else
                        ToolStripMenuItemFound.Checked = False
                        ToolStripMenuItemFound.Image = Nothing
                    End If
                Catch ex As Exception

                End Try
            Next
            'Valid Settings?
            If tempAutoDetails(4) = "Valid" Then
                ' The slot's validity sets the Run Members Draw item.
                ClubRaffleMain.RunMembersDraw.Enabled = True
            Else
                ClubRaffleMain.RunMembersDraw.Enabled = False
            End If
            'Gather other settings for save
            For i As Integer = 0 To tempAutoSettings.Count - 1
                My.Settings.memberSettings.Add(tempAutoSettings.Item(i))
            Next
        End If
        ' The live settings are persisted at once. The stored slot itself changes only through
        ' Save, so closing with Cancel still keeps this copy.
        My.Settings.Save()
        MsgBox("Your settings have been copied", , "Confirmation")
    End Sub
    'Erase All current Settings for this Draw
    Private Sub DeleteTextList_Click(sender As Object, e As EventArgs) Handles DeleteTextList.Click
        'Reset Temp Storage and Form
        autoActive.Checked = False
        ' Delete only resets the form and the temp holders. The stored slot is erased only if Save
        ' is pressed afterwards, which also stores the draw as inactive.
        autoName.Text = "Empty"
        'Prize List
        PrizeList.Text = "Invalid"
        'Total # of Tickets
        TotTickets.Text = "Invalid"
        'Theme
        Theme.Text = "Invalid"
        'Valid Prize List and Theme?
        validSettings.Text = "Invalid"
        'Run at Time? Run and theseDays of the week eg 1500 Mon & Fri
        autoTime.Value = New Date(1960, 1, 1, 0, 0, 0)
        'Set Days of the week
        CheckMon.Checked = False
        CheckTue.Checked = False
        CheckWed.Checked = False
        CheckThu.Checked = False
        CheckFri.Checked = False
        CheckSat.Checked = False
        CheckSun.Checked = False

        ' The temp lists are emptied, so a later Save or Copy TO writes empty settings and 0
        ' tickets.
        tempAutoSettings.Clear()
        tempAutoTickets = 0
        tempAutoTicketSeqs.Clear()
        tempAutoXtra.Clear()
        ' Only items 1 to 4 are reset here. Items 0 and 5 to 13 are rewritten from the cleared
        ' form controls when Save runs.
        tempAutoDetails.Item(1) = "Empty"
        tempAutoDetails.Item(2) = "Invalid"
        tempAutoDetails.Item(3) = "Invalid"
        tempAutoDetails.Item(4) = "Invalid"
    End Sub
    'Check if the List is available, if yes return the value else return "Invalid"
    Private Function checkPrizelist(ByVal selPrizeList As String) As String
        ' The function name is the return value: it starts as "Invalid" and changes only if a menu
        ' item's text equals the stored name. An unknown draw key or an empty menu therefore
        ' returns "Invalid".
        checkPrizelist = "Invalid"
        'Raffle First
        If strDrawType = "autoRaf1" Or strDrawType = "autoRaf2" Or strDrawType = "autoRaf3" Then
            'Prizes
            For Each ToolStripMenuItemFound In ClubRaffleMain.RafflePrizesMenu.DropDownItems
                Try
                    ' Items without a Text property, if any, are skipped by the empty Catch. Any
                    ' later match simply writes the same value again.
                    If ToolStripMenuItemFound.Text = selPrizeList Then
                        ' Returning the argument confirms the stored prize list still appears in
                        ' the menu. One that was removed or renamed shows as "Invalid" on Load.
                        checkPrizelist = selPrizeList
                    End If
                Catch
                End Try
            Next
        ElseIf strDrawType = "autoRev1" Or strDrawType = "autoRev2" Or strDrawType = "autoRev3" Then
            'Prizes
            For Each ToolStripMenuItemFound In ClubRaffleMain.ReverseRafflePrizesMenu.DropDownItems
                ' Reverse Raffle slots are checked against the Reverse Raffle prize menu.
                Try
                    If ToolStripMenuItemFound.Text = selPrizeList Then
                        checkPrizelist = selPrizeList
                    End If
                Catch
                End Try
            Next
        ElseIf strDrawType = "autoMem1" Or strDrawType = "autoMem2" Or strDrawType = "autoMem3" Then
            'Prizes
            For Each ToolStripMenuItemFound In ClubRaffleMain.MembersDrawPrizesMenu.DropDownItems
                ' Members Draw slots are checked against the Members Draw prize menu.
                Try
                    If ToolStripMenuItemFound.Text = selPrizeList Then
                        checkPrizelist = selPrizeList
                    End If
                Catch
                End Try
            Next
        End If
    End Function
    'Check if the Theme is available, if yes return the value else return "Invalid"
    Private Function checkThemeList(ByVal selTheme As String) As String
        ' Same approach for themes: the default is "Invalid", replaced only when an item in the
        ' matching theme menu has exactly this text.
        checkThemeList = "Invalid"
        'Raffle First
        If strDrawType = "autoRaf1" Or strDrawType = "autoRaf2" Or strDrawType = "autoRaf3" Then
            'Theme
            For Each ToolStripMenuItemFound In ClubRaffleMain.RaffleThemeMenu.DropDownItems
                Try
                    If ToolStripMenuItemFound.Text = selTheme Then
                        ' A match returns the stored theme name unchanged, so Load shows it as it
                        ' was saved.
                        checkThemeList = selTheme
                    End If
                Catch
                End Try
            Next
            'Reverse Raffle
        ElseIf strDrawType = "autoRev1" Or strDrawType = "autoRev2" Or strDrawType = "autoRev3" Then
            'Theme
            For Each ToolStripMenuItemFound In ClubRaffleMain.ReverseRaffleThemeMenu.DropDownItems
                Try
                    If ToolStripMenuItemFound.Text = selTheme Then
                        ' Reverse Raffle themes are checked against their own menu.
                        checkThemeList = selTheme
                    End If
                Catch
                End Try
            Next
        ElseIf strDrawType = "autoMem1" Or strDrawType = "autoMem2" Or strDrawType = "autoMem3" Then
            'Theme
            For Each ToolStripMenuItemFound In ClubRaffleMain.MembersDrawThemeMenu.DropDownItems
                Try
                    If ToolStripMenuItemFound.Text = selTheme Then
                        ' Members Draw themes are checked against their own menu. A draw key
                        ' outside the nine slots skips every branch and returns "Invalid".
                        checkThemeList = selTheme
                    End If
                Catch
                End Try
            Next
        End If
    End Function
End Class
