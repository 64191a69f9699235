' Shows a full-screen countdown with a caption on one button and the remaining seconds on another,
' and enlarges each button's font to fill it. It reads and decrements the shared seconds counter
' on ClubRaffleMain, and uses that class's sound and display-monitor settings. Loading the form
' stops the screen saver timer and closes the screen saver form if it is showing. When the counter
' is already zero at a tick, the form stops its timer, enables the animation form's timer and
' disposes itself, handing control to the animation.
Imports System.Windows.Forms
Public Class frmCountdown
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The counter is decremented before it is shown, so a start of 3 displays 2, 1, 0, and the
        ' tick after that ends the countdown.
        If ClubRaffleMain.countdownsecs > 0 Then
            ClubRaffleMain.countdownsecs -= 1
            Button2.Text = CStr(ClubRaffleMain.countdownsecs)
            If ClubRaffleMain.useSounds Then
                My.Computer.Audio.Play(My.Resources.beep, AudioPlayMode.Background)
            End If
        Else
            ' Stopping the timer first keeps further ticks from reaching a disposed form.
            Timer1.Enabled = False
            frmAnnimation.AnnimationTimer.Enabled = True
            Me.Dispose()
        End If
    End Sub

    Private Sub frmCountdown_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClubRaffleMain.ScreenSaver.Enabled = False
        If frmScreenSaver.Visible = True Then
            frmScreenSaver.Dispose()
        End If
        ' This points the form to the monitor set for the display
        Me.WindowState = FormWindowState.Normal
        ' DispMonitor must be a valid index into Screen.AllScreens, or this throws.
        Me.SetDesktopLocation(Screen.AllScreens(ClubRaffleMain.DispMonitor).WorkingArea.Location.X, 0)
        Me.WindowState = FormWindowState.Maximized

        Button1.Text = ClubRaffleMain.countdowntxt
        ' With zero seconds, a hint replaces the number, and the first tick ends the countdown
        ' straight away.
        If ClubRaffleMain.countdownsecs = 0 Then
            Button2.Text = "(The more prizes and tickets you have the longer this will take!)"
        Else
            Button2.Text = CStr(ClubRaffleMain.countdownsecs)
        End If

        Dim sTxt1 As String = Button1.Text      'Set Text
        Dim sTxt2 As String = Button2.Text      'Set Text
        Dim gr1 As Graphics = Button1.CreateGraphics
        Dim gr2 As Graphics = Button2.CreateGraphics
        Dim Size1 As Single = Button1.Font.Size          'starting size
        Dim Size2 As Single = Button2.Font.Size          'starting size
        Dim fnt As Font
        Try
            fnt = New Font(Button1.Font.FontFamily, Size1)
        Catch
            fnt = New Font(Control.DefaultFont.FontFamily, Size1)
        End Try
        Dim sz As New SizeF
        Dim fnt2 As Font
        Dim sz2 As New SizeF


        sz = gr1.MeasureString(sTxt1, fnt)                        'measure string
        ' The font grows one point at a time until the text reaches the button's width or height.
        While sz.Width < Button1.Width And sz.Height < Button1.Height 'loop until
            Size1 += 1                                              'String too big
            fnt.Dispose()
            Try                                                     'Increment font size
                fnt = New Font(Button1.Font.FontFamily, Size1)
            Catch
                fnt = New Font(Control.DefaultFont.FontFamily, Size1)
            End Try                                                 'Ceate new font with
            sz = gr1.MeasureString(sTxt1, fnt)                      'incremeted size and remeasure
        End While
        ' The loop exits at the first size that no longer fits, and the font is set five points
        ' below that. For example, if 40 points first overflows, the font becomes 35 points.
        Button1.Font = New Font(fnt.FontFamily, (Size1 - 5))        'Truncate font to last successful size

        If Not Button2.Text = "" Then                                'See if there is a sTxt2
            Try
                fnt2 = New Font(Button2.Font.FontFamily, Size2)
            Catch
                fnt2 = New Font(Control.DefaultFont.FontFamily, Size2)
            End Try
            sz2 = gr2.MeasureString(sTxt2, fnt2)                        'measure string
            While sz2.Width < Button2.Width And sz2.Height < Button2.Height 'loop until
                Size2 += 1                                              'String too big
                fnt2.Dispose()
                Try                                                     'Increment font size
                    fnt2 = New Font(Button2.Font.FontFamily, Size2)
                Catch
                    fnt2 = New Font(Control.DefaultFont.FontFamily, Size2)
                End Try                                                 'Ceate new font with
                sz2 = gr2.MeasureString(sTxt2, fnt2)                       'incremeted size and remeasure
            End While
            Button2.Font = New Font(fnt2.FontFamily, (Size2 - 5))
        End If
        gr1.Dispose() : gr2.Dispose() : fnt.Dispose()
        Me.BringToFront()
        Me.Refresh()
        ' This beep marks the starting value, and each tick plays it again.
        If ClubRaffleMain.useSounds Then
            My.Computer.Audio.Play(My.Resources.beep, AudioPlayMode.Background)
        End If
    End Sub
End Class
