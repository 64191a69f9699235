' Builds a grid of ticket buttons that fills the form. Load takes the board's position, size and
' ticket count from ClubRaffleMain, picks columns and rows, sizes Ticket1 and copies its look into
' new buttons added to BigBoardFlowPanel, then grows each button's font to fit. Integer division
' leaves spare pixels, so the last columns and rows get one extra pixel each and the grid reaches
' the form's edges. Clicking a button (rebuyTicket) takes that ticket out of the draw or puts it
' back, updating listofTickets, saved settings and the audit log. cancelTicket colours a matching
' ticket red here, or passes it to frmBigBoardXtra.
Imports System.IO
Imports System.Drawing.Text
Imports System.Security.Cryptography
Public Class frmBigBoard
    
    ''' <summary>
    ''' Grid shape, set once in Load; tickTotal is set only on the branch that allows several
    ''' tickets per row.
    ''' </summary>
    Public tickRows As Integer
    Public tickPerRow As Integer
    Public tickTotal As Integer
    Public tickHeight As Integer
    Public tickWidth As Integer
    ''' <summary>
    ''' Pixels left after whole-size tickets fill the form; buttons in the last sparepixelX columns
    ''' and last sparepixelY rows get one extra pixel.
    ''' </summary>
    Public sparepixelX As Integer
    Public sparepixelY As Integer
    ''' <summary>
    ''' 1-based column and row of the next button to add, advanced after each Add.
    ''' </summary>
    Public pixelCol As Integer
    Public pixelRow As Integer
    ''' <summary>
    ''' Needs BigBoardPoint, the board size, bigboardTicks and listofTickets set first;
    ''' listofTickets must hold at least bigboardTicks entries, since ticket n reads Item(n - 1).
    ''' </summary>
    Private Sub frmBigBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

       
        Me.Location = ClubRaffleMain.BigBoardPoint
        Me.Size = New Size(ClubRaffleMain.BigBoardWidth, ClubRaffleMain.BigBoardHeight)
        'Need to determine tickets to place first' Going to use the buyin button as there may or may not be a group and a special will only be a '1 of'
        tickRows = Me.Height / 20
        tickPerRow = IIf((ClubRaffleMain.bigboardTicks / tickRows) < 1, 1, ClubRaffleMain.bigboardTicks / tickRows)
        ' Fewer tickets than 20-pixel rows: one ticket per row, each as tall as fits. E.g. Height
        ' 400 and 10 tickets: tickHeight climbs to 40 (40*10 is not below 400), then steps back to
        ' 39.
        If (((ClubRaffleMain.bigboardTicks / tickRows) < 1)) Then
            tickPerRow = 1
            tickRows = ClubRaffleMain.bigboardTicks
            tickHeight = 5
            Do While (tickHeight * tickRows) < Me.Height
                tickHeight += 1
            Loop
            tickHeight -= 1
            ' tickWidth starts from its current value and climbs until it reaches Me.Width, then
            ' steps back to leave Width - 1.
            Do While (tickWidth * tickPerRow) < Me.Width
                tickWidth += 1
            Loop
            tickWidth -= 1
        Else 'Normal way to draw
            tickTotal = ClubRaffleMain.bigboardTicks
            ' Determine number of tickets per row
            Select Case tickTotal
                Case Is <= 35
                    tickPerRow = 2
                Case 36 To 63
                    tickPerRow = 3
                Case 64 To 99
                    tickPerRow = 4
                Case 100 To 143
                    tickPerRow = 5
                Case 144 To 195
                    tickPerRow = 6
                Case 196 To 255
                    tickPerRow = 8
                Case 256 To 323
                    tickPerRow = 10
                Case 324 To 399
                    tickPerRow = 11
                Case 400 To 483
                    tickPerRow = 12
                Case 484 To 575
                    tickPerRow = 13
                Case 576 To 675
                    tickPerRow = 14
                Case 676 To 783
                    tickPerRow = 15
                Case 784 To 899
                    tickPerRow = 16
                Case 900 To 1023
                    tickPerRow = 17
                Case 1024 To 1155
                    tickPerRow = 18
                Case 1156 To 1295
                    tickPerRow = 19
                Case 1296 To 1443
                    tickPerRow = 20
                Case 1444 To 1599
                    tickPerRow = 21
                Case 1600 To 1763
                    tickPerRow = 22
                Case 1764 To 1935
                    tickPerRow = 23
                Case 1936 To 2115
                    tickPerRow = 24
                Case 2116 To 2303
                    tickPerRow = 25
                Case 2304 To 2499
                    tickPerRow = 26
                Case 2500 To 2703
                    tickPerRow = 27
                Case 2704 To 2915
                    tickPerRow = 28
                Case 2916 To 3135
                    tickPerRow = 29
                Case 3136 To 3363
                    tickPerRow = 30
                Case 3364 To 3599
                    tickPerRow = 31
                Case 3600 To 3843
                    tickPerRow = 32
                Case 3844 To 4095
                    tickPerRow = 33
                Case 4096 To 4355
                    tickPerRow = 34
                Case 4356 To 4623
                    tickPerRow = 35
                Case 4624 To 4899
                    tickPerRow = 36
                Case 4900 To 5183
                    tickPerRow = 37
                Case Else
                    tickPerRow = 38
            End Select
            ' Rows round up so a partial last row still gets space; 152 tickets at 6 per row gives
            ' 26 rows, and a 1000 x 780 form then gives tickHeight 30 and tickWidth 166.
            tickRows = Math.Ceiling(ClubRaffleMain.bigboardTicks / tickPerRow)
            tickHeight = Math.Floor(Me.Height / tickRows)
            tickWidth = Math.Floor(Me.Width / tickPerRow)
            'When using tickWidth you need to also check to be sure you have enough room for the tickes regularly spaced
            If (ClubRaffleMain.BigBoardXtra = True) Then
                Dim fillcols As Integer = tickRows * tickPerRow - ClubRaffleMain.bigboardTicks
                ClubRaffleMain.bigboardTicks += fillcols
                ClubRaffleMain.bigboardXtraTicks -= fillcols
            End If
        End If
        BigBoardFlowPanel.Width = Me.Width
        'Put in spare pixels so we don't overhang bigboard
        sparepixelX = Me.Width - (tickPerRow * tickWidth)
        sparepixelY = Me.Height - (tickRows * tickHeight)
        pixelCol = 2 'Init becasue Ticket1 is 1
        pixelRow = 1
        ' With one ticket per row, Ticket1 fills row 1 and the next ticket starts row 2.
        If tickPerRow = 1 Then pixelCol = 1 : pixelRow = 2
        ' Ticket1 is the template: its size and look are copied to each generated button, and it
        ' never gets a spare pixel.
        Ticket1.Width = tickWidth
        Ticket1.Height = tickHeight
        Ticket1.Text = ClubRaffleMain.listofTickets.Item(0)
        AddHandler Ticket1.Click, AddressOf rebuyTicket
        Dim string_size As New SizeF
        Dim txt As String
        Dim gr As Graphics
        Dim fnt As Font
        Dim sz As SizeF
        Dim new_size As Single


        string_size = New SizeF()  'Did I have to figure this out on my own? Where was this in the FAQ?
        ' Layout is held while buttons are added so the panel arranges them once; zero margins
        ' keep buttons edge to edge so each row wraps at the panel width.
        BigBoardFlowPanel.SuspendLayout()
        Dim CustomMargin As New Padding
        CustomMargin.All = 0
        For tickIndex As Integer = 2 To ClubRaffleMain.bigboardTicks
            Dim button1 As New Button
            button1.Name = ("Ticket" & tickIndex)
            button1.Text = ClubRaffleMain.listofTickets.Item(tickIndex - 1)
            button1.Font = Ticket1.Font
            button1.TextAlign = Ticket1.TextAlign
            button1.AutoEllipsis = Ticket1.AutoEllipsis
            button1.UseCompatibleTextRendering = Ticket1.UseCompatibleTextRendering

            button1.Width = Ticket1.Width
            button1.Height = Ticket1.Height
            ' With 4 spare pixels and 6 columns, columns 3 to 6 are 167 wide, so 2*166 + 4*167 =
            ' 1000. In the one-per-row case spare X is 1 and the test is pixelCol > 0, so each
            ' added button reaches the full width.
            If pixelCol > (tickPerRow - sparepixelX) Then
                button1.Width += 1
            End If
            If pixelRow > (tickRows - sparepixelY) Then
                button1.Height += 1
            End If
            button1.ForeColor = Ticket1.ForeColor
            button1.BackColor = Ticket1.BackColor
            button1.FlatStyle = Ticket1.FlatStyle
            button1.FlatAppearance.BorderColor = Ticket1.FlatAppearance.BorderColor
            button1.FlatAppearance.BorderSize = Ticket1.FlatAppearance.BorderSize
            button1.FlatAppearance.CheckedBackColor = Ticket1.FlatAppearance.CheckedBackColor
            button1.FlatAppearance.MouseDownBackColor = Ticket1.FlatAppearance.MouseDownBackColor
            button1.FlatAppearance.MouseOverBackColor = Ticket1.FlatAppearance.MouseOverBackColor
            button1.Margin = CustomMargin
            button1.UseVisualStyleBackColor = Ticket1.UseVisualStyleBackColor
            button1.Enabled = Ticket1.Enabled
            ' Turned off after being copied; the font loop below sizes the text to fit instead.
            button1.AutoEllipsis = False
            AddHandler button1.Click, AddressOf rebuyTicket
            BigBoardFlowPanel.Controls.Add(button1)

            ' Wrap after the last column so the spare-pixel tests see the right column and row.
            If (pixelCol = tickPerRow) Then
                pixelCol = 1
                pixelRow += 1
            Else
                pixelCol += 1
            End If
        Next
        BigBoardFlowPanel.ResumeLayout(True)
        BigBoardFlowPanel.PerformLayout()
        ' Every control in the panel is cast to Button. Each font starts at 4 points and grows by
        ' 0.25 while the text stays under the button's height less 7 and width less 10, up to 100;
        ' the last step is then undone. If 4 points already does not fit, the size becomes 3.75.
        For Each eachButton As Button In BigBoardFlowPanel.Controls
            txt = eachButton.Text
            gr = eachButton.CreateGraphics()
            new_size = 4
            fnt = New Font(eachButton.Font.FontFamily, new_size)
            sz = gr.MeasureString(txt, fnt)
            While sz.Height < eachButton.Height - 7 And sz.Width < eachButton.Width - 10 And new_size < 100

                new_size = new_size + 0.25
                fnt.Dispose()
                fnt = New Font(eachButton.Font.FontFamily, new_size)
                sz = gr.MeasureString(txt, fnt)
            End While

            new_size = new_size - 0.25
            eachButton.Font = New Font(eachButton.Font.FontFamily, new_size)
            gr.Dispose() : fnt.Dispose()

        Next
    End Sub
    ''' <summary>
    ''' Acts only when reverseSettings(14) is true and frmControl is visible. A black button counts
    ''' as in the draw and is taken out (turned red); a button of any other colour is put back
    ''' (turned black). Both paths set ReverseRedraw.
    ''' </summary>
    Private Sub rebuyTicket(sender As System.Object, e As System.EventArgs)
        Dim b As Button = DirectCast(sender, Button)
        ' A selected winner not yet shown counts toward the tickets left: 5 listed tickets plus a
        ' pending winner against 6 prizes gives 6 <= 6, so the removal is refused.
        Dim ticketCount As Integer = ClubRaffleMain.listofTickets.Count
        If ClubRaffleMain.WinnerSelectedButNotDisplayed Then
            ticketCount += 1
        End If
        If CBool(My.Settings.reverseSettings(14)) And frmControl.Visible Then
            If b.BackColor = Color.Black Then
                ' A ticket can be taken out only while the draw holds more tickets than prizes.
                If ticketCount <= ClubRaffleMain.availPrizes Then
                    MsgBox("You must have more tickets to draw from than prizes available.", MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
                ClubRaffleMain.ReverseRedraw = True
                b.BackColor = Color.Red
                b.ForeColor = Color.White
                b.FlatAppearance.MouseDownBackColor = Color.Red
                b.FlatAppearance.MouseOverBackColor = Color.Red
                ' The pending winner only has its flag cleared; any other ticket moves from
                ' listofTickets into the saved ActiveDrawWinners list, saved at once so the change
                ' persists.
                If b.Text = ClubRaffleMain.selectedWinner Then
                    ClubRaffleMain.WinnerSelectedButNotDisplayed = False
                    'no matter where selected from, this removes it.  MUST have been selected.  . . . could be possible from bigboard button then selected, and then put back.  If you put back you have to take it back out
                Else
                    ClubRaffleMain.listofTickets.Remove(b.Text)
                    My.Settings.ActiveDrawWinners.Add(b.Text)
                    My.Settings.Save()
                End If
                ' Each toggle appends a timestamped line to the audit log, which StreamWriter
                ' creates if it is absent.
                Dim swAddLine As New StreamWriter(ClubRaffleMain.auditlog, True)
                swAddLine.WriteLine(Now & " : " & b.Text & " is being removed from the Draw")
                swAddLine.Close()
            Else
                ' Reverses the removal: the pending winner gets its flag back; other tickets
                ' return to listofTickets and leave ActiveDrawWinners.
                ClubRaffleMain.ReverseRedraw = True
                b.BackColor = Color.Black
                b.ForeColor = Color.White
                b.FlatAppearance.MouseDownBackColor = Color.Black
                b.FlatAppearance.MouseOverBackColor = Color.Black
                If b.Text = ClubRaffleMain.selectedWinner Then
                    ClubRaffleMain.WinnerSelectedButNotDisplayed = True
                Else
                    ClubRaffleMain.listofTickets.Add(b.Text)
                    My.Settings.ActiveDrawWinners.Remove(b.Text)
                    My.Settings.Save()
                End If
                Dim swAddLine As New StreamWriter(ClubRaffleMain.auditlog, True)
                swAddLine.WriteLine(Now & " : " & b.Text & " is being put back into the Draw")
                swAddLine.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns every button whose text equals ticket red, duplicates included, leaving ForeColor and
    ''' listofTickets unchanged. When no button matches, the ticket goes to frmBigBoardXtra if that
    ''' form is visible; otherwise nothing happens.
    ''' </summary>
    Public Sub cancelTicket(ticket As String)
        Dim buttonFound As Boolean = False
        For Each b As Button In BigBoardFlowPanel.Controls
            If b.Text = ticket Then
                b.BackColor = Color.Red
                b.FlatAppearance.MouseDownBackColor = Color.Red
                b.FlatAppearance.MouseOverBackColor = Color.Red
                buttonFound = True
            End If

        Next
        If buttonFound = False Then
            If frmBigBoardXtra.Visible Then
                frmBigBoardXtra.cancelTicket(ticket)
            End If
        End If
    End Sub
    
End Class
