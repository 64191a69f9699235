Imports System.IO

''' <summary>
''' Full screen on the display monitor: the screen saver picture moves around until a key or a
''' mouse click closes it. A countdown or a scheduled draw disposes it.
''' </summary>
Public Class frmScreenSaver

    Dim stepX As Integer = 4
    Dim stepY As Integer = 4

    Private Sub frmScreenSaver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This points the form to the monitor set for the display, as frmCountdown does.
        Me.WindowState = FormWindowState.Normal
        Me.SetDesktopLocation(Screen.AllScreens(ClubRaffleMain.DispMonitor).WorkingArea.Location.X, 0)
        Me.WindowState = FormWindowState.Maximized
        Me.BackColor = My.Settings.scrnSaverColour
        If File.Exists(My.Settings.scrnSaverImage) Then
            PictureBox1.Image = Image.FromFile(My.Settings.scrnSaverImage)
        Else
            PictureBox1.Image = My.Resources.V3Logo
        End If
        MoveTimer.Enabled = True
    End Sub

    Private Sub MoveTimer_Tick(sender As Object, e As EventArgs) Handles MoveTimer.Tick
        ' The picture turns back at each edge of the screen.
        If PictureBox1.Left + stepX < 0 Or PictureBox1.Right + stepX > Me.ClientSize.Width Then stepX = -stepX
        If PictureBox1.Top + stepY < 0 Or PictureBox1.Bottom + stepY > Me.ClientSize.Height Then stepY = -stepY
        PictureBox1.Location = New Point(PictureBox1.Left + stepX, PictureBox1.Top + stepY)
    End Sub

    Private Sub CloseSaver(sender As Object, e As EventArgs) Handles MyBase.KeyDown, MyBase.MouseClick, PictureBox1.MouseClick
        MoveTimer.Enabled = False
        Me.Dispose()
    End Sub

End Class
