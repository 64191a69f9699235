Public Class frmWinners

    Private Sub frmWinners_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The panel keeps its designer height and spans the top of the main window.
        Me.Location = ClubRaffleMain.WinnerPanelPoint
        Me.Width = ClubRaffleMain.WinnerPanelWidth
    End Sub

    ''' <summary>
    ''' One slot a prize, named Prize1 to PrizeN so showWinner finds it by the prize number. Five
    ''' slots fill the width, and more scroll.
    ''' </summary>
    Public Sub LoadPrizes(ByVal prizes As Integer)
        FlowLayoutPanel1.Controls.Clear()
        For i As Integer = 1 To prizes
            FlowLayoutPanel1.Controls.Add(New Label With {.Name = "Prize" & i, .Text = "Prize " & i, .Font = My.Settings.drawnFont,
                .ForeColor = My.Settings.drawnForeColour1, .TextAlign = ContentAlignment.MiddleCenter, .AutoEllipsis = True,
                .Size = New Size(Me.ClientSize.Width \ 5 - 6, Me.ClientSize.Height - 24)})
        Next
    End Sub

    ''' <summary>
    ''' A prize with no slot is skipped, as when a resumed reverse draw calls this while the panel
    ''' is not shown.
    ''' </summary>
    Public Sub showWinner(ByVal winner As String, ByVal prize As Integer)
        If FlowLayoutPanel1.Controls.ContainsKey("Prize" & prize) Then
            FlowLayoutPanel1.Controls("Prize" & prize).Text = "Prize " & prize & ": " & winner
            FlowLayoutPanel1.ScrollControlIntoView(FlowLayoutPanel1.Controls("Prize" & prize))
        End If
    End Sub

End Class
