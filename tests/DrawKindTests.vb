Imports ClubRaffle.My.MyProject

Public Class DrawKindTests

    ''' <summary>Opens a settings dialog from its menu item and lets fill work on it while it is shown.</summary>
    Private Shared Sub WithDialog(item As ToolStripMenuItem, fill As Action)
        ' The timer is armed before the click because the click does not come back while the
        ' dialog is open. About 300 ms later its tick runs on the same thread, inside the dialog's
        ' message loop, while the dialog's controls exist.
        Dim t As New Timer With {.Interval = 300, .Enabled = True}
        AddHandler t.Tick, Sub()
                               ' Stopping the timer first makes fill run once, even if fill opens
                               ' a message box and the loop keeps pumping ticks.
                               t.Stop()
                               fill()
                           End Sub
        item.PerformClick()
    End Sub

    ''' <summary>
    ''' Three prizes, the Halloween theme and tickets A 1 .. A last saved through Reverse Raffle >
    ''' Settings; with pause, the draw pauses after each round and tickets can be taken off the board.
    ''' </summary>
    Private Shared Sub SetUpReverse(last As Integer, xtra As String, Optional pause As Boolean = False)
        UiThread.StartProgram()
        ' The first entry of a prize list is its name and the rest are prizes, so these four
        ' entries give three prizes: Gold, Silver and Bronze.
        UiThread.Settings.setPrizeList1.Clear()
        UiThread.Settings.setPrizeList1.AddRange({"Cups", "Gold", "Silver", "Bronze"})
        ' Clicking the menu items selects this prize list and the basic theme for the reverse
        ' draw, as a user would.
        UiThread.Main.ReversePrizeListMenu1.PerformClick()
        UiThread.Main.ReverseThemeMenuBasic1.PerformClick()
        WithDialog(UiThread.Main.ReverseRafflePropertiesMenu, Sub()
                                                                  Dim dialog = Forms.frmReverseSettings
                                                                  dialog.TicketSeqGrid.Rows.Clear()
                                                                  ' The columns are prefix, second part, first number
                                                                  ' and last number, so a last of 6 gives the tickets
                                                                  ' A 1 to A 6.
                                                                  dialog.TicketSeqGrid.Rows.Add("A", "", "1", last.ToString())
                                                                  ' xtra holds the draw numbers of intermediate
                                                                  ' prizes, with several separated by commas, as "1,
                                                                  ' 2, 3" in the refusal test.
                                                                  dialog.XtraWins.Text = xtra
                                                                  dialog.ComboBox1.SelectedItem = "75"
                                                                  ' Both check boxes follow pause, so a single True
                                                                  ' lets the draw stop after each round at the control
                                                                  ' window.
                                                                  dialog.CheckBox6.Checked = pause
                                                                  dialog.CheckBox10.Checked = pause
                                                                  dialog.SaveTextList.PerformClick()
                                                              End Sub)
        ' Two readiness flags are set by hand, so the run button accepts the setup without going
        ' through their own menus.
        UiThread.Settings.reverseReady(0) = "GoodToGo"
        UiThread.Settings.reverseReady(1) = "GoodToGo"
    End Sub

    Private Shared Function AuditLines() As String()
        ' Backslashes become forward slashes so the Windows-style log path opens where the
        ' separator is "/". The whole log is read on each call, so callers compare lengths taken
        ' before and after a draw.
        Return File.ReadAllLines(UiThread.Main.auditlog.Replace("\", "/"))
    End Function

    ''' <summary>
    ''' Members draw from a file with a duplicate name, corrected in the dialog, plus house fillers.
    ''' </summary>
    <Fact>
    Public Sub MemberDrawDrawsFromTheFileAndTheHouseFillers()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         Dim members = Path.Combine(Path.GetTempPath(), "members.txt")
                         ' The sixth name repeats the first, so the first save must stop with a
                         ' duplicate message.
                         File.WriteAllLines(members, {"Ann", "Bob", "Cat", "Dan", "Eve", "Ann"})
                         UiThread.Settings.setPrizeList1.Clear()
                         UiThread.Settings.setPrizeList1.AddRange({"Cups", "Gold", "Silver", "Bronze"})
                         WithDialog(UiThread.Main.MembersDrawPropertiesMenu, Sub()
                                                                                 Dim dialog = Forms.frmMembersSettings
                                                                                 dialog.MemberFilePath.Text = members
                                                                                 ' Setting Text raises no Leave event. OnLeave is
                                                                                 ' therefore called through reflection, so whatever
                                                                                 ' the dialog does when a user tabs out of the path
                                                                                 ' box runs here.
                                                                                 GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog.MemberFilePath, {EventArgs.Empty})
                                                                                 ' With a 50 percent filler share, 6 members get 6
                                                                                 ' fillers, half of the 12 tickets checked below, and
                                                                                 ' the fillers take the name in TextBox1.
                                                                                 dialog.NumericUpDown6.Value = 50
                                                                                 dialog.TextBox1.Text = "House"
                                                                                 dialog.SaveTextList.PerformClick()
                                                                                 ' Index 5 is the repeated Ann. Replacing it with
                                                                                 ' Fay, and writing the file to match, lets the
                                                                                 ' second save go through.
                                                                                 dialog.MemberList.Items(5) = "Fay"
                                                                                 File.WriteAllLines(members, {"Ann", "Bob", "Cat", "Dan", "Eve", "Fay"})
                                                                                 dialog.SaveTextList.PerformClick()
                                                                             End Sub)
                         ' Single demands exactly one message across both saves, so the second
                         ' save must raise none.
                         Assert.Contains("duplicate members", UiThread.Messages.Single())
                         UiThread.Main.MemberPrizeListMenu1.PerformClick()
                         UiThread.Main.MembersThemeMenuBasic1.PerformClick()
                         UiThread.Settings.memberReady(0) = "GoodToGo"
                         UiThread.Settings.memberReady(1) = "GoodToGo"
                         UiThread.Main.RunMembersDraw.PerformClick()
                         Assert.True(UiThread.Main.RaffleActive)
                         ' 6 members at a 50 percent share give 6 fillers.
                         Assert.Equal(12, UiThread.Main.listofTickets.Count)
                         Assert.True(UiThread.WaitFor(Function() Not UiThread.Main.RaffleActive, 60000))
                         Assert.Equal(3, UiThread.Settings.ActiveDrawWinners.Count)
                         ' Winner names come back in capitals, with the fillers as HOUSE, so the
                         ' check is made against upper-case names.
                         Assert.All(UiThread.Settings.ActiveDrawWinners.Cast(Of String), Sub(w) Assert.Contains(w, {"ANN", "BOB", "CAT", "DAN", "EVE", "FAY", "HOUSE"}))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ReverseRafflePutsTicketsOutAndAwardsTheIntermediatePrize()
        UiThread.Run(Sub()
                         SetUpReverse(6, "2")
                         ' Audit lines already in the log before this draw are skipped when
                         ' counting.
                         Dim before = AuditLines().Length
                         UiThread.Main.RunReverseRaffle.PerformClick()
                         Assert.True(UiThread.Main.RaffleActive)
                         Assert.True(UiThread.WaitFor(Function() Not UiThread.Main.RaffleActive, 60000))
                         ' 6 tickets and 3 prizes: draw 2 wins the intermediate prize, 3 tickets go out.
                         Assert.Equal(3, AuditLines().Skip(before).Count(Function(l) l.EndsWith("is OUT")))
                         ' Draws started in the same minute share a report, so only this draw's part is counted.
                         Dim report = File.ReadAllLines(UiThread.Main.rptFile.Replace("\", "/"))
                         Assert.Equal(3, report.Skip(Array.FindLastIndex(report, Function(l) l.StartsWith("Draw Type"))).Count(Function(l) l.StartsWith("Winner of Prize")))
                         ' reverseXtraWinUsed records each intermediate draw number that has been
                         ' spent, here only 2.
                         Assert.Equal({"2"}, UiThread.Settings.reverseXtraWinUsed.Cast(Of String))
                         ' All six board buttons end red: the winning tickets as well as those put
                         ' out.
                         Assert.Equal(6, Forms.frmBigBoard.BigBoardFlowPanel.Controls.Cast(Of Button).Count(Function(b) b.BackColor = Color.Red))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ResumedReverseDrawWithoutTheBigBoardLeavesOutTheTicketsAlreadyOut()
        UiThread.Run(Sub()
                         SetUpReverse(8, "5")
                         ' These settings stand for a reverse draw interrupted after A 1 and A 2
                         ' were recorded. ActiveDraw with type Reverse makes the next run resume
                         ' it, and the intermediate-prize collections start empty.
                         UiThread.Settings.reverseSettings(7) = "100"
                         UiThread.Settings.ActiveDraw = True
                         UiThread.Settings.ActiveDrawType = "Reverse"
                         UiThread.Settings.ActiveDrawWinners = New Specialized.StringCollection From {"A 1", "A 2"}
                         UiThread.Settings.reverseXtraPrize = New Specialized.StringCollection
                         UiThread.Settings.reverseXtraWinUsed = New Specialized.StringCollection
                         Dim before = AuditLines().Length
                         UiThread.Main.RunReverseRaffle.PerformClick()
                         ' Resuming leaves out the two recorded tickets, so 8 - 2 = 6 remain.
                         Assert.Equal(6, UiThread.Main.listofTickets.Count)
                         Assert.True(UiThread.WaitFor(Function() Not UiThread.Main.RaffleActive, 60000))
                         ' 6 tickets left and 3 prizes, one of them at draw 5: 3 more tickets go out.
                         Dim out = AuditLines().Skip(before).Where(Function(l) l.EndsWith("is OUT")).ToList()
                         Assert.Equal(3, out.Count)
                         ' Neither recorded ticket is put out a second time.
                         Assert.DoesNotContain(out, Function(l) l.EndsWith(" A 1, is OUT") Or l.EndsWith(" A 2, is OUT"))
                     End Sub)
    End Sub

    ''' <summary>
    ''' Each refused start adds one message and starts nothing, so four bad setups give the four
    ''' messages checked in order.
    ''' </summary>
    <Fact>
    Public Sub DrawsThatCanNotRunAreRefusedWithOneMessage()
        UiThread.Run(Sub()
                         ' With 3 tickets, an intermediate prize at draw 3 is refused, because the
                         ' draw number must be below the number of entries.
                         SetUpReverse(3, "3")
                         UiThread.Main.RunReverseRaffle.PerformClick()
                         ' Three intermediate draws against three prizes are refused as well.
                         SetUpReverse(8, "1, 2, 3")
                         UiThread.Main.RunReverseRaffle.PerformClick()
                         Assert.Contains("Intermediate prize to be drawn (3) greater than or equal to the total number of entries(3)", UiThread.Messages(0))
                         Assert.Contains("Intermediate prize/s to be drawn (3) greater than the available prizes", UiThread.Messages(1))

                         UiThread.Main.MembersThemeMenuBasic1.PerformClick()
                         UiThread.Settings.memberReady(0) = "GoodToGo"
                         UiThread.Settings.memberReady(1) = "GoodToGo"
                         UiThread.Settings.memberReady(2) = "GoodToGo"
                         ' memberSettings(16) holds the member file path; this file is never
                         ' written, so the draw is refused for a missing file.
                         UiThread.Settings.memberSettings(16) = Path.Combine(Path.GetTempPath(), "no-such-members.txt")
                         UiThread.Main.RunMembersDraw.PerformClick()
                         ' Three members with a 50 percent filler share are still fewer than five members.
                         UiThread.Settings.memberSettings(16) = Path.Combine(Path.GetTempPath(), "three-members.txt")
                         File.WriteAllLines(UiThread.Settings.memberSettings(16), {"Ann", "Bob", "Cat"})
                         ' memberSettings(14) is the filler share in percent.
                         UiThread.Settings.memberSettings(14) = "50"
                         UiThread.Main.RunMembersDraw.PerformClick()
                         ' Exactly four messages: two from the reverse refusals and two from the
                         ' members refusals.
                         Assert.Equal(4, UiThread.Messages.Count)
                         Assert.Contains("member file does not exist", UiThread.Messages(2))
                         Assert.Contains("less than 5 members", UiThread.Messages(3))
                         Assert.False(UiThread.Main.RaffleActive)
                     End Sub)
    End Sub

    ''' <summary>
    ''' With pause on, each round stops at the control window and Button1 carries the draw on. The
    ''' board is edited at one pause, in a round whose prize has already been given.
    ''' </summary>
    <Fact>
    Public Sub GoAfterBoardEditsInAFinishedPrizeRoundDoesNotGiveThePrizeAgain()
        UiThread.Run(Sub()
                         SetUpReverse(10, "3", pause:=True)
                         UiThread.Main.RunReverseRaffle.PerformClick()
                         ' And, not AndAlso, so RaffleActive is read even after WaitFor times out.
                         ' A timeout returns False and ends the loop, and so does a finished draw.
                         Do While UiThread.WaitFor(Function() Forms.frmControl.Visible Or Not UiThread.Main.RaffleActive, 60000) And UiThread.Main.RaffleActive
                             ' The edit happens at the pause where one intermediate draw has been
                             ' used and three entries are recorded.
                             If UiThread.Settings.reverseXtraWinUsed.Count = 1 And UiThread.Settings.ActiveDrawWinners.Count = 3 Then
                                 ' Clicking a black board button takes that ticket off the board.
                                 Forms.frmBigBoard.BigBoardFlowPanel.Controls.Cast(Of Button).First(Function(b) b.BackColor = Color.Black).PerformClick()
                             End If
                             Forms.frmControl.Button1.PerformClick()
                         Loop
                         Dim report = File.ReadAllLines(UiThread.Main.rptFile.Replace("\", "/"))
                         ' Substring(0, 17) keeps "Winner of Prize " and the one-digit prize
                         ' number, 16 + 1 characters, and drops the winner name.
                         Dim prizes = report.Skip(Array.FindLastIndex(report, Function(l) l.StartsWith("Draw Type"))).Where(Function(l) l.StartsWith("Winner of Prize")).Select(Function(l) l.Substring(0, 17))
                         ' Each prize appears once, in the order 3, 2, 1, so the board edit did
                         ' not bring back a prize already awarded.
                         Assert.Equal({"Winner of Prize 3", "Winner of Prize 2", "Winner of Prize 1"}, prizes)
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheNextDrawAfterAReverseDrawGetsBackTheRoomOfTheBigBoard()
        UiThread.Run(Sub()
                         RaffleTests.PrepareRaffle({"A", "", "1", "3"}, 1)
                         UiThread.Main.RunRaffle.PerformClick()
                         ' This is the animation window size during a normal raffle, before any
                         ' reverse draw has run.
                         Dim area = Forms.frmAnnimation.Size
                         Assert.True(UiThread.WaitFor(Function() Not UiThread.Main.RaffleActive, 60000))
                         SetUpReverse(6, "2")
                         UiThread.Main.RunReverseRaffle.PerformClick()
                         ' The reverse draw's animation is narrower, leaving room for the big
                         ' board.
                         Assert.True(Forms.frmAnnimation.Width < area.Width)
                         Assert.True(UiThread.WaitFor(Function() Not UiThread.Main.RaffleActive, 60000))
                         RaffleTests.PrepareRaffle({"A", "", "1", "3"}, 1)
                         UiThread.Main.RunRaffle.PerformClick()
                         ' The next normal raffle restores the recorded size.
                         Assert.Equal(area, Forms.frmAnnimation.Size)
                         Assert.True(UiThread.WaitFor(Function() Not UiThread.Main.RaffleActive, 60000))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScheduledReverseDrawStartsFromTheTimerWithItsIntermediatePrizes()
        UiThread.Run(Sub()
                         SetUpReverse(4, "2")
                         ' Waiting 4 seconds when the minute is nearly over keeps the time saved
                         ' from Now and the tick forced below in the same minute.
                         If Now.Second >= 57 Then UiThread.Pump(4000)
                         WithDialog(UiThread.Main.autoRev1Menu, Sub()
                                                                    Dim dialog = Forms.frmAutoSchedule
                                                                    dialog.copyFromBTN.PerformClick()
                                                                    dialog.autoActive.Checked = True
                                                                    dialog.autoTime.Value = Now
                                                                    ' Only the box for today's weekday ends checked, so
                                                                    ' the schedule is due today.
                                                                    dialog.CheckMon.Checked = Now.DayOfWeek = DayOfWeek.Monday
                                                                    dialog.CheckTue.Checked = Now.DayOfWeek = DayOfWeek.Tuesday
                                                                    dialog.CheckWed.Checked = Now.DayOfWeek = DayOfWeek.Wednesday
                                                                    dialog.CheckThu.Checked = Now.DayOfWeek = DayOfWeek.Thursday
                                                                    dialog.CheckFri.Checked = Now.DayOfWeek = DayOfWeek.Friday
                                                                    dialog.CheckSat.Checked = Now.DayOfWeek = DayOfWeek.Saturday
                                                                    dialog.CheckSun.Checked = Now.DayOfWeek = DayOfWeek.Sunday
                                                                    dialog.SaveTextList.PerformClick()
                                                                End Sub)
                         ' The intermediate prize draw is overwritten, so the check for "2" after
                         ' the tick can only pass if starting from the schedule sets it again.
                         UiThread.Settings.reverseXtraWin(1) = "0"
                         ' Calling OnTick through reflection fires the schedule timer at once
                         ' instead of waiting for its interval.
                         GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(UiThread.Main.autoScheduleTimer, {EventArgs.Empty})
                         Assert.True(UiThread.Main.RaffleActive)
                         Assert.Equal("2", UiThread.Settings.reverseXtraWin(1))
                         Assert.True(UiThread.WaitFor(Function() Not UiThread.Main.RaffleActive, 60000))
                         Assert.Equal({"2"}, UiThread.Settings.reverseXtraWinUsed.Cast(Of String))
                     End Sub)
    End Sub

End Class
