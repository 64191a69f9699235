' Shows the drawn ticket on a full-size button, records the result and tells the other open forms
' about it. Load reads the selection and flags from ClubRaffleMain, then branches. A prize draw
' goes to both the audit log and the report file, while a non-prize draw marks the ticket as out
' in the audit log only. The button text is then grown to fill the button, the flash timer is
' started, and the result may be spoken. A key press pauses a running raffle and opens the control
' form.
Imports System.Drawing
Imports System.IO

Public Class frmWinnerDisplay

    Private Sub frmWinnerDisplay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim voice As New System.Speech.Synthesis.SpeechSynthesizer

        Me.Size = New Size(My.Forms.ClubRaffleMain.AnnimationWidth, My.Forms.ClubRaffleMain.AnnimationHeight)
        button1.Text = ClubRaffleMain.selectedWinner
        Button1.Font = My.Settings.drawnFont
        Button1.ForeColor = My.Settings.drawnForeColour1
        Me.BringToFront()

        Dim name As String = Me.Button1.Text
        Dim bigfont As Font
        Dim size As Single = Button1.Font.Size
        Dim g As Graphics = Button1.CreateGraphics
        Dim prizeline As String

        If ClubRaffleMain.prizesActive Then
            ' Hyphens in the ticket text become commas in the spoken line, and the same swap is
            ' made in the "is OUT" branch.
            prizeline = "And the winner is," & (Me.Button1.Text.Replace("-", ","))

            Dim audit As New StreamWriter(ClubRaffleMain.auditlog, True)
            audit.WriteLine(Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt") & "Winner of Prize " & ClubRaffleMain.PrizeOnOffer & " won by " & Me.Button1.Text)
            audit.Close()

      ' Only prize number 1 sets majorprizewinner; other prizes leave it unchanged.
      If ClubRaffleMain.PrizeOnOffer = 1 Then
        ClubRaffleMain.majorprizewinner = Me.Button1.Text
      End If

      Dim streamwriter1 As New StreamWriter(ClubRaffleMain.rptFile, True)
            streamwriter1.WriteLine("Winner of Prize " & ClubRaffleMain.PrizeOnOffer & " won by " & Me.Button1.Text)

            streamwriter1.Close()
        Else
            prizeline = Me.Button1.Text.Replace("-", ",") + ", is OUT"
            Dim audit As New StreamWriter(ClubRaffleMain.auditlog, True)

            audit.WriteLine(Now & " : " & prizeline)

            audit.Close()
        End If

        Try
            ' If the chosen family cannot build this font in the chosen style, the default control
            ' family is used instead.
            bigfont = New Font(button1.Font.FontFamily, size, button1.Font.Style)   'make as large a font as fits within boundarys
        Catch
            bigfont = New Font(Control.DefaultFont.FontFamily, size)
        End Try

        Dim stringSize = New SizeF()
        stringSize = g.MeasureString(name, bigfont)

        ' The font grows in 0.25 steps until the text reaches the button's width or height. For
        ' example, a 12 pt start on a wide button may stop at 40.25 pt once the width is reached.
        While stringSize.Width < Button1.Width And stringSize.Height < Button1.Height
            size = size + 0.25
            bigfont.Dispose()
            Try
                bigfont = New Font(button1.Font.FontFamily, size, button1.Font.Style)  'make as large a font as fits within boundarys
            Catch
                bigfont = New Font(Control.DefaultFont.FontFamily, size)
            End Try
            stringSize = g.MeasureString(name, bigfont)
        End While
        ' The final size is 10 pt below the size where the loop stopped, so 40.25 becomes 30.25.
        button1.Font = New Font(bigfont.FontFamily, size - 10, bigfont.Style) 'leave a margin
        g.Dispose() : bigfont.Dispose()

        timer1.Enabled = True

        If ClubRaffleMain.useSpeech Then
            voice.Volume = 100
            voice.SpeakAsync(prizeline)
        End If

        If frmWinners.Visible And ClubRaffleMain.prizesActive Then

            frmWinners.showWinner(Button1.Text, ClubRaffleMain.PrizeOnOffer)
        End If

        If frmBigBoard.Visible Then
            frmBigBoard.cancelTicket(Button1.Text)
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick swaps between the two drawn colours, so the name flashes; if both settings are
        ' equal, nothing visibly changes.
        If Button1.ForeColor <> My.Settings.drawnForeColour1 Then
            Button1.ForeColor = My.Settings.drawnForeColour1
        Else
            Button1.ForeColor = My.Settings.drawnForeColour2
        End If
    End Sub

    Private Sub frmWinnerDisplay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        ' Key presses do nothing unless a raffle is running.
        If ClubRaffleMain.RaffleActive Then

            ClubRaffleMain.pauseTheDraw = True
            frmControl.Button2.Visible = False
            frmControl.Show()
        End If
    End Sub
End Class
