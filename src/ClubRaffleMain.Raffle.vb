' Handles the raffle menu commands of the main window: the welcome-settings dialog, theme
' selection, and Run Raffle. RunRaffle_Click copies stored settings into shared fields and builds
' the prize and ticket lists. It then switches the banner, sponsor panel and winners board to
' match, counts the theme's numbered PNG frames, writes audit and report files, and saves the draw
' as active before starting the countdown timer. The countdown form is shown at once with a
' placeholder message. It is later disposed and shown as a new instance after countdowntxt and
' countdownsecs are set, and each failed check disposes it before its message box.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Data.OleDb
Imports System.IO
Imports System.Threading
Imports AxShockwaveFlashObjects

Partial Public Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

    Private Sub WelcomeConfigMenu_Click(sender As Object, e As EventArgs) Handles WelcomeConfigMenu.Click
        ' The dialog is modal, so the animation form is rebuilt only after the settings dialog
        ' closes; with VB default form instances, using frmAnnimation after Dispose gives a new
        ' form.
        frmWelcomeSettings.ShowDialog()
        frmAnnimation.Dispose()
        frmAnnimation.MdiParent = Me
        frmAnnimation.Show()
    End Sub

    Private Sub RaffleThemeMenu_Click(sender As Object, e As EventArgs) Handles RaffleThemeMenuBasic2.Click, RaffleThemeMenuBasic1.Click

        ' Only one theme item may carry the check and tick image, so every menu item is cleared
        ' before the clicked one is marked; entries that are not ToolStripMenuItem, such as
        ' separators, are skipped.
        For Each item In RaffleThemeMenu.DropDownItems
            If TypeOf item Is ToolStripMenuItem Then
                item.Checked = False
                item.Image = Nothing
            End If
        Next

        sender.Checked = True
        sender.Image = My.Resources.tick
        ' The item's Name, not its caption, is what gets saved.
        My.Settings.raffleThemeChecked = sender.Name
        ' Reopening both drop-downs keeps the theme menu on screen after the click would otherwise
        ' close it.
        RaffleMenu.ShowDropDown()
        RaffleThemeMenu.ShowDropDown()
    End Sub

    Private Sub RunRaffle_Click(sender As Object, e As EventArgs) Handles RunRaffle.Click

        Dim seqonetix As String = ""
        Dim seqtwotix As String = ""
        Dim seqtix As Integer = 0

        ' And (not AndAlso) evaluates all three flags; only the exact text "GoodToGo" in each lets
        ' the draw proceed.
        If My.Settings.raffleReady(0) = "GoodToGo" And My.Settings.raffleReady(1) = "GoodToGo" And My.Settings.raffleReady(2) = "GoodToGo" Then
            Randomize()
            annimationOFF = False
            countdowntxt = "Getting things ready ..."
            countdownsecs = 0

            If frmBigBoard.Visible Then
                closeBigBoards()
            End If

            frmCountdown.Show()

            useControl = My.Settings.raffleSettings(7)
            minAfterDraw = My.Settings.raffleSettings(9)
            ' Stored waits are in seconds and are turned into milliseconds here, e.g. 5 becomes
            ' 5000.
            minAfterDrawWait = My.Settings.raffleSettings(10) * 1000
            scrnSaverAfterDraw = My.Settings.raffleSettings(1)
            scrnSaverAfterDrawWait = My.Settings.raffleSettings(2) * 1000

            listofPrizes.Clear()
            listofTickets.Clear()

            ' The selected menu item's Name picks which of the ten stored prize lists is copied;
            ' any other name leaves listofPrizes empty.
            Select Case My.Settings.rafflePrizeChecked

                Case "RafflePrizeListMenu1"
                    For i = 0 To My.Settings.setPrizeList1.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList1(i))
                    Next
                Case "RafflePrizeListMenu2"
                    For i = 0 To My.Settings.setPrizeList2.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList2(i))
                    Next
                Case "RafflePrizeListMenu3"
                    For i = 0 To My.Settings.setPrizeList3.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList3(i))
                    Next
                Case "RafflePrizeListMenu4"
                    For i = 0 To My.Settings.setPrizeList4.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList4(i))
                    Next
                Case "RafflePrizeListMenu5"
                    For i = 0 To My.Settings.setPrizeList5.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList5(i))
                    Next
                Case "RafflePrizeListMenu6"
                    For i = 0 To My.Settings.setPrizeList6.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList6(i))
                    Next
                Case "RafflePrizeListMenu7"
                    For i = 0 To My.Settings.setPrizeList7.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList7(i))
                    Next
                Case "RafflePrizeListMenu8"
                    For i = 0 To My.Settings.setPrizeList8.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList8(i))
                    Next
                Case "RafflePrizeListMenu9"
                    For i = 0 To My.Settings.setPrizeList9.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList9(i))
                    Next
                Case "RafflePrizeListMenu10"
                    For i = 0 To My.Settings.setPrizeList10.Count - 1
                        listofPrizes.Add(My.Settings.setPrizeList10(i))
                    Next
            End Select

            ' Ticket sequences are stored from index 1 in groups of four: first prefix, second
            ' prefix, start number, end number; index 0 is skipped and each group must be
            ' complete.
            For i = 1 To My.Settings.raffleTicketSeqs.Count - 1 Step 4

                seqonetix = My.Settings.raffleTicketSeqs(i)
                seqtwotix = My.Settings.raffleTicketSeqs(i + 1)
                seqtix = (My.Settings.raffleTicketSeqs(i + 2))
                Dim endtix As Integer = (My.Settings.raffleTicketSeqs(i + 3))
                ' Comparing a String with Nothing in VB also matches "", so an empty prefix adds
                ' no separator. E.g. "A","B",5,7 gives "A B:5", "A B:6", "A B:7", while two empty
                ' prefixes give plain "5".
                seqonetix = IIf(seqonetix = Nothing, "", seqonetix & " ")
                seqtwotix = IIf(seqtwotix = Nothing, "", seqtwotix & ":")

                ' A start number above the end number adds no tickets for that group.
                For s = seqtix To endtix
                    listofTickets.Add(seqonetix + seqtwotix + s.ToString)
                Next
            Next

            availTickets = listofTickets.Count()
            ' Prize entries are counted from index 1, so a list of 4 entries means 3 prizes; a
            ' list of 1 entry gives 0, which is raised to 1.
            availPrizes = IIf(listofPrizes.Count - 1 = 0, 1, listofPrizes.Count - 1)

            If availTickets < availPrizes Then
                frmCountdown.Dispose()
                MsgBox("You have more prizes(" & availPrizes & ") than tickets(" & availTickets & ") in the draw. Club Raffle can not continue.", MsgBoxStyle.OkCancel, "Error")
                Exit Sub
            End If

            UnLockMenuOpen(sender, New EventArgs())
            MainMenuHide(sender, New EventArgs())

            ' Settings are compared as the text "True"; the banner is switched through its menu
            ' items' click handlers, and only when its visibility differs from the setting.
            If My.Settings.raffleSettings(0) = "True" Then
                If frmBanner.Visible = False Then
                    BannerTurnOn.PerformClick()
                End If
            ElseIf frmBanner.Visible Then
                BannerTurnOff.PerformClick()

            End If
            If My.Settings.raffleSettings(3) = "True" Then
                If frmImagePanel.Visible = False Then
                    SponsorPanelTurnOn.PerformClick()
                End If

            ElseIf frmImagePanel.Visible Then
                SponsorPanelTurnOff.PerformClick()
            End If

            'Winners Board
            If frmWinners.Visible Then
                WinnersTurnOff_Click(sender, New EventArgs())
            End If
            If My.Settings.raffleSettings(4) = "True" Then
                WinnersTurnOn_Click(sender, New EventArgs())
            End If
            AnnimationPics = 0
            AnnimationTheme = ""
            Dim findPics As Boolean = True

            ' Frames are counted as consecutive files 1.png, 2.png, … in the theme folder,
            ' stopping at the first one missing: with 1–12 present, 12 frames are found; with 1, 2
            ' and 4, only 2.
            For Each item In RaffleThemeMenu.DropDownItems
                If TypeOf item Is ToolStripMenuItem Then
                    If item.Checked Then
                        AnnimationTheme = item.Text
                        If AnnimationTheme = "DIY Theme" Then localDirectory = My.Settings.ThemeDIYPath & "\" Else localDirectory = My.Application.Info.DirectoryPath & "\Themes\" & AnnimationTheme & "\"
                        Dim Counter As Integer = 1
                        ' findPics is never reset inside the loop, so only the first checked item
                        ' gets its frames counted.
                        While findPics

                            If My.Computer.FileSystem.FileExists(localDirectory & Counter.ToString + ".png") Then
                                AnnimationPics += 1
                                Counter += 1
                            Else
                                findPics = False
                            End If
                        End While
                    End If
                End If
            Next

            ' Frame time comes from the theme's frames-per-second setting, e.g. a rate of 8 gives
            ' Int(1000 / 8) = 125 ms; an unlisted theme uses 200 ms.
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
            ' With useControl set, the animation time is a fixed 1000 ms; otherwise setting 8
            ' gives it in seconds.
            If useControl Then
                annimationMilliseconds = 1000
            Else
                annimationMilliseconds = Convert.ToInt32(My.Settings.raffleSettings(8)) * 1000
            End If

            If AnnimationPics > 0 And AnnimationTheme <> "" Then
                loadAnnimationSequence(AnnimationTheme, ".png")

                useSounds = My.Settings.raffleSettings(13)
                useSpeech = My.Settings.raffleSettings(12)

                ' PrizeOnOffer starts one place outside either end of the range 1 to availPrizes,
                ' matching PrizeDirection: 0 when ascending, availPrizes + 1 (e.g. 4 for 3 prizes)
                ' when descending.
                If My.Settings.raffleSettings(5) = False Then
                    PrizeDirection = 1
                    PrizeOnOffer = 0
                Else
                    PrizeDirection = -1
                    PrizeOnOffer = availPrizes + 1
                End If


                If frmWinners.Visible Then
                    frmWinners.LoadPrizes(availPrizes)
                End If

                ' ActiveDraw is saved as True further down when a draw starts, so a True value
                ' here means that flag has not been reset since. The draw is then handed to
                ' drawRecovery instead of clearing the stored winners.
                If My.Settings.ActiveDraw = True Then

                    drawRecovery("Raffle")
                    countdowntxt = "Raffle Draw re-Starting In..."

                Else
                    countdowntxt = "Raffle Draw Starting In..."
                    My.Settings.ActiveDrawWinners.Clear()

                End If


                ' Audit and report writing sit in Try blocks with empty handlers, so a file error
                ' never stops the draw from starting.
                Try
                    Dim myAuditLine As Integer
                    ' The True argument opens the audit log in append mode, so each draw adds to
                    ' the same file.
                    Dim swAuditFile As New System.IO.StreamWriter(auditlog, True)
                    swAuditFile.WriteLine("Raffle Draw Started at " & Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt"))
                    swAuditFile.WriteLine("Tickets in draw: " & availTickets)
                    swAuditFile.WriteLine("Prizes in draw: " & availPrizes)

                    For myAuditLine = 1 To listofPrizes.Count - 1
                        swAuditFile.WriteLine("Prize " & myAuditLine & ": " & listofPrizes(myAuditLine))
                    Next

                    swAuditFile.Close()
                Catch ex As Exception
                End Try

                Try
                    Dim myRptLine As Integer
                    ' The time format uses hyphens instead of colons, which Windows file names
                    ' cannot contain. It has minute precision, so two draws started in the same
                    ' minute append to one report file.
                    rptFile = appstorage & "\Club Raffle\Reports\" & "Raf " & Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt") & ".rpt"
                    If Not Directory.Exists(appstorage & "\Club Raffle\Reports") Then
                        Directory.CreateDirectory(appstorage & "\Club Raffle\Reports")
                    End If

                    Dim swrptFile As New System.IO.StreamWriter(rptFile, True)
                    swrptFile.WriteLine("Draw Type: Raffle")
                    swrptFile.WriteLine("Start: " & Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt"))
                    swrptFile.WriteLine("Version: " & Application.ProductVersion)
                    swrptFile.WriteLine("Tickets: " & listofTickets.Count)
                    For myRptLine = 1 To My.Settings.raffleTicketSeqs.Count - 1 Step 4
                        swrptFile.WriteLine("Sequence : " & My.Settings.raffleTicketSeqs(myRptLine) & " " & My.Settings.raffleTicketSeqs(myRptLine + 1) & " " & My.Settings.raffleTicketSeqs(myRptLine + 2) & " to " & My.Settings.raffleTicketSeqs(myRptLine + 3))
                    Next

                    For myRptLine = 1 To listofPrizes.Count - 1
                        swrptFile.WriteLine("Prize " & myRptLine & ": " & listofPrizes(myRptLine))
                    Next

                    swrptFile.Close()
                Catch ex As Exception
                End Try

                ' Recreating the countdown form after its text and seconds are set replaces the
                ' instance shown at the start with one started by Timer1.
                countdownsecs = Convert.ToInt32(My.Settings.raffleSettings(6))
                frmCountdown.Dispose()
                frmCountdown.Show()
                frmCountdown.Timer1.Enabled = True
                RaffleActive = True
                ' The draw-active flag and type are saved at once so they persist if the
                ' application closes mid-draw.
                autoScheduleTimer.Enabled = False
                My.Settings.ActiveDraw = True
                My.Settings.ActiveDrawType = "Raffle"
                My.Settings.Save()
                If frmBanner.Visible Then frmBanner.BannerTimer.Enabled = True
                If frmImagePanel.Visible Then
                    frmImagePanel.ResetImages.Enabled = True
                End If

            Else
                frmCountdown.Dispose()
                MsgBox("Invalid Theme Selected, there are no image files to use.", MsgBoxStyle.OkOnly, "Critical Theme Error")
            End If

        Else
            ' Each flag is checked on its own, so several messages may appear in turn; a flag
            ' holding neither "GoodToGo" nor "No" stops the draw with no message.
            If My.Settings.raffleReady(0) = "No" Then MsgBox("Unable to proceed with the draw, you must select a valid Prize List.", MsgBoxStyle.OkOnly, "Critical Error")
            If My.Settings.raffleReady(1) = "No" Then MsgBox("Unable to proceed with the draw, you must select a Theme.", MsgBoxStyle.OkOnly, "Critical Error")
            If My.Settings.raffleReady(2) = "No" Then MsgBox("Unable to proceed with the draw, please check you have entered your draw settings correctly.", MsgBoxStyle.OkOnly, "Critical Error")
        End If
    End Sub

End Class
