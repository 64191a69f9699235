Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Threading
Imports System.Globalization
Imports System.Windows
Imports System.Windows.Forms

Partial Public Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

#Region "Auto-Scheduled Raffle Tasks"
    Private Sub checkAutoSchedule(sender As Object, e As EventArgs) _
        Handles autoScheduleTimer.Tick

        ' This runs at the start of every tick, so the 60-second interval set after a draw lasts
        ' for only one tick. With 50-second ticks one minute can be checked twice, for example at
        ' 12:00:05 and 12:00:55. After a draw starts at 12:00:05, the next check falls at
        ' 12:01:05, outside the scheduled minute.
        autoScheduleTimer.Interval = 50000 'run the auto-schedule check every 50 seconds (must be less than sixty or checks may be missed)

        Dim autoRafDrawCheck As Boolean = False 'reset the variable as false
        Dim autoRaffleCheck As Boolean = False
        Dim autoRafDrawNumber As Integer = 0
        Dim autoPrize As String = "Invalid"
        Dim autoTheme As String = "Invalid"
        Dim autoFunction As String = "Invalid"

        ' Each schedule is a string array. Index 0 is "True" when enabled, 2 holds the prize menu
        ' text, 3 the theme menu text, 5 and 6 the hour and minute, and 7 to 13 hold one "True"
        ' flag per day from Monday to Sunday.
        If My.Settings.autoRaf1Details(0) = "True" Then 'check if auto-schedule is enabled
            ' The hour is compared on the 24-hour clock, so index 5 must be 0 to 23 and index 6
            ' must be 0 to 59. A non-numeric value makes Convert.ToInt16 throw inside the tick
            ' handler, and the later schedules are then not checked.
            If DateTime.Now.Hour = Convert.ToInt16(My.Settings.autoRaf1Details(5)) Then 'check if the hour is correct
                If DateTime.Now.Minute = Convert.ToInt16(My.Settings.autoRaf1Details(6)) Then 'check if the minute is correct
                    'Now check if the day of the week is correct:
                    If (My.Settings.autoRaf1Details(7) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or (My.Settings.autoRaf1Details(8) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or ' works out the day of the week; the culture is specified so the day name is in English on Windows machines using a different language such as Welsh
                        (My.Settings.autoRaf1Details(9) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or (My.Settings.autoRaf1Details(10) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                        (My.Settings.autoRaf1Details(11) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or (My.Settings.autoRaf1Details(12) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                        (My.Settings.autoRaf1Details(13) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        'Turns out it's a good time to run a draw, so check which draw should be run:
                        autoRafDrawNumber = 1
                        ' autoRafDrawNumber only records which of the three slots matched, and
                        ' autoFunction records the kind of draw. Both are needed below to pick the
                        ' source settings.
                        autoFunction = "Raffle"
                        autoPrize = My.Settings.autoRaf1Details(2) 'assign the prize to variable
                        autoTheme = My.Settings.autoRaf1Details(3)
                        autoRaffleCheck = True
                    End If
                End If
            End If
        End If

        If My.Settings.autoRaf2Details(0) = "True" Then 'check if auto-schedule is enabled
            If DateTime.Now.Hour = Convert.ToInt16(My.Settings.autoRaf2Details(5)) Then 'check if the hour is correct
                If DateTime.Now.Minute = Convert.ToInt16(My.Settings.autoRaf2Details(6)) Then 'check if the minute is correct
                    'Now check if the day of the week is correct:
                    If (My.Settings.autoRaf2Details(7) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or (My.Settings.autoRaf2Details(8) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or ' works out the day of the week; the culture is specified so the day name is in English on Windows machines using a different language such as Welsh
                        (My.Settings.autoRaf2Details(9) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or (My.Settings.autoRaf2Details(10) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                        (My.Settings.autoRaf2Details(11) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or (My.Settings.autoRaf2Details(12) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                        (My.Settings.autoRaf2Details(13) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        'Turns out it's a good time to run a draw, so check which draw should be run:
                        autoRafDrawNumber = 2
                        autoFunction = "Raffle"
                        autoPrize = My.Settings.autoRaf2Details(2) 'assign the prize to variable
                        autoTheme = My.Settings.autoRaf2Details(3)
                        autoRaffleCheck = True
                    End If
                End If
            End If
        End If

        If My.Settings.autoRaf3Details(0) = "True" Then 'check if auto-schedule is enabled
            If DateTime.Now.Hour = Convert.ToInt16(My.Settings.autoRaf3Details(5)) Then 'check if the hour is correct
                If DateTime.Now.Minute = Convert.ToInt16(My.Settings.autoRaf3Details(6)) Then 'check if the minute is correct
                    'Now check if the day of the week is correct:
                    If (My.Settings.autoRaf3Details(7) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or (My.Settings.autoRaf3Details(8) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or ' works out the day of the week; the culture is specified so the day name is in English on Windows machines using a different language such as Welsh
                        (My.Settings.autoRaf3Details(9) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or (My.Settings.autoRaf3Details(10) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                        (My.Settings.autoRaf3Details(11) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or (My.Settings.autoRaf3Details(12) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                        (My.Settings.autoRaf3Details(13) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        'Turns out it's a good time to run a draw, so check which draw should be run:
                        autoRafDrawNumber = 3
                        autoFunction = "Raffle"
                        autoPrize = My.Settings.autoRaf3Details(2) 'assign the prize to variable
                        autoTheme = My.Settings.autoRaf3Details(3)
                        autoRaffleCheck = True
                    End If
                End If
            End If
        End If

        If My.Settings.autoRev1Details(0) = "True" Then 'check if auto-schedule is enabled
            If DateTime.Now.Hour = Convert.ToInt16(My.Settings.autoRev1Details(5)) Then 'check if the hour is correct
                If DateTime.Now.Minute = Convert.ToInt16(My.Settings.autoRev1Details(6)) Then 'check if the minute is correct
                    'Now check if the day of the week is correct:
                    If (My.Settings.autoRev1Details(7) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or (My.Settings.autoRev1Details(8) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or ' works out the day of the week; the culture is specified so the day name is in English on Windows machines using a different language such as Welsh
                        (My.Settings.autoRev1Details(9) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or (My.Settings.autoRev1Details(10) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                        (My.Settings.autoRev1Details(11) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or (My.Settings.autoRev1Details(12) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                        (My.Settings.autoRev1Details(13) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        'Turns out it's a good time to run a draw, so check which draw should be run:
                        autoRafDrawNumber = 1
                        autoFunction = "Reverse"
                        autoPrize = My.Settings.autoRev1Details(2) 'assign the prize to variable
                        autoTheme = My.Settings.autoRev1Details(3)
                        autoRaffleCheck = True
                    End If
                End If
            End If
        End If

        If My.Settings.autoRev2Details(0) = "True" Then 'check if auto-schedule is enabled
            If DateTime.Now.Hour = Convert.ToInt16(My.Settings.autoRev2Details(5)) Then 'check if the hour is correct
                If DateTime.Now.Minute = Convert.ToInt16(My.Settings.autoRev2Details(6)) Then 'check if the minute is correct
                    'Now check if the day of the week is correct:
                    If (My.Settings.autoRev2Details(7) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or (My.Settings.autoRev2Details(8) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or ' works out the day of the week; the culture is specified so the day name is in English on Windows machines using a different language such as Welsh
                        (My.Settings.autoRev2Details(9) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or (My.Settings.autoRev2Details(10) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                        (My.Settings.autoRev2Details(11) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or (My.Settings.autoRev2Details(12) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                        (My.Settings.autoRev2Details(13) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        'Turns out it's a good time to run a draw, so check which draw should be run:
                        autoRafDrawNumber = 2
                        autoFunction = "Reverse"
                        autoPrize = My.Settings.autoRev2Details(2) 'assign the prize to variable
                        autoTheme = My.Settings.autoRev2Details(3)
                        autoRaffleCheck = True
                    End If
                End If
            End If
        End If

        If My.Settings.autoRev3Details(0) = "True" Then 'check if auto-schedule is enabled
            If DateTime.Now.Hour = Convert.ToInt16(My.Settings.autoRev3Details(5)) Then 'check if the hour is correct
                If DateTime.Now.Minute = Convert.ToInt16(My.Settings.autoRev3Details(6)) Then 'check if the minute is correct
                    'Now check if the day of the week is correct:
                    If (My.Settings.autoRev3Details(7) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or (My.Settings.autoRev3Details(8) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or ' works out the day of the week; the culture is specified so the day name is in English on Windows machines using a different language such as Welsh
                        (My.Settings.autoRev3Details(9) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or (My.Settings.autoRev3Details(10) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                        (My.Settings.autoRev3Details(11) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or (My.Settings.autoRev3Details(12) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                        (My.Settings.autoRev3Details(13) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        'Turns out it's a good time to run a draw, so check which draw should be run:
                        autoRafDrawNumber = 3
                        autoFunction = "Reverse"
                        autoPrize = My.Settings.autoRev3Details(2) 'assign the prize to variable
                        autoTheme = My.Settings.autoRev3Details(3)
                        autoRaffleCheck = True
                    End If
                End If
            End If
        End If

        If My.Settings.autoMem1Details(0) = "True" Then 'check if auto-schedule is enabled
            If DateTime.Now.Hour = Convert.ToInt16(My.Settings.autoMem1Details(5)) Then 'check if the hour is correct
                If DateTime.Now.Minute = Convert.ToInt16(My.Settings.autoMem1Details(6)) Then 'check if the minute is correct
                    'Now check if the day of the week is correct:
                    If (My.Settings.autoMem1Details(7) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or (My.Settings.autoMem1Details(8) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or ' works out the day of the week; the culture is specified so the day name is in English on Windows machines using a different language such as Welsh
                        (My.Settings.autoMem1Details(9) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or (My.Settings.autoMem1Details(10) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                        (My.Settings.autoMem1Details(11) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or (My.Settings.autoMem1Details(12) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                        (My.Settings.autoMem1Details(13) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        'Turns out it's a good time to run a draw, so check which draw should be run:
                        autoRafDrawNumber = 1
                        autoFunction = "Members"
                        autoPrize = My.Settings.autoMem1Details(2) 'assign the prize to variable
                        autoTheme = My.Settings.autoMem1Details(3)
                        autoRaffleCheck = True
                    End If
                End If
            End If
        End If

        If My.Settings.autoMem2Details(0) = "True" Then 'check if auto-schedule is enabled
            If DateTime.Now.Hour = Convert.ToInt16(My.Settings.autoMem2Details(5)) Then 'check if the hour is correct
                If DateTime.Now.Minute = Convert.ToInt16(My.Settings.autoMem2Details(6)) Then 'check if the minute is correct
                    'Now check if the day of the week is correct:
                    If (My.Settings.autoMem2Details(7) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or (My.Settings.autoMem2Details(8) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or ' works out the day of the week; the culture is specified so the day name is in English on Windows machines using a different language such as Welsh
                        (My.Settings.autoMem2Details(9) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or (My.Settings.autoMem2Details(10) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                        (My.Settings.autoMem2Details(11) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or (My.Settings.autoMem2Details(12) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                        (My.Settings.autoMem2Details(13) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        'Turns out it's a good time to run a draw, so check which draw should be run:
                        autoRafDrawNumber = 2
                        autoFunction = "Members"
                        autoPrize = My.Settings.autoMem2Details(2) 'assign the prize to variable
                        autoTheme = My.Settings.autoMem2Details(3)
                        autoRaffleCheck = True
                    End If
                End If
            End If
        End If

        If My.Settings.autoMem3Details(0) = "True" Then 'check if auto-schedule is enabled
            If DateTime.Now.Hour = Convert.ToInt16(My.Settings.autoMem3Details(5)) Then 'check if the hour is correct
                If DateTime.Now.Minute = Convert.ToInt16(My.Settings.autoMem3Details(6)) Then 'check if the minute is correct
                    'Now check if the day of the week is correct:
                    If (My.Settings.autoMem3Details(7) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or (My.Settings.autoMem3Details(8) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or ' works out the day of the week; the culture is specified so the day name is in English on Windows machines using a different language such as Welsh
                        (My.Settings.autoMem3Details(9) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or (My.Settings.autoMem3Details(10) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                        (My.Settings.autoMem3Details(11) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or (My.Settings.autoMem3Details(12) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                        (My.Settings.autoMem3Details(13) = "True" And Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        'Turns out it's a good time to run a draw, so check which draw should be run:
                        autoRafDrawNumber = 3
                        autoFunction = "Members"
                        autoPrize = My.Settings.autoMem3Details(2) 'assign the prize to variable
                        autoTheme = My.Settings.autoMem3Details(3)
                        autoRaffleCheck = True
                    End If
                End If
            End If
        End If

        ' All nine schedules are tested on every tick, and each match overwrites the one before
        ' it. When several fall in the same minute only the last one listed runs: members draw 3
        ' beats members draw 1, any members draw beats any reverse draw, and any reverse draw
        ' beats any raffle. Only one draw is ever started per tick.
        If autoRaffleCheck = True And autoFunction = "Raffle" Then 'if an autostart check is true then run the draw
            ' The previous draw's settings are cleared and saved before the prize is validated.
            ' When the invalid-prize warning is shown, the earlier raffle setup has already been
            ' replaced.
            My.Settings.raffleSettings.Clear() 'clear the collection of raffle settings from the previous draw
            My.Settings.raffleTickets = 0
            My.Settings.raffleTicketSeqs.Clear()
            My.Settings.rafflePrizeChecked = Nothing
            My.Settings.raffleThemeChecked = Nothing
            'Next, check which prizes have been checked and apply them to the raffle:
            For Each prizeCheckItem In RafflePrizesMenu.DropDownItems
                ' Access is late-bound. An item without Checked or Image, such as a
                ' separator, throws here, and the empty Catch skips it so the rest of the menu is
                ' still updated.
                Try
                    ' The scheduled prize is found by comparing its stored text with each menu
                    ' item's Text. A prize renamed after the schedule was saved finds no match,
                    ' and the draw is refused with the warning below. Every matching item is
                    ' ticked, but only the Name of the last match is saved.
                    If prizeCheckItem.Text = autoPrize Then
                        prizeCheckItem.Checked = True
                        prizeCheckItem.Image = My.Resources.tick
                        My.Settings.rafflePrizeChecked = prizeCheckItem.Name
                        autoRafDrawCheck = True
                    Else
                        prizeCheckItem.Checked = False
                        prizeCheckItem.Image = Nothing
                    End If
                Catch
                End Try
            Next
            'Next, check which theme has been checked:
            For Each themeCheckItem In RaffleThemeMenu.DropDownItems
                Try
                    If themeCheckItem.Text = autoTheme Then
                        themeCheckItem.Checked = True
                        themeCheckItem.Image = My.Resources.tick
                        My.Settings.raffleThemeChecked = themeCheckItem.Name
                    Else
                        themeCheckItem.Checked = False
                        themeCheckItem.Image = Nothing
                    End If
                Catch ex As Exception
                End Try
            Next
            'Next, transfer the draw settings in to raffleSettings collection:
            If autoRafDrawNumber = 1 Then
                ' Items are copied one by one into the cleared raffleSettings collection, so the
                ' schedule's own list is left as stored for its next run.
                For i = 0 To My.Settings.autoRaf1Settings.Count - 1
                    My.Settings.raffleSettings.Add(My.Settings.autoRaf1Settings(i))
                Next
                ' The ticket count and ticket sequences come from the same slot as the settings,
                ' so the raffle runs with the tickets saved for that schedule.
                My.Settings.raffleTickets = My.Settings.autoRaf1Tickets
                For t = 0 To My.Settings.autoRaf1TicketSeqs.Count - 1
                    My.Settings.raffleTicketSeqs.Add(My.Settings.autoRaf1TicketSeqs(t))
                Next
            ElseIf autoRafDrawNumber = 2 Then
                For i = 0 To My.Settings.autoRaf2Settings.Count - 1
                    My.Settings.raffleSettings.Add(My.Settings.autoRaf2Settings(i))
                Next
                My.Settings.raffleTickets = My.Settings.autoRaf2Tickets
                For t = 0 To My.Settings.autoRaf2TicketSeqs.Count - 1
                    My.Settings.raffleTicketSeqs.Add(My.Settings.autoRaf2TicketSeqs(t))
                Next
            ElseIf autoRafDrawNumber = 3 Then
                For i = 0 To My.Settings.autoRaf3Settings.Count - 1
                    My.Settings.raffleSettings.Add(My.Settings.autoRaf3Settings(i))
                Next
                My.Settings.raffleTickets = My.Settings.autoRaf3Tickets
                For t = 0 To My.Settings.autoRaf3TicketSeqs.Count - 1
                    My.Settings.raffleTicketSeqs.Add(My.Settings.autoRaf3TicketSeqs(t))
                Next
            End If
            ' The selection is persisted before the draw starts. It is also persisted when the
            ' prize turns out to be invalid.
            My.Settings.Save()
            ' The members and reverse branches apply the same single 60-second wait, so a match at
            ' 12:00:05 is not seen again at 12:00:55.
            autoScheduleTimer.Interval = 60000 'from now on check the schedule every minute so the same draw is not started twice within one minute
            'Now set the raffle draw to run:
            If autoRafDrawCheck = True Then 'if this is true then the prize selected is valid
                ' PerformClick does nothing on a disabled item, so the item is enabled first. An
                ' earlier invalid schedule may have left it disabled further down.
                RunRaffle.Enabled = True
                ' A minimized form is maximized so the draw appears on screen.
                If Me.WindowState = FormWindowState.Minimized Then
                    Me.WindowState = FormWindowState.Maximized
                End If
                ' The screen saver form is disposed so it does not cover the draw.
                If frmScreenSaver.Visible = True Then
                    frmScreenSaver.Dispose()
                End If
                RunRaffle.PerformClick()
            Else
                ' Disabling the run item stops the draw from being started by hand with no prize
                ' selected.
                RunRaffle.Enabled = False
                MsgBox("Club Raffle is unable to run the scheduled Raffle Draw, the prize list is invalid", MsgBoxStyle.OkOnly, "Auto Schedule Critical Error")
            End If
        ElseIf autoRaffleCheck = True And autoFunction = "Reverse" Then 'run a Reverse Draw
            ' As in the raffle branch, these settings are wiped and saved before the prize is
            ' checked.
            My.Settings.reverseSettings.Clear() 'clear the collection of raffle settings from the previous draw
            My.Settings.reverseTickets = 0
            My.Settings.reverseTicketSeqs.Clear()
            My.Settings.reverseXtraWin.Clear()
            My.Settings.reversePrizeChecked = Nothing
            My.Settings.reverseThemeChecked = Nothing
            'Next, check which prizes have been checked and apply them to the raffle:
            For Each prizeCheckItem In ReverseRafflePrizesMenu.DropDownItems
                ' Late-bound access; items that lack Checked or Image throw here and are skipped
                ' by the empty Catch.
                Try
                    ' Only an exact text match with the stored prize makes the draw valid. Every
                    ' matching item is ticked, but only the last match's Name is stored.
                    If prizeCheckItem.Text = autoPrize Then
                        prizeCheckItem.Checked = True
                        prizeCheckItem.Image = My.Resources.tick
                        My.Settings.reversePrizeChecked = prizeCheckItem.Name
                        autoRafDrawCheck = True
                    Else
                        prizeCheckItem.Checked = False
                        prizeCheckItem.Image = Nothing
                    End If
                Catch
                End Try
            Next
            'Next, check which theme has been checked:
            For Each themeCheckItem In ReverseRaffleThemeMenu.DropDownItems
                Try
                    ' An unmatched theme leaves reverseThemeChecked as Nothing without stopping
                    ' the draw.
                    If themeCheckItem.Text = autoTheme Then
                        themeCheckItem.Checked = True
                        themeCheckItem.Image = My.Resources.tick
                        My.Settings.reverseThemeChecked = themeCheckItem.Name
                    Else
                        themeCheckItem.Checked = False
                        themeCheckItem.Image = Nothing
                    End If
                Catch ex As Exception
                End Try
            Next
            'Next, transfer the draw settings in to reverseSettings collection:
            If autoRafDrawNumber = 1 Then
                ' The chosen slot's settings are copied into the cleared collection, leaving the
                ' schedule's stored list unchanged.
                For i = 0 To My.Settings.autoRev1Settings.Count - 1
                    My.Settings.reverseSettings.Add(My.Settings.autoRev1Settings(i))
                Next
                ' Tickets and ticket sequences are taken from the same reverse slot as the
                ' settings.
                My.Settings.reverseTickets = My.Settings.autoRev1Tickets
                For t = 0 To My.Settings.autoRev1TicketSeqs.Count - 1
                    My.Settings.reverseTicketSeqs.Add(My.Settings.autoRev1TicketSeqs(t))
                Next
                For t = 0 To My.Settings.autoRev1Xtra.Count - 1
                    My.Settings.reverseXtraWin.Add(My.Settings.autoRev1Xtra(t))
                Next
            ElseIf autoRafDrawNumber = 2 Then
                For i = 0 To My.Settings.autoRev2Settings.Count - 1
                    My.Settings.reverseSettings.Add(My.Settings.autoRev2Settings(i))
                Next
                My.Settings.reverseTickets = My.Settings.autoRev2Tickets
                For t = 0 To My.Settings.autoRev2TicketSeqs.Count - 1
                    My.Settings.reverseTicketSeqs.Add(My.Settings.autoRev2TicketSeqs(t))
                Next
                For t = 0 To My.Settings.autoRev2Xtra.Count - 1
                    My.Settings.reverseXtraWin.Add(My.Settings.autoRev2Xtra(t))
                Next
            ElseIf autoRafDrawNumber = 3 Then
                For i = 0 To My.Settings.autoRev3Settings.Count - 1
                    My.Settings.reverseSettings.Add(My.Settings.autoRev3Settings(i))
                Next
                My.Settings.reverseTickets = My.Settings.autoRev3Tickets
                For t = 0 To My.Settings.autoRev3TicketSeqs.Count - 1
                    My.Settings.reverseTicketSeqs.Add(My.Settings.autoRev3TicketSeqs(t))
                Next
                For t = 0 To My.Settings.autoRev3Xtra.Count - 1
                    My.Settings.reverseXtraWin.Add(My.Settings.autoRev3Xtra(t))
                Next
            End If
            My.Settings.Save()
            autoScheduleTimer.Interval = 60000 'from now on check the schedule every minute so the same draw is not started twice within one minute
            'Now set the reverse raffle draw to run:
            If autoRafDrawCheck = True Then 'if this is true then the prize selected is valid
                ' The item must be enabled, or PerformClick below has no effect.
                RunReverseRaffle.Enabled = True
                If Me.WindowState = FormWindowState.Minimized Then
                    Me.WindowState = FormWindowState.Maximized
                End If
                If frmScreenSaver.Visible = True Then
                    ' The screen saver is removed so the reverse draw is visible.
                    frmScreenSaver.Dispose()
                End If
                RunReverseRaffle.PerformClick()
            Else
                ' Disabled so the invalid setup cannot be started by hand.
                RunReverseRaffle.Enabled = False
                MsgBox("Club Raffle is unable to run the scheduled Reverse Raffle Draw, the prize list is invalid", MsgBoxStyle.OkOnly, "Auto Schedule Critical Error")
            End If
        ElseIf autoRaffleCheck = True And autoFunction = "Members" Then
            ' A members draw has no ticket count or ticket sequences, so only its settings and its
            ' prize and theme selections are reset.
            My.Settings.memberSettings.Clear() 'clear members draw settings ready to hold new settings
            My.Settings.memberPrizeChecked = Nothing
            My.Settings.memberThemeChecked = Nothing
            ' The next sections find the prize details of the selected draw and copies its details to the main members draw settings list, and the appropriate theme:
            'Start with the prize details:
            For Each prizeCheckItem In MembersDrawPrizesMenu.DropDownItems
                ' Late-bound access; items that lack Checked or Image throw here and are skipped
                ' by the empty Catch.
                Try
                    ' The members draw runs only if a menu item's text equals the stored prize
                    ' text.
                    If prizeCheckItem.Text = autoPrize Then
                        prizeCheckItem.Checked = True
                        prizeCheckItem.Image = My.Resources.tick
                        My.Settings.memberPrizeChecked = prizeCheckItem.Name
                        autoRafDrawCheck = True
                    Else
                        prizeCheckItem.Checked = False
                        prizeCheckItem.Image = Nothing
                    End If
                Catch
                End Try
            Next
            'Next, check which theme has been checked:
            For Each themeCheckItem In MembersDrawThemeMenu.DropDownItems
                Try
                    ' An unmatched theme leaves memberThemeChecked as Nothing and does not stop
                    ' the draw.
                    If themeCheckItem.Text = autoTheme Then
                        themeCheckItem.Checked = True
                        themeCheckItem.Image = My.Resources.tick
                        My.Settings.memberThemeChecked = themeCheckItem.Name
                    Else
                        themeCheckItem.Checked = False
                        themeCheckItem.Image = Nothing
                    End If
                Catch ex As Exception
                End Try
            Next
            'Next, transfer the draw settings in to memberSettings collection:
            If autoRafDrawNumber = 1 Then
                For i = 0 To My.Settings.autoMem1Settings.Count - 1 ' copy the details of the chosen auto draw to the main members draw settings list
                    My.Settings.memberSettings.Add(My.Settings.autoMem1Settings(i))
                Next
            ElseIf autoRafDrawNumber = 2 Then
                For i = 0 To My.Settings.autoMem2Settings.Count - 1
                    My.Settings.memberSettings.Add(My.Settings.autoMem2Settings(i))
                Next
            ElseIf autoRafDrawNumber = 3 Then
                For i = 0 To My.Settings.autoMem3Settings.Count - 1
                    My.Settings.memberSettings.Add(My.Settings.autoMem3Settings(i))
                Next
            End If
            My.Settings.Save()
            ' This interval applies to the next tick only; the next tick resets it to 50 seconds.
            autoScheduleTimer.Interval = 60000 'from now on check the schedule every minute so the same draw is not started twice within one minute
            'Now set the members draw to run:
            If autoRafDrawCheck = True Then 'if this is true then the prize selected is valid
                ' The item must be enabled, or PerformClick below does nothing.
                RunMembersDraw.Enabled = True
                If Me.WindowState = FormWindowState.Minimized Then
                    Me.WindowState = FormWindowState.Maximized
                End If
                If frmScreenSaver.Visible = True Then
                    ' The screen saver is removed so the members draw is visible.
                    frmScreenSaver.Dispose()
                End If
                RunMembersDraw.PerformClick()
            Else
                ' Disabled so the members draw cannot be started by hand without a valid prize.
                RunMembersDraw.Enabled = False
                MsgBox("Club Raffle is unable to run the scheduled Members Draw, the prize list is invalid", MsgBoxStyle.OkOnly, "Auto Schedule Critical Error")
            End If
        End If
    End Sub

#End Region


End Class
