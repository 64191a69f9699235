' Runs the main form's menu and timer events for a members draw: opening settings dialogs, picking
' a theme, and starting and winding down a draw. RunMembersDraw_Click checks three readiness
' flags, reads member names into listofTickets, pads them with filler entries, copies the chosen
' prize list into listofPrizes and validates the counts. It then sets up the display windows and
' frame timing, writes an audit log and a report, shows the countdown and saves the draw as
' active. The form-level fields it sets (minAfterDraw, minAfterDrawWait, scrnSaverAfterDraw,
' scrnSaverAfterDrawWait) are read later by ResetAnnimation_Tick, which arms the one-shot MinTimer
' and ScreenSaver timers.
Imports System.IO
Imports System.Windows
Imports System.Windows.Forms

Partial Public Class ClubRaffleMain
    Inherits Form

    ''' <summary>
    ''' Only changes the window state, so MinTimer_Tick can call it with any sender.
    ''' </summary>
    Private Sub minToTaskBar(sender As Object, e As EventArgs) Handles MinimiseToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub MinTimer_Tick(sender As Object, e As EventArgs) Handles MinTimer.Tick
        ' The timer is switched off before acting so that it fires once; left enabled, it would
        ' minimise the window again on every interval.
        MinTimer.Enabled = False
        minToTaskBar(sender, New EventArgs)
    End Sub

    Private Sub ScreenSaverSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ScreenSaverSettingsToolStripMenuItem.Click
        frmScreenSaverSettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the settings dialog closes; if the winners window is open, it is
    ''' then turned off and on through its menu items so that it is shown again after the settings
    ''' may have changed.
    ''' </summary>
    Private Sub openWinnerSettings(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        frmWinnerSettings.ShowDialog()
        If frmWinners.Visible Then
            WinnersTurnOff.PerformClick()
            WinnersTurnOn.PerformClick()
        End If

    End Sub

    Private Sub ActivateNowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActivateNowToolStripMenuItem.Click
        frmScreenSaver.ShowDialog()
    End Sub

    Private Sub ScreenSaver_Tick(sender As Object, e As EventArgs) Handles ScreenSaver.Tick
        ' Disabled first so that it fires once, the same as MinTimer; the dialog call blocks until
        ' the screen saver closes.
        ScreenSaver.Enabled = False
        frmScreenSaver.ShowDialog()
    End Sub
    Private Sub openMembersSettings(sender As Object, e As EventArgs) Handles MembersDrawPropertiesMenu.Click
        frmMembersSettings.ShowDialog()
    End Sub

    Private Sub openReverseSettings(sender As Object, e As EventArgs) Handles ReverseRafflePropertiesMenu.Click
        frmReverseSettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' One-shot; disposes the animation form and shows it again as an MDI child of this form,
    ''' removes the winner display, restores the menus, then arms the timers configured when the
    ''' draw began.
    ''' </summary>
    Private Sub ResetAnnimation_Tick(sender As Object, e As EventArgs) Handles ResetAnnimation.Tick
        ResetAnnimation.Enabled = False
        frmAnnimation.Dispose()
        frmAnnimation.MdiParent = Me
        frmAnnimation.Show()
        frmWinnerDisplay.Dispose()
        UnLockMenuOpen(sender, New EventArgs)
        MainMenuHide(sender, New EventArgs)
        If minAfterDraw = True Then
            ' minAfterDrawWait is already in milliseconds, converted from seconds when the draw
            ' started.
            MinTimer.Interval = minAfterDrawWait
            MinTimer.Enabled = True
        End If
        If scrnSaverAfterDraw = True Then
            ' A wait of 0 seconds (the settings allow it) opens the saver straight away; a timer
            ' interval must be at least 1.
            ScreenSaver.Interval = Math.Max(scrnSaverAfterDrawWait, 1)
            ScreenSaver.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clears the check and tick image from every ToolStripMenuItem in the theme drop-down
    ''' (separators fail the TypeOf test), marks the clicked item, saves its Name to settings, and
    ''' reopens both drop-downs so the menu stays open after the click.
    ''' </summary>
    Private Sub MembersThemeMenu_Click(sender As Object, e As EventArgs) Handles MembersThemeMenuBasic1.Click, MembersThemeMenuBasic2.Click
        For Each oToolStripMenuItem In MembersDrawThemeMenu.DropDownItems
            If TypeOf oToolStripMenuItem Is ToolStripMenuItem Then
                oToolStripMenuItem.Checked = False
                oToolStripMenuItem.Image = Nothing
            End If
        Next oToolStripMenuItem
        ' sender is typed Object, so Checked, Image and Name are resolved late-bound; the handler
        ' is wired only to theme menu items.
        sender.Checked = True
        sender.Image = My.Resources.tick
        My.Settings.memberThemeChecked = sender.Name()
        MembersDrawMenu.ShowDropDown()
        MembersDrawThemeMenu.ShowDropDown()
    End Sub
    Private Sub RunMembersDraw_Click(sender As Object, e As EventArgs) Handles RunMembersDraw.Click
        ' Cleared by any failed check below; later steps test it instead of returning early.
        Dim draw As Boolean = True
        ' And evaluates all three flags; the Else branch reports each flag that equals "No".
        If My.Settings.memberReady(0) = "GoodToGo" And My.Settings.memberReady(1) = "GoodToGo" And My.Settings.memberReady(2) = "GoodToGo" Then
            annimationOFF = False
            countdowntxt = "Getting things ready ..."
            countdownsecs = 0
            If frmBigBoard.Visible Then closeBigBoards()
            frmCountdown.Show()
            Randomize()
            listofPrizes.Clear()
            listofTickets.Clear()
            ' memberSettings indexes: 7 hands control to the operator, 9 and 10 minimise after the
            ' draw (seconds), and 1 and 2 start the screen saver after the draw (seconds). Waits
            ' are multiplied to milliseconds, so 5 becomes 5000.
            useControl = My.Settings.memberSettings(7)
            minAfterDraw = My.Settings.memberSettings(9)
            minAfterDrawWait = My.Settings.memberSettings(10) * 1000
            scrnSaverAfterDraw = My.Settings.memberSettings(1)
            scrnSaverAfterDrawWait = My.Settings.memberSettings(2) * 1000
            Dim memberfilename As String = My.Settings.memberSettings(16)
            Dim extras As Integer = 0
            Dim extraName As String
            Dim line As String = ""
            ' Blank lines are skipped and names are uppercased; a name listed twice gets two
            ' tickets. A missing file clears draw, but the prize list is still loaded below.
            If System.IO.File.Exists(memberfilename) = True Then
                Dim reader As StreamReader = New System.IO.StreamReader(memberfilename)
                Do While reader.Peek <> -1
                    line = reader.ReadLine()
                    If line <> "" Then
                        listofTickets.Add(line.ToUpper)
                    End If
                Loop
                reader.Close()
            Else
                frmCountdown.Dispose()
                MsgBox("The member file does not exist, please select a new file or repair the file specified.", , "Member File Error")
                draw = False
            End If
            ' memberSettings(14) is a percentage; the filler count makes that share of the final
            ' total. With 90 tickets and 10: Int(90 / 90 * 100 - 90) = 10 fillers, so 10 of 100
            ' tickets. Int rounds down. From here on, extras holds the filler count, not the
            ' percentage.
            extras = Convert.ToInt32(My.Settings.memberSettings(14))
            extraName = My.Settings.memberSettings(15)
            If extras > 0 Then
                extras = Int((listofTickets.Count / (100 - extras)) * 100 - listofTickets.Count)
                If extraName = "" Then extraName = "Out Of Bounds"
                For index = 1 To extras
                    line = extraName
                    listofTickets.Add(line.ToUpper)
                Next
            End If
            ' Copies the selected prize list; a name matching no case leaves listofPrizes empty.
            Select Case My.Settings.memberPrizeChecked
                Case "MemberPrizeListMenu1"
                    For intLoopIndex = 0 To My.Settings.setPrizeList1.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList1(intLoopIndex))
                    Next
                Case "MemberPrizeListMenu2"
                    For intLoopIndex = 0 To My.Settings.setPrizeList2.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList2(intLoopIndex))
                    Next
                Case "MemberPrizeListMenu3"
                    For intLoopIndex = 0 To My.Settings.setPrizeList3.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList3(intLoopIndex))
                    Next
                Case "MemberPrizeListMenu4"
                    For intLoopIndex = 0 To My.Settings.setPrizeList4.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList4(intLoopIndex))
                    Next
                Case "MemberPrizeListMenu5"
                    For intLoopIndex = 0 To My.Settings.setPrizeList5.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList5(intLoopIndex))
                    Next
                Case "MemberPrizeListMenu6"
                    For intLoopIndex = 0 To My.Settings.setPrizeList6.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList6(intLoopIndex))
                    Next
                Case "MemberPrizeListMenu7"
                    For intLoopIndex = 0 To My.Settings.setPrizeList7.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList7(intLoopIndex))
                    Next
                Case "MemberPrizeListMenu8"
                    For intLoopIndex = 0 To My.Settings.setPrizeList8.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList8(intLoopIndex))
                    Next
                Case "MemberPrizeListMenu9"
                    For intLoopIndex = 0 To My.Settings.setPrizeList9.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList9(intLoopIndex))
                    Next
                Case "MemberPrizeListMenu10"
                    For intLoopIndex = 0 To My.Settings.setPrizeList10.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList10(intLoopIndex))
                    Next
            End Select
            ' Element 0 is not counted as a prize, and both logs list from index 1; an empty list
            ' gives -1.
            availPrizes = listofPrizes.Count - 1
            ' Filler entries count as tickets against the prizes, but not toward the five members.
            If listofTickets.Count < availPrizes And draw = True Then
                frmCountdown.Dispose()
                MsgBox("You have more prizes(" & availPrizes & ") than tickets(" & listofTickets.Count & ") in the draw. Club Raffle can not continue.", MsgBoxStyle.OkCancel, "Error")
                draw = False
            ElseIf listofTickets.Count - extras < 5 And draw = True Then
                frmCountdown.Dispose()
                MsgBox("You have less than 5 members specified in your member file. Club Raffle can not continue.", MsgBoxStyle.OkCancel, "Error")
                draw = False
            End If
            If draw = True Then
                UnLockMenuOpen(sender, New EventArgs)
                MainMenuHide(sender, New EventArgs)
                If frmWinners.Visible Then WinnersTurnOff_Click(sender, New EventArgs)
                If My.Settings.memberSettings(4) = "True" Then WinnersTurnOn_Click(sender, New EventArgs)
                ' memberSettings(5) sets the order: False starts PrizeOnOffer at 0 with step +1;
                ' True starts one past the last prize with step -1, so with 5 prizes it starts at
                ' 6.
                If Not CBool(My.Settings.memberSettings(5)) Then
                    PrizeDirection = 1
                    PrizeOnOffer = 0
                Else
                    PrizeDirection = -1
                    PrizeOnOffer = availPrizes + 1
                End If
                If frmWinners.Visible Then frmWinners.LoadPrizes(availPrizes)
                ' Banner and sponsor panel are toggled through their menu items only when their
                ' visibility differs from the setting, so a window already in the right state is
                ' left alone.
                If My.Settings.memberSettings(0) = "True" Then
                    If Not frmBanner.Visible Then BannerTurnOn.PerformClick()
                Else
                    If frmBanner.Visible Then BannerTurnOff.PerformClick()
                End If
                If My.Settings.memberSettings(3) = "True" Then
                    If Not frmImagePanel.Visible Then SponsorPanelTurnOn.PerformClick()
                Else
                    If frmImagePanel.Visible Then SponsorPanelTurnOff.PerformClick()
                End If
                ' Counts the frames of the checked theme as consecutive files 1.png, 2.png and so
                ' on, stopping at the first gap; with 1 to 12 and 14 present, the count is 12.
                AnnimationPics = 0
                AnnimationTheme = ""
                Dim fileexists As Boolean = True
                For Each oToolStripMenuItem In MembersDrawThemeMenu.DropDownItems
                    If TypeOf oToolStripMenuItem Is ToolStripMenuItem Then
                        If oToolStripMenuItem.Checked Then
                            AnnimationTheme = oToolStripMenuItem.Text

                            ' Only the DIY theme reads its frames from a user path; the others
                            ' come from the Themes folder beside the executable.
                            If AnnimationTheme = "DIY Theme" Then
                                localDirectory = My.Settings.ThemeDIYPath & "\"
                            Else
                                localDirectory = My.Application.Info.DirectoryPath & "\Themes\" & AnnimationTheme & "\"
                            End If
                            Dim index As Integer = 1
                            Do While fileexists = True
                                If My.Computer.FileSystem.FileExists(localDirectory & index.ToString & ".png") Then
                                    AnnimationPics += 1
                                    index += 1
                                Else
                                    fileexists = False
                                End If
                            Loop
                        End If
                    End If
                Next oToolStripMenuItem

                ' Each theme's frame rate is in frames per second; Int(1000 / rate) gives
                ' milliseconds per frame, so a rate of 12 gives 83. A theme not listed falls back
                ' to 200 ms.
                Select Case AnnimationTheme
                    Case "Aussie Rules"
                        frameMilliseconds = Int(1000 / My.Settings.ThemeAUSRate)
                    Case "Baseball"
                        frameMilliseconds = Int(1000 / My.Settings.ThemeBASRate)
                    Case "Bowls"
                        frameMilliseconds = Int(1000 / My.Settings.ThemeBOWRate)
                    Case "Golf"
                        frameMilliseconds = Int(1000 / My.Settings.ThemeGOLRate)
                    Case "Halloween"
                        frameMilliseconds = Int(1000 / My.Settings.ThemeHALRate)
                    Case "Jazz"
                        frameMilliseconds = Int(1000 / My.Settings.ThemeJAZRate)
                    Case "Rainbow"
                        frameMilliseconds = Int(1000 / My.Settings.ThemeRAIRate)
                    Case "Sci-Fi"
                        frameMilliseconds = Int(1000 / My.Settings.ThemeSCIRate)
                    Case "DIY Theme"
                        frameMilliseconds = Int(1000 / My.Settings.ThemeDIYRate)
                    Case "Christmas"
                        frameMilliseconds = Int(1000 / My.Settings.ThemeCHRRate)
                    Case Else
                        frameMilliseconds = 200
                End Select

                ' When the operator controls the draw, a fixed 1000 ms is used; otherwise
                ' memberSettings(8) seconds are converted to milliseconds.
                If useControl = True Then
                    annimationMilliseconds = 1000
                Else
                    annimationMilliseconds = Convert.ToInt32(My.Settings.memberSettings(8)) * 1000
                End If
                ' At least one frame file is needed; otherwise the countdown is closed and a theme
                ' error is shown.
                If AnnimationPics > 0 And AnnimationTheme <> "" Then
                    loadAnnimationSequence(AnnimationTheme, ".png")
                    useSounds = My.Settings.memberSettings(13)
                    useSpeech = My.Settings.memberSettings(12)
                    'restart draw if coming back from a reset app
                    If My.Settings.ActiveDraw = True Then
                        ' Restores the interrupted member draw; a new draw instead clears the
                        ' winners saved by the previous draw.
                        drawRecovery("Member")
                        countdowntxt = "Members Draw re-Starting In..."
                    Else
                        countdowntxt = "Members Draw Starting In..."
                        My.Settings.ActiveDrawWinners.Clear()
                    End If
                    'end of restart
                    Try
                        ' Appends to the audit log; any exception is swallowed so that logging
                        ' cannot stop the draw.
                        Dim objWriter As New System.IO.StreamWriter(auditlog, True)
                        objWriter.WriteLine(Now() & " :" & countdowntxt)
                        objWriter.WriteLine("Members File Name: " & memberfilename)
                        objWriter.WriteLine("Tickets in draw: " & listofTickets.Count)
                        objWriter.WriteLine("This includes : " & extras & " " & extraName & " entries.")
                        objWriter.WriteLine("Prizes in draw: " & availPrizes)
                        For index = 1 To listofPrizes.Count - 1
                            objWriter.WriteLine("Prize " & index & ":" & listofPrizes(index))
                        Next
                        objWriter.Close()
                    Catch ex As Exception
                    End Try

                    Try
                        ' The report name is stamped to the minute in 12-hour time with AM/PM, and
                        ' the writer appends, so two draws started in the same minute share one
                        ' file.
                        rptFile = appstorage + "\Club Raffle\Reports\" + "Mem " + Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt") + ".rpt"
                        If Not System.IO.Directory.Exists(appstorage + "\Club Raffle\Reports") Then
                            System.IO.Directory.CreateDirectory(appstorage + "\Club Raffle\Reports")
                        End If

                        Dim objWriter As New System.IO.StreamWriter(rptFile, True)
                        objWriter.WriteLine("Draw Type: Member Draw")
                        objWriter.WriteLine("Start: " + Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt"))
                        objWriter.WriteLine("Version: " + Application.ProductVersion)
                        objWriter.WriteLine("Tickets: " & listofTickets.Count)
                        objWriter.WriteLine("This includes : " & extras & " " & extraName & " entries.")
                        objWriter.WriteLine("Member File : " & memberfilename)

                        For index = 1 To listofPrizes.Count - 1
                            objWriter.WriteLine("Prize " & index & ": " & listofPrizes(index))
                        Next
                        objWriter.Close()
                    Catch ex As Exception
                    End Try
                    ' The countdown form is disposed and shown again so that it runs with the new
                    ' text and memberSettings(6) seconds; enabling Timer1 starts the count.
                    countdownsecs = Convert.ToInt32(My.Settings.memberSettings(6))
                    frmCountdown.Dispose()
                    frmCountdown.Show()
                    frmCountdown.Timer1.Enabled = True
                    RaffleActive = True
                    ' Stops the automatic schedule from starting another draw while this one runs.
                    autoScheduleTimer.Enabled = False
                    'record that a draw has started
                    My.Settings.ActiveDraw = True
                    My.Settings.ActiveDrawType = "Member"
                    ' Saved at once so that ActiveDraw survives an application restart and sends
                    ' the next run through drawRecovery.
                    My.Settings.Save()

                    ' Starts the banner and image panel timers only for the windows left open
                    ' above.
                    If frmBanner.Visible Then frmBanner.BannerTimer.Enabled = True
                    If frmImagePanel.Visible Then frmImagePanel.ResetImages.Enabled = True
                Else
                    frmCountdown.Dispose()
                    MsgBox("Invalid Theme Selected, there are no image files to use.", , "Critical Theme Error")
                End If
            End If
        Else
            If My.Settings.memberReady(0) = "No" Then MsgBox("Unable to proceed with the draw, you must select a valid Prize List.", , "Critical Error")
            If My.Settings.memberReady(1) = "No" Then MsgBox("Unable to proceed with the draw, you must select a Theme.", , "Critical Error")
            If My.Settings.memberReady(2) = "No" Then MsgBox("Unable to proceed with the draw, please check you have entered your draw settings correctly.", , "Critical Error")
        End If
    End Sub

    Private Sub openAdvertisingSettings(sender As Object, e As EventArgs) Handles SponsorProperties.Click
        ' Same pattern as the winner settings: after the dialog closes, an open sponsor panel is
        ' turned off and on through its menu items.
        frmSponsorSettings.ShowDialog()
        If frmImagePanel.Visible Then
            SponsorPanelTurnOff.PerformClick()
            SponsorPanelTurnOn.PerformClick()
        End If


    End Sub
End Class
