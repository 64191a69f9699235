''' <summary>
''' Raffle draw tests build saved settings directly with PrepareRaffle, start a draw from the
''' RunRaffle menu item, and read the winners from the report through RunToTheEnd. Tests that draw
''' call PrepareRaffle first, because it starts the program and writes the prize list, ticket
''' sequences, readiness flags and theme frames that the draw reads. The tests cover distinct
''' winners, multiple wins, a redraw, a resumed draw, reloading theme frames, a prize list named
''' Empty, and refusing a reversed ticket sequence.
''' </summary>
Public Class RaffleTests

    ''' <summary>
    ''' Saved raffle settings as Raffle > Settings, the prize list and the theme menu leave them,
    ''' with a DIY theme of two blank frames: no countdown, one second between winners.
    ''' </summary>
    Friend Shared Sub PrepareRaffle(seqs As String(), prizes As Integer, Optional multipleWins As String = "False", Optional pause As String = "False")
        UiThread.StartProgram()
        Dim s = UiThread.Settings
        ' The first entry names the list, so "Night" followed by prizes 1 to N gives N prizes.
        s.setPrizeList1 = New Specialized.StringCollection From {"Night"}
        For p = 1 To prizes : s.setPrizeList1.Add("Prize " & p) : Next
        s.rafflePrizeChecked = "RafflePrizeListMenu1"
        s.raffleThemeChecked = "RaffleThemeDIY"
        s.raffleReady = New Specialized.StringCollection From {"GoodToGo", "GoodToGo", "GoodToGo"}
        ' pause sits at index 7 and multipleWins at index 11 of the fourteen raffle settings; the
        ' other entries hold fixed test values.
        s.raffleSettings = New Specialized.StringCollection From {"False", "False", "0", "False", "False", "False", "0", pause, "1", "False", "2", multipleWins, "False", "False"}
        ' The first entry is the number of sequences, at four cells each: eight cells of prefix,
        ' second part, first number and last number give "2".
        s.raffleTicketSeqs = New Specialized.StringCollection From {CStr(seqs.Length \ 4)}
        s.raffleTicketSeqs.AddRange(seqs)
        ' The theme folder is made under the temp folder, and frames 0.png to 2.png, each 8 by 8,
        ' are written into it.
        s.ThemeDIYPath = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "raffle-theme")).FullName
        For f = 0 To 2
            Using frame As New Drawing.Bitmap(8, 8) : frame.Save(Path.Combine(s.ThemeDIYPath, f & ".png"), Drawing.Imaging.ImageFormat.Png) : End Using
        Next
        s.ThemeDIYRate = 25
        ' Only the DIY item of the theme menu ends checked; items that are not menu items, such as
        ' separators, are skipped by the type test.
        For Each item As ToolStripItem In UiThread.Main.RaffleThemeMenu.DropDownItems
            If TypeOf item Is ToolStripMenuItem Then CType(item, ToolStripMenuItem).Checked = item.Name = "RaffleThemeDIY"
        Next
        ' A short reset interval lets RunToTheEnd see the reset finish soon after the draw.
        UiThread.Main.ResetAnnimation.Interval = 100
    End Sub

    Private Shared Function RunToTheEnd() As List(Of String)
        ' A draw counts as over when RaffleActive is False and the reset timer has stopped, within
        ' 20 s.
        Assert.True(UiThread.WaitFor(Function() Not UiThread.Main.RaffleActive AndAlso Not UiThread.Main.ResetAnnimation.Enabled, 20000))
        Dim report = File.ReadAllLines(UiThread.Main.rptFile.Replace("\", "/")).ToList()
        ' Winners are read from the last "Draw Type: Raffle" line onward, since several draws can
        ' write to one report. If there is no such line, LastIndexOf gives -1 and Skip keeps every
        ' line.
        Return report.Skip(report.LastIndexOf("Draw Type: Raffle")).Where(Function(l) l.StartsWith("Winner of Prize")).ToList()
    End Function

    <Fact>
    Public Sub RunRaffleDrawsEachPrizeToADifferentTicketIntoTheReport()
        UiThread.Run(Sub()
                         ' Two sequences give five tickets: A 1 to A 3, and B X:7 to B X:8.
                         PrepareRaffle({"A", "", "1", "3", "B", "X", "7", "8"}, 3)
                         UiThread.Main.RunRaffle.PerformClick()
                         Dim winners = RunToTheEnd()
                         Dim tickets = {"A 1", "A 2", "A 3", "B X:7", "B X:8"}
                         Assert.Equal(3, winners.Count)
                         For p = 1 To 3
                             ' Prizes are reported in the order 1, 2, 3.
                             Assert.StartsWith("Winner of Prize " & p & " won by ", winners(p - 1))
                         Next
                         Dim names = winners.Select(Function(w) w.Substring(w.IndexOf(" won by ") + 8)).ToList()
                         Assert.Equal(3, names.Distinct().Count())
                         Assert.All(names, Sub(n) Assert.Contains(n, tickets))
                         ' Each winner leaves the ticket list, so 5 - 3 = 2 remain.
                         Assert.Equal(2, UiThread.Main.listofTickets.Count)
                         ' A finished draw clears ActiveDraw and shows no message.
                         Assert.False(UiThread.Settings.ActiveDraw)
                         Assert.Empty(UiThread.Messages)
                     End Sub)
    End Sub

    <Fact>
    Public Sub WinnersStayInTheDrawWhenMultipleWinsAreAllowed()
        UiThread.Run(Sub()
                         PrepareRaffle({"A", "", "1", "2"}, 2, multipleWins:="True")
                         UiThread.Main.RunRaffle.PerformClick()
                         Assert.Equal(2, RunToTheEnd().Count)
                         ' With multiple wins allowed, both tickets stay in the list after both
                         ' prizes are drawn.
                         Assert.Equal(2, UiThread.Main.listofTickets.Count)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ReDrawOffersThePrizeAgainWithoutTheAbsentWinner()
        UiThread.Run(Sub()
                         PrepareRaffle({"A", "", "1", "3"}, 2, pause:="True")
                         UiThread.Main.RunRaffle.PerformClick()
                         Assert.True(UiThread.WaitFor(Function() ClubRaffle.My.MyProject.Forms.frmControl.Visible, 8000))
                         ' Button2 at the first pause redraws prize 1 without its winner; Button1
                         ' at the next pause carries the draw on.
                         ClubRaffle.My.MyProject.Forms.frmControl.Button2.PerformClick()
                         Assert.True(UiThread.WaitFor(Function() ClubRaffle.My.MyProject.Forms.frmControl.Visible, 8000))
                         ClubRaffle.My.MyProject.Forms.frmControl.Button1.PerformClick()
                         Dim winners = RunToTheEnd()
                         ' Word 3 of "Winner of Prize 1 won by ..." is the prize number: prize 1
                         ' is reported twice because of the redraw, then prize 2.
                         Assert.Equal({"1", "1", "2"}, winners.Select(Function(w) w.Split(" "c)(3)))
                         Dim names = winners.Select(Function(w) w.Substring(w.IndexOf(" won by ") + 8)).ToList()
                         Assert.Equal(3, names.Distinct().Count())
                         ' The absent first winner is dropped from ActiveDrawWinners, which keeps
                         ' only the last two names.
                         Assert.Equal(names.Skip(1), UiThread.Settings.ActiveDrawWinners.Cast(Of String)())
                     End Sub)
    End Sub

    <Fact>
    Public Sub InterruptedDrawResumesWithTheWinnersAlreadyDrawn()
        UiThread.Run(Sub()
                         PrepareRaffle({"A", "", "1", "3"}, 2)
                         ' These settings stand for a draw interrupted after A 2 won, so the
                         ' resumed draw gives only prize 2.
                         UiThread.Settings.ActiveDraw = True
                         UiThread.Settings.ActiveDrawType = "Raffle"
                         UiThread.Settings.ActiveDrawWinners = New Specialized.StringCollection From {"A 2"}
                         UiThread.Main.RunRaffle.PerformClick()
                         Dim winners = RunToTheEnd()
                         Assert.Single(winners)
                         Assert.StartsWith("Winner of Prize 2 won by A ", winners(0))
                         ' A 2 can not win again.
                         Assert.DoesNotContain("A 2", winners(0))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ReloadingTheThemeReplacesEveryExtraFrame()
        UiThread.Run(Sub()
                         PrepareRaffle({"A", "", "1", "3"}, 1)
                         ' Two more frames are written next to those from PrepareRaffle.
                         For f = 3 To 4
                             Using frame As New Drawing.Bitmap(8, 8) : frame.Save(Path.Combine(UiThread.Settings.ThemeDIYPath, f & ".png"), Drawing.Imaging.ImageFormat.Png) : End Using
                         Next
                         UiThread.Main.AnnimationPics = 4
                         ' loadAnnimationSequence is private, so it is found and invoked through
                         ' reflection. It is invoked twice, to check that a reload replaces frames
                         ' rather than adding to them.
                         Dim load = GetType(ClubRaffle.ClubRaffleMain).GetMethod("loadAnnimationSequence", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                         load.Invoke(UiThread.Main, {"DIY Theme", ".png"})
                         load.Invoke(UiThread.Main, {"DIY Theme", ".png"})
                         Dim frames = ClubRaffle.My.MyProject.Forms.frmAnnimation.Controls.Cast(Of Control).Select(Function(c) c.Name)
                         ' Only annimation1 to annimation4 exist after the two loads, matching
                         ' AnnimationPics, with no doubles.
                         Assert.Equal({"annimation1", "annimation2", "annimation3", "annimation4"}, frames.OrderBy(Function(n) n))
                         UiThread.Main.ResetAnnimation.Enabled = True
                     End Sub)
    End Sub

    <Fact>
    Public Sub PrizeListStillNamedEmptyKeepsItsFirstPrize()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         ' The first entry, "Empty", is the list's name and not a prize, so it
                         ' must stay while TV shows as Prize1.
                         UiThread.Settings.setPrizeList1 = New Specialized.StringCollection From {"Empty", "TV", "Car"}
                         Dim shown As String = Nothing
                         Dim save As New Timer With {.Interval = 300, .Enabled = True}
                         AddHandler save.Tick, Sub()
                                                   save.Stop()
                                                   shown = ClubRaffle.My.MyProject.Forms.frmPrizeList.Prize1.Text
                                                   ClubRaffle.My.MyProject.Forms.frmPrizeList.SavePrizeList.PerformClick()
                                               End Sub
                         UiThread.Main.PrizeListMenu1.PerformClick()
                         Assert.Equal("TV", shown)
                         ' Saving without edits keeps the list exactly as it was.
                         Assert.Equal({"Empty", "TV", "Car"}, UiThread.Settings.setPrizeList1.Cast(Of String)())
                     End Sub)
    End Sub

    <Fact>
    Public Sub RaffleSettingsRefusesAReversedSequenceAndSavesACorrectedOne()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         ' Sequences start as {"Empty"} and ticket readiness as "No", so a
                         ' successful save shows up in both.
                         UiThread.Settings.raffleTicketSeqs = New Specialized.StringCollection From {"Empty"}
                         UiThread.Settings.raffleReady(2) = "No"
                         Dim edit As New Timer With {.Interval = 300, .Enabled = True}
                         AddHandler edit.Tick, Sub()
                                                   edit.Stop()
                                                   Dim dialog = ClubRaffle.My.MyProject.Forms.frmRaffleSettings
                                                   ' A sequence from 5 down to 1 is refused, and the
                                                   ' saved sequences stay unchanged.
                                                   dialog.TicketSeqGrid.Rows.Add("A", "", "5", "1")
                                                   dialog.SaveTextList.PerformClick()
                                                   Assert.Equal({"Empty"}, UiThread.Settings.raffleTicketSeqs.Cast(Of String)())
                                                   ' Cells 2 and 3 are the first and last numbers;
                                                   ' swapping them gives a sequence the next save
                                                   ' accepts.
                                                   dialog.TicketSeqGrid.Rows(0).Cells(2).Value = "1"
                                                   dialog.TicketSeqGrid.Rows(0).Cells(3).Value = "5"
                                                   dialog.SaveTextList.PerformClick()
                                               End Sub
                         UiThread.Main.RafflePropertiesMenu.PerformClick()
                         Assert.Contains(UiThread.Messages, Function(m) m.StartsWith("The first number of a ticket sequence can not be greater"))
                         ' The sequence is saved as a count of one followed by its four cells,
                         ' giving five tickets, 1 to 5, and the ticket readiness flag set.
                         Assert.Equal({"1", "A", "", "1", "5"}, UiThread.Settings.raffleTicketSeqs.Cast(Of String)())
                         Assert.Equal(5, UiThread.Settings.raffleTickets)
                         Assert.Equal("GoodToGo", UiThread.Settings.raffleReady(2))
                     End Sub)
    End Sub

End Class
