' Starts a reverse raffle draw from the Run button. It builds the ticket list from stored number
' sequences or from a member file, loads the chosen prize list and the intermediate prize
' positions, and checks their counts against each other. Only after those checks pass does it
' change the display: the banner, sponsor panel, winners window, big boards, animation theme and
' frame timing. It then writes the audit log and a report file and restarts the countdown form,
' whose timer begins the draw. Results are passed on through form-level fields such as
' listofTickets, listofPrizes, revIntPrizes and PrizeOnOffer, and through My.Settings.
Imports System.Runtime.InteropServices
Imports System.IO

Imports Microsoft.Win32
Imports System.Media
Imports System
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Drawing.Printing

Partial Public Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The draw proceeds only when all three reverseReady entries equal "GoodToGo". Otherwise
    ''' control falls to the end of the method, which shows one message for each entry equal to
    ''' "No". An entry holding any other value gets no message.
    ''' </summary>
    Private Sub RunReverseRaffle_Click(sender As Object, e As EventArgs) Handles RunReverseRaffle.Click
        'Main Routine for Reverse Raffle Draws

        Dim preseq As String = ""
        Dim postseq As String = ""
        Dim startseq As Integer = 0
        Dim endseq As Integer
        If My.Settings.reverseReady(0) = "GoodToGo" And My.Settings.reverseReady(1) = "GoodToGo" And My.Settings.reverseReady(2) = "GoodToGo" Then
            'Set randomisation algorythm beginning
            Randomize()
            ' This is reset on every run and set back to True further down only when the big board
            ' takes the whole animation area (setting value 0).
            annimationOFF = False

            ' The countdown form is shown at once with placeholder text and zero seconds while the
            ' lists are built. On a validation or theme failure it is disposed again.
            countdowntxt = "Getting things ready ..."
            countdownsecs = 0

            frmCountdown.Show()
            If frmBigBoard.Visible Then closeBigBoards()

            Dim validator As String = "Good"
            Dim validate As Boolean = True

            ' The settings hold wait times in seconds, and they are multiplied by 1000 to give
            ' milliseconds, e.g. a setting of 5 becomes 5000.
            useControl = My.Settings.reverseSettings(9)
            minAfterDraw = My.Settings.reverseSettings(12)
            minAfterDrawWait = (My.Settings.reverseSettings(13) * 1000)

            scrnSaverAfterDraw = My.Settings.reverseSettings(2)

            scrnSaverAfterDrawWait = (My.Settings.reverseSettings(3) * 1000)

            ' Both lists are shared with the rest of the form, so they are emptied first to keep a
            ' second run from appending to the first run's entries.
            listofPrizes.Clear()
            listofTickets.Clear()

            Dim str As String
            Dim filename As String = ""
            ' When reverseSettings(0) is "True" the tickets come from the stored sequences.
            ' Otherwise they come from the member file whose path is at reverseSettings(17).
            If My.Settings.reverseSettings(0) = "True" Then

                'Index list of tickets in the draw set
                For n = 1 To My.Settings.reverseTicketSeqs.Count - 1 Step 4
                    ' Sequences are stored four entries per group, starting at index 1: prefix,
                    ' second prefix, first number, last number. For example, the group "A", "", 1,
                    ' 3 yields "A 1", "A 2" and "A 3", while "A", "B", 1, 2 yields "A B:1" and "A
                    ' B:2".
                    preseq = My.Settings.reverseTicketSeqs(n)
                    postseq = My.Settings.reverseTicketSeqs(n + 1)
                    startseq = My.Settings.reverseTicketSeqs(n + 2)
                    endseq = My.Settings.reverseTicketSeqs(n + 3)

                    ' In VB an empty string compares equal to Nothing, so a blank prefix adds
                    ' neither text nor its separator.
                    preseq = IIf(preseq = Nothing, "", preseq & " ")
                    postseq = IIf(postseq = Nothing, "", postseq & ":")

                    ' The range includes both ends. If the first number is greater than the last,
                    ' the group adds no tickets.
                    For m As Integer = startseq To endseq
                        listofTickets.Add((preseq & postseq) & (m.ToString))
                    Next
                Next
            Else


                filename = My.Settings.reverseSettings(17)

                str = ""
                ' Each non-blank line of the member file becomes one entry, upper-cased. A missing
                ' file only records the error here; the message is shown at the validation check
                ' further down.
                If System.IO.File.Exists(filename) = True Then

                    Dim objReader As New System.IO.StreamReader(filename)
                    Do While objReader.Peek() <> -1
                        str = objReader.ReadLine()
                        If str <> "" Then
                            listofTickets.Add(str.ToUpper)
                        End If
                    Loop
                    objReader.Close()
                Else
                    validator = "The member file does not exist, please select a new file or repair the file specified."
                    validate = False
                End If
            End If

            ' The prize list is chosen by the name of the checked menu item. A name that matches
            ' no case leaves listofPrizes empty.
            Select Case My.Settings.reversePrizeChecked

                Case "ReversePrizeListMenu1"
                    For n = 0 To My.Settings.setPrizeList1.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList1(n))
                    Next
                Case "ReversePrizeListMenu2"
                    For n = 0 To My.Settings.setPrizeList2.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList2(n))
                    Next
                Case "ReversePrizeListMenu3"
                    For n = 0 To My.Settings.setPrizeList3.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList3(n))
                    Next
                Case "ReversePrizeListMenu4"
                    For n = 0 To My.Settings.setPrizeList4.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList4(n))
                    Next
                Case "ReversePrizeListMenu5"
                    For n = 0 To My.Settings.setPrizeList5.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList5(n))
                    Next
                Case "ReversePrizeListMenu6"
                    For n = 0 To My.Settings.setPrizeList6.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList6(n))
                    Next
                Case "ReversePrizeListMenu7"
                    For n = 0 To My.Settings.setPrizeList7.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList7(n))
                    Next
                Case "ReversePrizeListMenu8"
                    For n = 0 To My.Settings.setPrizeList8.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList8(n))
                    Next
                Case "ReversePrizeListMenu9"
                    For n = 0 To My.Settings.setPrizeList9.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList9(n))
                    Next
                Case "ReversePrizeListMenu10"
                    For n = 0 To My.Settings.setPrizeList10.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList10(n))
                    Next
            End Select

            ' availPrizes counts the prize entries from index 1 onward, the same range the log and
            ' report loops write out. For example, 6 entries give 5 prizes. A list of exactly one
            ' entry is treated as 1 prize instead of 0.
            availTickets = listofTickets.Count
            availPrizes = IIf(listofPrizes.Count - 1 = 0, 1, listofPrizes.Count - 1)

            Dim prizeCount As Integer = 0
            ' This starts at Integer.MinValue so that any parsed position replaces it. With no
            ' positions it stays there and fails the "> 0" test in the second check.
            Dim maxIPrizeDrawable As Integer = Integer.MinValue

            revIntPrizes.Clear()
            ' A 0 placeholder at index 0 keeps revIntPrizes indexes in line with reverseXtraWin,
            ' whose entries are read from index 1. Each entry must parse as an integer.
            revIntPrizes.Add(0)
            If My.Settings.reverseXtraWin.Count > 1 Then
                For n = 1 To My.Settings.reverseXtraWin.Count - 1
                    revIntPrizes.Add(Int32.Parse(My.Settings.reverseXtraWin(n)))
                    ' Only positive positions count as intermediate prizes, but every parsed value
                    ' takes part in the maximum.
                    If revIntPrizes(n) > 0 Then
                        prizeCount += 1
                    End If
                    maxIPrizeDrawable = Math.Max(maxIPrizeDrawable, revIntPrizes(n))
                Next

            End If

            ' The three checks run in order and each is skipped once validate is False, so only
            ' the first failure is reported. For example, 3 tickets against 5 prizes stops here.
            If listofTickets.Count < availPrizes And validate = True Then
                validator = "You have more prizes(" & availPrizes & ") than tickets(" & listofTickets.Count & ") in the draw. Club Raffle can not continue."
                validate = False
            End If
            ' An intermediate position may be at most the ticket count minus one. For example,
            ' with 10 tickets a position of 9 passes and a position of 10 fails.
            If maxIPrizeDrawable > 0 And maxIPrizeDrawable > (listofTickets.Count - 1) And validate = True Then
                validator = "You have specified an Intermediate prize to be drawn (" & maxIPrizeDrawable & ") greater than or equal to the total number of entries(" & listofTickets.Count & ") in the draw. Club Raffle can not continue."
                validate = False
            End If
            ' At least one prize must be left after the intermediate prizes are given out. For
            ' example, with 5 prizes up to 4 positive positions are allowed.
            If prizeCount > (availPrizes - 1) And validate = True Then
                validator = "You have specified Intermediate prize/s to be drawn (" & prizeCount & ") greater than the available prizes in your prize list (" & availPrizes & "). You must have at least 1 prize remaining after all intermediate prizes are awarded. Club Raffle can not continue."
                validate = False
            End If

            ' The dialog offers OK and Cancel, but either answer ends the method.
            If validate = False Then
                frmCountdown.Dispose()
                MsgBox(validator, MsgBoxStyle.OkCancel, "Ticketing Error")
                Exit Sub
            End If

            'Hook up to the UI
            UnLockMenuOpen(sender, New EventArgs())

            MainMenuHide(sender, New EventArgs())


            ' The toggle menu items are clicked only when the current visibility differs from the
            ' setting, so their handlers run only for a real change.
            If My.Settings.reverseSettings(1) = "True" Then
                If Not frmBanner.Visible Then
                    BannerTurnOn.PerformClick()
                End If
            Else
                If frmBanner.Visible Then
                    BannerTurnOff.PerformClick()
                End If
            End If

            If My.Settings.reverseSettings(4) = "True" Then
                If Not frmImagePanel.Visible Then
                    SponsorPanelTurnOn.PerformClick()
                End If
            Else
                If frmImagePanel.Visible Then
                    SponsorPanelTurnOff.PerformClick()
                End If
            End If

            ' An open winners window is always closed first and reopened only when
            ' reverseSettings(5) is "True". This applies the setting whichever state the window
            ' was in.
            If frmWinners.Visible = True Then
                Call WinnersTurnOff_Click(sender, New EventArgs())
            End If

            If My.Settings.reverseSettings(5) = "True" Then
                Call WinnersTurnOn_Click(sender, New EventArgs())
            End If

            'Set Prize on offer
            PrizeDirection = -1
            ' The prize on offer starts one above the prize count (5 prizes give 6), with
            ' direction -1. The winners window, if open, loads availPrizes prizes.
            PrizeOnOffer = availPrizes + 1

            If frmWinners.Visible Then
                frmWinners.LoadPrizes(availPrizes)
            End If

            BigBoardOn = True
            BigBoardXtra = False
            ' By default the main big board is given every ticket, and the extra board gets none.
            bigboardTicks = listofTickets.Count
            bigboardXtraTicks = 0
            ' reverseSettings(7) is the share of the area kept by the animation. The big board is
            ' placed to the right of the reduced animation form and sized from the width stored
            ' before the reduction. For example, a stored width of 800 at 75 gives an animation
            ' 600 wide and a big board at X+600 that is 200 wide.
            Select Case My.Settings.reverseSettings(7)
                Case 100
                    BigBoardOn = False
                Case 75
                    frmAnnimation.Width = frmAnnimation.Width * 0.75
                    BigBoardPoint = New System.Drawing.Point(AnnimationPoint.X + frmAnnimation.Width, AnnimationPoint.Y)
                    BigBoardWidth = AnnimationWidth - frmAnnimation.Width
                    BigBoardHeight = AnnimationHeight - 2
                Case 50
                    frmAnnimation.Width = frmAnnimation.Width * 0.5
                    BigBoardPoint = New System.Drawing.Point(AnnimationPoint.X + frmAnnimation.Width, AnnimationPoint.Y)
                    BigBoardWidth = AnnimationWidth - frmAnnimation.Width
                    BigBoardHeight = AnnimationHeight - 2
                ' At 25 the animation is halved in both directions and a second board is opened.
                ' The extra board takes two thirds of the tickets and the main board the rest,
                ' e.g. 30 tickets split 20 and 10.
                Case 25

                    frmAnnimation.Width = frmAnnimation.Width * 0.5
                    frmAnnimation.Height = frmAnnimation.Height * 0.5
                    BigBoardPoint = New System.Drawing.Point(AnnimationPoint.X + frmAnnimation.Width, AnnimationPoint.Y)
                    BigBoardWidth = AnnimationWidth - frmAnnimation.Width
                    BigBoardHeight = frmAnnimation.Height
                    BigBoardXtra = True
                    bigboardXtraTicks = listofTickets.Count * (2 / 3)
                    bigboardTicks = listofTickets.Count - bigboardXtraTicks
                ' At 0 the big board takes the animation's full position and size, and the
                ' animation is switched off.
                Case 0
                    BigBoardPoint = AnnimationPoint
                    BigBoardWidth = AnnimationWidth
                    BigBoardHeight = AnnimationHeight - 2
                    annimationOFF = True
            End Select
            ' The stored size is updated only after the board sizes above have been worked out
            ' from the previous values.
            AnnimationWidth = frmAnnimation.Width
            AnnimationHeight = frmAnnimation.Height
            If BigBoardOn Then
                frmBigBoard.MdiParent = Me
                frmBigBoard.Show()
                If BigBoardXtra Then
                    frmBigBoardXtra.MdiParent = Me
                    frmBigBoardXtra.Show()
                End If
            End If
            AnnimationTheme = ""
            Dim cont As Boolean = True
            Dim themeItem As Object
            Dim frame As Integer
            ' The theme is the checked item in the theme menu. The DIY theme reads from its
            ' configured folder, and the others from Themes under the application folder. Frames
            ' are counted from 1.png upward until the first missing number, so the files 1, 2, 3
            ' and 5 count as 3 frames.
            If Not annimationOFF Then
                useSounds = My.Settings.reverseSettings(16)
                'detect which theme was selected
                AnnimationPics = 0
                For Each themeItem In ReverseRaffleThemeMenu.DropDownItems
                    If TypeOf themeItem Is ToolStripMenuItem Then
                        If themeItem.Checked Then
                            AnnimationTheme = themeItem.Text
                            If AnnimationTheme = "DIY Theme" Then
                                localDirectory = My.Settings.ThemeDIYPath & "\"

                            Else
                                localDirectory = My.Application.Info.DirectoryPath & "\Themes\" & AnnimationTheme & "\"
                            End If
                            frame = 1
                            Do While cont
                                If My.Computer.FileSystem.FileExists(localDirectory & frame.ToString & ".png") Then
                                    AnnimationPics += 1
                                    frame += 1
                                Else
                                    cont = False
                                End If
                            Loop
                        End If
                    End If
                Next
            Else
                ' With the animation off, one nominal frame and a non-empty theme name let the
                ' frame check below pass. Sounds are disabled.
                AnnimationPics = 1
                AnnimationTheme = "DontCare"
                frmAnnimation.Visible = False
                useSounds = False
            End If
            ' Each theme's rate is in frames per second and is turned into milliseconds per frame.
            ' For example, a rate of 8 gives 125 and a rate of 3 gives Int(333.3) = 333.
            ' "DontCare" and any unlisted theme use 200.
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
            annimationMilliseconds = Convert.ToInt32(My.Settings.reverseSettings(10)) * 1000
            ' A theme with no frames, or no checked theme at all, stops here after the display has
            ' already been rearranged.
            If AnnimationPics > 0 And AnnimationTheme <> "" Then

                loadAnnimationSequence(AnnimationTheme, ".png")

                useSpeech = My.Settings.reverseSettings(15)
                ' ActiveDraw is still True when an earlier draw never finished, so drawRecovery
                ' restores it. A fresh draw instead clears the saved winners, extra prizes and
                ' used intermediate positions.
                If My.Settings.ActiveDraw Then
                    drawRecovery("Reverse")
                    countdowntxt = "Reverse Raffle Draw re-Starting In..."
                Else
                    countdowntxt = "Reverse Raffle Draw Starting In..."
                    My.Settings.ActiveDrawWinners.Clear()
                    My.Settings.reverseXtraPrize.Clear()
                    My.Settings.reverseXtraWinUsed.Clear()
                End If
                'write audit log
                Try
                    ' The audit log is appended to. Any error is caught and ignored so that a
                    ' logging failure does not stop the draw. filename is set only in the
                    ' member-file branch, so an empty value marks a ticket draw.
                    Dim auditwriter As New System.IO.StreamWriter(auditlog, True)
                    auditwriter.WriteLine(Now & " :" & countdowntxt)
                    If filename = "" Then
                        auditwriter.WriteLine("This is a ticket draw")
                    Else
                        auditwriter.WriteLine("This is a member draw with Members File Name: " & filename)
                    End If
                    auditwriter.WriteLine("Tickets in draw: " & listofTickets.Count)
                    auditwriter.WriteLine("Prizes in draw: " & availPrizes)
                    For n = 1 To listofPrizes.Count - 1
                        auditwriter.WriteLine("Prize " & n & ":" & listofPrizes(n))
                    Next
                    auditwriter.Close()

                Catch ex As Exception

                End Try

                Try
                    'Create a report file
                    rptFile = appstorage & "\Club Raffle" & "\Reports\" & "Rev " & Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt") & ".rpt"
                    If Not IO.Directory.Exists(appstorage & "\Club Raffle" & "\Reports") Then
                        Directory.CreateDirectory(appstorage & "\Club Raffle" & "\Reports")
                    End If

                    Dim filewriter As New System.IO.StreamWriter(rptFile, True)

                    filewriter.WriteLine("Draw Type: Reverse Raffle Draw")
                    filewriter.WriteLine("Start: " & Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt"))
                    filewriter.WriteLine("Version: " & Application.ProductVersion)
                    filewriter.WriteLine("Tickets: " & listofTickets.Count)
                    If filename = "" Then
                        filewriter.WriteLine("This is a ticket draw")
                        For m = 1 To My.Settings.reverseTicketSeqs.Count - 1 Step 4
                            filewriter.WriteLine("Sequence : " & My.Settings.reverseTicketSeqs(m) & " " & My.Settings.reverseTicketSeqs(m + 1) & " " & My.Settings.reverseTicketSeqs(m + 2) & " to " & My.Settings.reverseTicketSeqs(m + 3))
                        Next
                    Else
                        filewriter.WriteLine("Member File: " & filename)
                    End If

                    For n = 1 To listofPrizes.Count - 1
                        filewriter.WriteLine("Prize " & n & ": " & listofPrizes(n))
                    Next
                    filewriter.Close()
                Catch ex As Exception

                End Try

                ' The countdown form is disposed and shown again so that it restarts with the new
                ' text and with the seconds from reverseSettings(6). Enabling its timer begins the
                ' countdown.
                countdownsecs = Convert.ToInt32(My.Settings.reverseSettings(6))
                frmCountdown.Dispose()
                frmCountdown.Show()
                frmCountdown.Timer1.Enabled = True
                RaffleActive = True
                autoScheduleTimer.Enabled = False
                ' Saving ActiveDraw at this point lets a restart after an interruption take the
                ' recovery path above.
                My.Settings.ActiveDraw = True
                My.Settings.ActiveDrawType = "Reverse"
                My.Settings.Save()

                ' The banner timer and the sponsor image reset are started only for windows the
                ' settings left visible.
                If frmBanner.Visible Then
                    frmBanner.BannerTimer.Enabled = True
                    frmBanner.BringToFront()
                End If

                If frmImagePanel.Visible Then
                    frmImagePanel.ResetImages.Enabled = True
                End If
            Else
                frmCountdown.Dispose()
                MsgBox("Invalid Theme Selected, there are no image files to use.", MsgBoxStyle.OkOnly Or MsgBoxStyle.DefaultButton1, "Critical Theme Error")
                Exit Sub
            End If
            ' Return skips the readiness messages, which apply only when the flags were not all
            ' "GoodToGo".
            Return
        End If

        ' Each flag is checked separately, so more than one message can appear in turn.
        If My.Settings.reverseReady(0) = "No" Then
            MsgBox("Unable to proceed with the draw, you must select a valid Prize List.", MsgBoxStyle.OkOnly Or MsgBoxStyle.DefaultButton1, "Critical Error")
        End If
        If My.Settings.reverseReady(1) = "No" Then
            MsgBox("Unable to proceed with the draw, you must select a Theme.", MsgBoxStyle.OkOnly Or MsgBoxStyle.DefaultButton1, "Critical Error")

        End If
        If My.Settings.reverseReady(2) = "No" Then
            MsgBox("Unable to proceed with the draw, please check you have entered your draw settings correctly.", MsgBoxStyle.OkOnly Or MsgBoxStyle.DefaultButton1, "Critical Error")
        End If

    End Sub
End Class
