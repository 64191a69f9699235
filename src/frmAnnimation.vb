Imports System.IO

''' <summary>
''' The draw area: the welcome screen until a draw loads its theme frames, and the draw engine.
''' One round picks a ticket, plays the theme frames once and shows the ticket.
''' </summary>
Public Class frmAnnimation

    ' The frame on show in the running round, 0 while no round is running; frmControl's GO
    ' reads it.
    Public frameShowing As Integer = 0

    Private Sub frmAnnimation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ResetAnnimation rebuilds this form after each draw, so it is placed from the main form
        ' every time it loads.
        Me.Location = ClubRaffleMain.AnnimationPoint
        Me.Size = New Size(ClubRaffleMain.AnnimationWidth, ClubRaffleMain.AnnimationHeight)
        Me.BackColor = My.Settings.welcomeColour
        If File.Exists(My.Settings.welcomeImage) Then
            PictureBox1.Image = Image.FromFile(My.Settings.welcomeImage)
            PictureBox1.Size = New Size(Me.Width * My.Settings.welcomeSize / 100, Me.Height * My.Settings.welcomeSize / 100)
            PictureBox1.Location = New Point((Me.Width - PictureBox1.Width) / 2, (Me.Height - PictureBox1.Height) / 2)
            PictureBox1.Anchor = AnchorStyles.None
        Else
            PictureBox1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Starts a round. While the draw is paused between rounds it keeps ticking and waits for GO
    ''' or RE-DRAW.
    ''' </summary>
    Private Sub AnnimationTimer_Tick(sender As Object, e As EventArgs) Handles AnnimationTimer.Tick
        If ClubRaffleMain.pauseTheDraw And Not ClubRaffleMain.reDrawTicket Then Exit Sub
        AnnimationTimer.Enabled = False

        ' RE-DRAW: the last prize is offered again, and the absent winner stays out of the draw.
        If ClubRaffleMain.reDrawTicket Then
            ClubRaffleMain.reDrawTicket = False
            ClubRaffleMain.pauseTheDraw = False
            If ClubRaffleMain.prizesActive Then
                Dim audit As New StreamWriter(ClubRaffleMain.auditlog, True)
                audit.WriteLine(Now & " : Prize " & ClubRaffleMain.PrizeOnOffer & " is being redrawn")
                audit.Close()
                ClubRaffleMain.availPrizes += 1
                ClubRaffleMain.PrizeOnOffer -= ClubRaffleMain.PrizeDirection
                ' A resumed draw must not count the absent winner as a prize winner.
                If My.Settings.ActiveDrawType <> "Reverse" Then
                    My.Settings.ActiveDrawWinners.RemoveAt(My.Settings.ActiveDrawWinners.Count - 1)
                ElseIf ClubRaffleMain.revIntDraw > 0 Then
                    My.Settings.reverseXtraPrize.RemoveAt(My.Settings.reverseXtraPrize.Count - 1)
                    My.Settings.reverseXtraWinUsed.RemoveAt(My.Settings.reverseXtraWinUsed.Count - 1)
                End If
                My.Settings.Save()
            End If
        End If

        ' The last winner stays on screen until ResetAnnimation disposes it.
        If ClubRaffleMain.availPrizes <= 0 Or ClubRaffleMain.listofTickets.Count = 0 Then
            finishDraw()
            Exit Sub
        End If
        If frmWinnerDisplay.Visible Then frmWinnerDisplay.Dispose()

        ' A reverse draw puts tickets out until no more remain than prizes, and gives an
        ' intermediate prize at each draw number held in revIntPrizes.
        If My.Settings.ActiveDrawType = "Reverse" Then
            Dim drawNumber As Integer = My.Settings.ActiveDrawWinners.Count + 1
            ClubRaffleMain.revIntDraw = 0
            For c As Integer = 1 To ClubRaffleMain.revIntPrizes.Count - 1
                If ClubRaffleMain.revIntPrizes(c) = drawNumber Then
                    ClubRaffleMain.revIntDraw = drawNumber
                    ClubRaffleMain.revIntPos = c
                    ClubRaffleMain.revIntPrizes(c) = 0
                    Exit For
                End If
            Next
            ClubRaffleMain.prizesActive = ClubRaffleMain.revIntDraw > 0 Or ClubRaffleMain.listofTickets.Count <= ClubRaffleMain.availPrizes
        Else
            ClubRaffleMain.prizesActive = True
        End If

        Dim pick As Integer = ClubRaffleMain.raffleRnd.Next(ClubRaffleMain.listofTickets.Count)
        ClubRaffleMain.selectedWinner = ClubRaffleMain.listofTickets(pick)
        ' Item 11 (allow multiple wins) keeps a raffle or member winner in the draw.
        If My.Settings.ActiveDrawType = "Reverse" Or (My.Settings.ActiveDrawType = "Raffle" And My.Settings.raffleSettings(11) = False) Or (My.Settings.ActiveDrawType = "Member" And My.Settings.memberSettings(11) = False) Then
            ClubRaffleMain.listofTickets.RemoveAt(pick)
        End If
        ClubRaffleMain.WinnerSelectedButNotDisplayed = True
        ' frmControl's GO undoes exactly this when it restarts a reverse round.
        If ClubRaffleMain.prizesActive Then
            ClubRaffleMain.PrizeOnOffer += ClubRaffleMain.PrizeDirection
            ClubRaffleMain.availPrizes -= 1
        End If

        For Each frame As Control In Me.Controls
            frame.Visible = frame Is annimation1
        Next
        frameShowing = 1
        If ClubRaffleMain.useSounds And Directory.Exists(ClubRaffleMain.localDirectory) Then
            For Each wav As String In Directory.GetFiles(ClubRaffleMain.localDirectory, "*.wav")
                My.Computer.Audio.Play(wav, AudioPlayMode.Background)
                Exit For
            Next
        End If
        FrameTimer.Interval = ClubRaffleMain.frameMilliseconds
        FrameTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the next frame. After the last one the winner is saved and shown.
    ''' </summary>
    Private Sub FrameTimer_Tick(sender As Object, e As EventArgs) Handles FrameTimer.Tick
        ' A pause stops the frames here, and GO starts this timer again.
        If ClubRaffleMain.pauseTheDraw Or frameShowing = 0 Then
            FrameTimer.Enabled = False
            Exit Sub
        End If
        If frameShowing < ClubRaffleMain.AnnimationPics Then
            Me.Controls("annimation" & frameShowing).Visible = False
            frameShowing += 1
            Me.Controls("annimation" & frameShowing).Visible = True
            Exit Sub
        End If

        FrameTimer.Enabled = False
        frameShowing = 0
        ClubRaffleMain.WinnerSelectedButNotDisplayed = False
        ' Saved at once, so an interrupted draw resumes with the winners already drawn.
        My.Settings.ActiveDrawWinners.Add(ClubRaffleMain.selectedWinner)
        If ClubRaffleMain.revIntDraw > 0 Then
            My.Settings.reverseXtraPrize.Add(ClubRaffleMain.selectedWinner)
            My.Settings.reverseXtraWinUsed.Add(ClubRaffleMain.revIntDraw.ToString)
        End If
        My.Settings.Save()
        frmWinnerDisplay.Show()

        If ClubRaffleMain.useControl And ClubRaffleMain.availPrizes > 0 And ClubRaffleMain.listofTickets.Count > 0 Then
            ClubRaffleMain.pauseTheDraw = True
            frmControl.Button2.Visible = True
            frmControl.Show()
        End If
        AnnimationTimer.Interval = ClubRaffleMain.annimationMilliseconds
        AnnimationTimer.Enabled = True
    End Sub

    Private Sub finishDraw()
        ClubRaffleMain.RaffleActive = False
        My.Settings.ActiveDraw = False
        My.Settings.Save()
        Try
            Dim audit As New StreamWriter(ClubRaffleMain.auditlog, True)
            audit.WriteLine(Now & " : " & My.Settings.ActiveDrawType & " Draw Finished")
            audit.Close()
            Dim report As New StreamWriter(ClubRaffleMain.rptFile, True)
            report.WriteLine("Finish: " & Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt"))
            report.Close()
        Catch ex As Exception
        End Try
        ClubRaffleMain.autoScheduleTimer.Enabled = True
        ClubRaffleMain.ResetAnnimation.Enabled = True
    End Sub

End Class
