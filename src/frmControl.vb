Public Class frmControl

    ''' <summary>
    ''' After reverse-draw edits, returns the withheld winner to the list and gives back the prize
    ''' of a round whose winner was not yet shown before restarting the animation. Otherwise it
    ''' just resumes frames. Dispose closes the window, which ends board edits.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If My.Settings.ActiveDrawType = "Reverse" And ClubRaffleMain.ReverseRedraw Then
            frmAnnimation.AnnimationTimer.Enabled = True
            ClubRaffleMain.ReverseRedraw = False
            If ClubRaffleMain.WinnerSelectedButNotDisplayed Then
                ClubRaffleMain.listofTickets.Add(ClubRaffleMain.selectedWinner)
            End If
            If ClubRaffleMain.prizesActive And frmAnnimation.frameShowing > 0 Then
                ClubRaffleMain.availPrizes += 1
                ClubRaffleMain.PrizeOnOffer -= ClubRaffleMain.PrizeDirection
                If ClubRaffleMain.revIntDraw > 0 Then
                    ClubRaffleMain.revIntPrizes(ClubRaffleMain.revIntPos) = ClubRaffleMain.revIntDraw
                End If
            End If
        Else
            frmAnnimation.FrameTimer.Enabled = True
        End If
        ClubRaffleMain.pauseTheDraw = False
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Only raises the redraw flag. No timer restarts and pauseTheDraw is left unchanged.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ClubRaffleMain.reDrawTicket = True
        Me.Dispose()
    End Sub

    Private Sub frmControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Bottom-right corner, 10 pixels in from each edge.
        Dim cX As Integer = ClubRaffleMain.screenWidth - Me.Width - 10
        Dim cY As Integer = ClubRaffleMain.screenHeight - Me.Height - 10
        Me.Location = New Point(cX, cY)
    End Sub
End Class
