''' <summary>
''' Main-window tests, each run on the UI thread through UiThread.Run, start the program, drive menu
''' items and dialogs with PerformClick, and raise protected mouse events through Raise. They check
''' three things: saving welcome settings replaces the animation window, the random check counts
''' every draw and disposes the labels of the previous run, and an unlocked menu hides and comes
''' back from the top strip.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Finds a protected handler such as OnMouseLeave by name through reflection and calls it with
    ''' EventArgs.Empty, as if the event had happened. Only handlers that take a plain EventArgs
    ''' fit.
    ''' </summary>
    Friend Shared Sub Raise(control As Control, handler As String)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub WelcomeSettingsSaveReopensTheWelcomeScreen()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         Dim picture = Path.Combine(Path.GetTempPath(), "welcome.png")
                         Using image As New Bitmap(40, 20) : image.Save(picture) : End Using
                         ' The form instance is taken before the save, so it can be checked as
                         ' disposed once saving builds a new one.
                         Dim old = ClubRaffle.My.MyProject.Forms.frmAnnimation
                         Dim save As New Timer With {.Interval = 300, .Enabled = True}
                         AddHandler save.Tick, Sub()
                                                   save.Stop()
                                                   Dim dialog = ClubRaffle.My.MyProject.Forms.frmWelcomeSettings
                                                   dialog.ImageFilePath.Text = picture
                                                   dialog.Image40perBtn.Checked = True
                                                   dialog.WelcomeSettingsSave.PerformClick()
                                               End Sub
                         UiThread.Main.WelcomeConfigMenu.PerformClick()
                         Dim shown = ClubRaffle.My.MyProject.Forms.frmAnnimation
                         Assert.True(old.IsDisposed)
                         Assert.True(shown.Visible)
                         Assert.NotNull(shown.PictureBox1.Image)
                         ' The values compare as numbers to one decimal place, so whole pixels
                         ' must match: a window 500 wide needs a picture 200 wide.
                         Assert.Equal(shown.Width * 40 \ 100, shown.PictureBox1.Width, 1)
                     End Sub)
    End Sub

    <Fact>
    Public Sub RandomCheckCountsEachEntryAndDisposesTheLastRun()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         UiThread.Main.RandomCheckToolStripMenuItem.PerformClick()
                         Dim check = ClubRaffle.My.MyProject.Forms.frmRandom
                         check.entries.Value = 4
                         check.iterations.Value = 400
                         check.GoTestRnd.PerformClick()
                         Dim first = check.FlowLayoutPanel1.Controls.Cast(Of Control).ToList()
                         ' Each label reads name=count, and the counts over all entries add up to
                         ' the 400 iterations.
                         Assert.Equal(400, first.Sum(Function(l) CInt(l.Text.Split("="c)(1))))
                         check.GoTestRnd.PerformClick()
                         Assert.Equal(4, check.FlowLayoutPanel1.Controls.Count)
                         ' A second run leaves exactly four labels and disposes those of the first
                         ' run.
                         Assert.All(first, Sub(l) Assert.True(l.IsDisposed))
                         check.Button1.PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub UnlockedMenuHidesAndTheTopStripBringsItBack()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         UiThread.Main.UnLockMenu.PerformClick()
                         ' Once unlocked, leaving the menu hides it and shows the top strip.
                         ' Entering the strip brings the menu back and disposes the strip.
                         Raise(UiThread.Main.MainMenu, "OnMouseLeave")
                         Assert.False(UiThread.Main.MainMenu.Visible)
                         Dim strip = ClubRaffle.My.MyProject.Forms.frmMenuControl
                         Assert.True(strip.Visible)
                         Raise(strip, "OnMouseEnter")
                         Assert.True(UiThread.Main.MainMenu.Visible)
                         Assert.True(strip.IsDisposed)
                         UiThread.Main.LockMenu.PerformClick()
                         ' Once locked again, leaving the menu keeps it shown.
                         Raise(UiThread.Main.MainMenu, "OnMouseLeave")
                         Assert.True(UiThread.Main.MainMenu.Visible)
                     End Sub)
    End Sub

End Class
