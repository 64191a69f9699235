' Builds an extra board of ticket buttons that continues numbering after the main board and copies
' the look of frmBigBoard's Ticket1 button. Load places the window under the animation form, lays
' out a grid with twice the main board's columns, spreads leftover pixels over edge buttons, then
' enlarges each button's font to fit its text. rebuyTicket is the shared click handler: it
' switches a ticket between black (in the draw) and red (removed), updating ClubRaffleMain's list,
' the saved settings and the audit log. cancelTicket turns any button with a given text red.
Imports System.IO
Imports System.Runtime.CompilerServices

Public Class frmBigBoardXtra


    Dim tickRows As Integer
    Dim tickPerRow As Integer
    Dim tickHeight As Integer
    Dim tickWidth As Integer
    ''' <summary>
    ''' Leftover pixels after the grid is filled; X1/Y1 go to the first columns or rows, and X/Y
    ''' then go to the last ones.
    ''' </summary>
    Dim sparepixelX As Integer
    Dim sparepixelY As Integer
    Dim sparepixelX1 As Integer
    Dim sparepixelY1 As Integer
    ''' <summary>
    ''' 1-based grid position of the next button, used to decide which buttons get an extra pixel.
    ''' </summary>
    Dim pixelCol As Integer
    Dim pixelRow As Integer

    Private Sub frmBigBoardXtra_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        'Position the board
        Me.Location = New Point(ClubRaffleMain.AnnimationPoint.X, ClubRaffleMain.AnnimationPoint.Y + frmAnnimation.Height)

        'size it to the annimation screen
        Me.Size = New Size(frmAnnimation.Width + frmBigBoard.Width, ClubRaffleMain.BigBoardHeight - 2)

        tickRows = frmBigBoard.tickRows
        tickPerRow = frmBigBoard.tickPerRow * 2
        tickHeight = frmBigBoard.tickHeight
        tickWidth = frmBigBoard.tickWidth

        Me.BigBoardFlowPanel.Width = Me.Width

        sparepixelX = Me.Width - (tickPerRow * tickWidth)
        sparepixelY = Me.Height - (tickRows * tickHeight)

        ' Example: width 1003, 20 per row, 50 wide gives 3 spare; X1 = 1 and X = 2, so column 1
        ' and columns 19–20 each gain a pixel, which fills the width exactly.
        sparepixelX1 = Math.Floor(sparepixelX / 2)
        sparepixelX = sparepixelX - sparepixelX1

        sparepixelY1 = Math.Floor(sparepixelY / 2)
        sparepixelY = sparepixelY - sparepixelY1

        pixelCol = 1
        pixelRow = 1

        Dim textstringSize As New SizeF
        BigBoardFlowPanel.SuspendLayout()
        ' Numbers continue after the main board's tickets; listofTickets is read at ticknum - 1
        ' because it is zero-based.
        For ticknum = (ClubRaffleMain.bigboardTicks + 1) To (ClubRaffleMain.bigboardTicks + ClubRaffleMain.bigboardXtraTicks)

            Dim BoardTicket As New Button

            With BoardTicket
                .Name = "Ticket" & ticknum
                .Text = ClubRaffleMain.listofTickets(ticknum - 1)
                .Font = frmBigBoard.Ticket1.Font
                .TextAlign = frmBigBoard.Ticket1.TextAlign
                .AutoEllipsis = frmBigBoard.Ticket1.AutoEllipsis
                .UseCompatibleTextRendering = frmBigBoard.Ticket1.UseCompatibleTextRendering

                .Width = frmBigBoard.Ticket1.Width
                .Height = frmBigBoard.Ticket1.Height

                If pixelCol > tickPerRow - sparepixelX Then
                    .Width += 1
                End If
                If pixelRow > tickRows - sparepixelY Then
                    .Height += 1
                End If
                If pixelCol <= sparepixelX1 Then
                    .Width += 1
                End If
                If pixelRow <= sparepixelY1 Then
                    .Height += 1
                End If
                .ForeColor = frmBigBoard.Ticket1.ForeColor
                .BackColor = frmBigBoard.Ticket1.BackColor
                .FlatStyle = frmBigBoard.Ticket1.FlatStyle
                .FlatAppearance.BorderColor = frmBigBoard.Ticket1.FlatAppearance.BorderColor
                .FlatAppearance.BorderSize = frmBigBoard.Ticket1.FlatAppearance.BorderSize
                .FlatAppearance.CheckedBackColor = frmBigBoard.Ticket1.FlatAppearance.CheckedBackColor
                .FlatAppearance.MouseDownBackColor = frmBigBoard.Ticket1.FlatAppearance.MouseDownBackColor
                .FlatAppearance.MouseOverBackColor = frmBigBoard.Ticket1.FlatAppearance.MouseOverBackColor
                ' Zero margin lets the flow panel pack buttons edge to edge, so the widened widths
                ' add up to the panel width.
                .Margin = New Padding With {.All = 0}
                .UseVisualStyleBackColor = frmBigBoard.Ticket1.UseVisualStyleBackColor
                .Enabled = frmBigBoard.Ticket1.Enabled
                .AutoEllipsis = False
                AddHandler .Click, AddressOf rebuyTicket
                BigBoardFlowPanel.Controls.Add(BoardTicket)
                ' Wraps to column 1 of the next row after tickPerRow buttons, matching where the
                ' flow panel breaks lines.
                If pixelCol = tickPerRow Then
                    pixelCol = 1
                    pixelRow += 1
                Else
                    pixelCol += 1
                End If
            End With
        Next
        BigBoardFlowPanel.ResumeLayout(True)
        BigBoardFlowPanel.PerformLayout()
        ' The font grows in 0.25 pt steps from 4 pt while the text still fits with 7 px vertical
        ' and 10 px horizontal padding, up to 100 pt. The loop stops at the first size that does
        ' not fit, so stepping back gives the last size that fit. For example, if 12 pt fits and
        ' 12.25 does not, the button gets 12 pt.
        For Each ticketButton As Button In BigBoardFlowPanel.Controls
            Dim txt As String = ticketButton.Text
            Dim g As Graphics = ticketButton.CreateGraphics()
            Dim sizing As Single = 4
            Dim textFont As New Font(ticketButton.Font.FontFamily, sizing)

            textstringSize = g.MeasureString(txt, textFont)
            While textstringSize.Height < (ticketButton.Height - 7) And textstringSize.Width < (ticketButton.Width - 10) And sizing < 100
                sizing += 0.25
                textFont.Dispose()
                textFont = New Font(ticketButton.Font.FontFamily, sizing)
                textstringSize = g.MeasureString(txt, textFont)
            End While
            sizing -= 0.25
            ticketButton.Font = New Font(ticketButton.Font.FontFamily, sizing)
            g.Dispose() : textFont.Dispose()
        Next

    End Sub

    ''' <summary>
    ''' Acts only while setting 14 of reverseSettings is on and the control window is shown. It also
    ''' sets ReverseRedraw so that frmControl restarts the animation.
    ''' </summary>
    Private Sub rebuyTicket(sender As Object, e As EventArgs)
        Dim selected As Button = sender
        ' The held-back winner is tracked by a flag, not by list membership, so it is counted
        ' here. For example, 5 listed plus the held winner gives 6; with 6 prizes left, removing
        ' another ticket is refused.
        Dim tot As Integer = ClubRaffleMain.listofTickets.Count
        If ClubRaffleMain.WinnerSelectedButNotDisplayed Then
            tot += 1
        End If

        If My.Settings.reverseSettings(14) = True And frmControl.Visible = True Then
            If selected.BackColor = Color.Black Then   'Remove from draw
                If tot = ClubRaffleMain.availPrizes Then
                    MsgBox("You must have more tickets to draw from than prizes available.", MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
                ClubRaffleMain.ReverseRedraw = True
                selected.BackColor = Color.Red
                selected.ForeColor = Color.White
                selected.FlatAppearance.MouseDownBackColor = Color.Red
                selected.FlatAppearance.MouseOverBackColor = Color.Red
                ' For the held-back winner only the flag is cleared; frmControl puts it back in
                ' the list only when the flag is set.
                If selected.Text = ClubRaffleMain.selectedWinner Then
                    ClubRaffleMain.WinnerSelectedButNotDisplayed = False
                Else
                    ' The removal is saved to ActiveDrawWinners so that it persists in the
                    ' settings.
                    ClubRaffleMain.listofTickets.Remove(selected.Text)
                    My.Settings.ActiveDrawWinners.Add(selected.Text)
                    My.Settings.Save()
                End If
                ' Opens the audit log in append mode and adds one timestamped line per toggle.
                Dim sw As StreamWriter = New StreamWriter(ClubRaffleMain.auditlog, True)
                sw.WriteLine(Now & " : " & selected.Text & " is being removed from the Draw")
                sw.Close()
            Else
                ClubRaffleMain.ReverseRedraw = True
                selected.BackColor = Color.Black
                selected.ForeColor = Color.White
                selected.FlatAppearance.MouseDownBackColor = Color.Black
                selected.FlatAppearance.MouseOverBackColor = Color.Black
                If selected.Text = ClubRaffleMain.selectedWinner Then
                    ClubRaffleMain.WinnerSelectedButNotDisplayed = True
                Else
                    ClubRaffleMain.listofTickets.Add(selected.Text)
                    My.Settings.ActiveDrawWinners.Remove(selected.Text)
                    My.Settings.Save()
                End If
                Dim sw As StreamWriter = New StreamWriter(ClubRaffleMain.auditlog, True)
                sw.WriteLine(Now & " : " & selected.Text & " is being put back into the Draw")
                sw.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Matches by button text and changes only the background and hover colours; the text colour is
    ''' left as it is.
    ''' </summary>
    Public Sub cancelTicket(ticket As String)
        For Each selected As Button In BigBoardFlowPanel.Controls
            If selected.Text = ticket Then
                selected.BackColor = Color.Red
                selected.FlatAppearance.MouseDownBackColor = Color.Red
                selected.FlatAppearance.MouseOverBackColor = Color.Red
            End If
        Next
    End Sub
End Class
