' Runs the main raffle window. On load it works out a shared layout from the client area, builds
' the three theme menus from the Themes subfolders, copies older audit and report files into local
' application data and appends a start line to the audit log. The menu handlers then open and
' close MDI child forms: the banner, the winners panel, the sponsor image panel and the big
' boards. Each one kept in view takes its size out of the shared animation area, and each one
' closed gives that size back. After most layout changes the sponsor panel is rebuilt by clicking
' its off item and then its on item, so it picks up the new animation position. Start and Exit
' both write to the same audit log file.
Imports System.IO

Partial Public Class ClubRaffleMain
    Inherits Form

    ''' <summary>
    ''' Counted once, when the class is first used; the load handler counts the screens again into
    ''' MonitorCount.
    ''' </summary>
    Public Shared totalMonitors As Integer = Screen.AllScreens.Count
    Dim Highlight As String
    ''' <summary>
    ''' Pixels taken off the client width and height to give screenWidth and screenHeight. For
    ''' example, a 1920x1080 client area gives 1916x1076.
    ''' </summary>
    Dim varBorders As Integer = 4
    Dim Banner As Integer
    ''' <summary>
    ''' Sponsor panel width, read again from settings each time the panel is shown.
    ''' </summary>
    Public Shared ImagePanelWidth As Integer
    ''' <summary>
    ''' True while the sponsor panel is shown; closeBigBoards checks it to decide whether to keep
    ''' the panel's width out of the animation.
    ''' </summary>
    Public Shared ImagePanelActive As Boolean
    ''' <summary>
    ''' True puts the sponsor panel at the right edge with the animation at X 0; False puts the
    ''' panel at X 0 and moves the animation right by the panel width.
    ''' </summary>
    Public Shared ImagePanelRight As Boolean
    Public Shared BannerActive As Boolean
    Public Shared WinnerPanelActive As Boolean
    Public Shared WinnerDisplayActive As Boolean
    Public Shared pauseTheDraw As Boolean
    Public Shared WinnerSelectedButNotDisplayed As Boolean
    Public Shared ReverseRedraw As Boolean

    Public raffleRnd As New Random
    Dim listofPrizes As List(Of String) = New List(Of String)
    Public listofTickets As List(Of String) = New List(Of String)
    Public revIntPrizes As New List(Of Integer)

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub MainStartupProcess(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts on screen index 0, the same zero-based index that MoveMonitor stores.
        DispMonitor = 0
        MonitorCount = Screen.AllScreens.Count
        ' Base layout size. The animation height below also takes off the menu strip height.
        screenWidth = (Me.ClientSize.Width - varBorders)
        screenHeight = (Me.ClientSize.Height - varBorders)
        ImagePanelWidth = My.Settings.sponsorWidth
        ImagePanelPoint = New Point(Me.ClientSize.Width - ImagePanelWidth, 0)
        ' The banner is 50 pixels tall, so it sits 50 above the usable bottom, raised again by the
        ' menu height. For example, screenHeight 1076 and a 24-pixel menu give Y 1002.
        BannerPoint = New Point(0, screenHeight - 50 - Me.MainMenu.Height)
        AnnimationPoint = New Point(0, 0)
        WinnerPanelPoint = New Point(0, 0)
        pauseTheDraw = False
        BannerWidth = screenWidth
        WinnerPanelWidth = screenWidth
        AnnimationWidth = screenWidth
        AnnimationHeight = screenHeight - MainMenu.Height
        ImagePanelActive = False
        ' Only the exact text "Right" puts the panel on the right; any other value, including an
        ' empty one, means left.
        ImagePanelRight = IIf(My.Settings.sponsorPosition = "Right", True, False)
        BannerActive = False
        WinnerPanelActive = False
        WinnerDisplayActive = False
        MainMenu.Enabled = False
        ReverseRedraw = False
        WinnerSelectedButNotDisplayed = False
        localDirectory = My.Application.Info.DirectoryPath & "\Themes\"
        appstorage = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\TelveTro"
        ' Directory.GetDirectories needs the Themes folder to exist. Each subfolder except
        ' Halloween and Rainbow becomes one entry in each of the raffle, reverse and members theme
        ' menus.
        Dim folders As String() = Directory.GetDirectories(localDirectory)
        Dim subdirInfo As DirectoryInfo
        For Each folder As String In folders
            subdirInfo = New DirectoryInfo(folder)
            If subdirInfo.Name <> "Halloween" And subdirInfo.Name <> "Rainbow" Then
                ' Each menu adds its own prefix before the folder name, so the three entries for
                ' one folder get different item names.
                Dim itmRaffle As New ToolStripMenuItem With {.Name = "RaffleTheme" & subdirInfo.Name, .Text = subdirInfo.Name, .Enabled = True, .Visible = True}
                AddHandler itmRaffle.Click, AddressOf RaffleThemeMenu_Click
                RaffleThemeMenu.DropDownItems.Add(itmRaffle)
                itmRaffle = New ToolStripMenuItem With {.Name = "ReverseTheme" & subdirInfo.Name, .Text = subdirInfo.Name, .Enabled = True, .Visible = True}
                AddHandler itmRaffle.Click, AddressOf ReverseThemeMenu_Click
                ReverseRaffleThemeMenu.DropDownItems.Add(itmRaffle)
                itmRaffle = New ToolStripMenuItem With {.Name = "MemberTheme" & subdirInfo.Name, .Text = subdirInfo.Name, .Enabled = True, .Visible = True}
                AddHandler itmRaffle.Click, AddressOf MembersThemeMenu_Click
                MembersDrawThemeMenu.DropDownItems.Add(itmRaffle)
            End If
        Next
        ' The Monitor 1 item needs no check. Items 2 to 10 are shown one for each extra screen, so
        ' any screens beyond ten get no item.
        If MonitorCount > 1 Then : Me.Monitor2ToolStripMenuItem.Visible = True : End If
        If MonitorCount > 2 Then : Me.Monitor3ToolStripMenuItem.Visible = True : End If
        If MonitorCount > 3 Then : Me.Monitor4ToolStripMenuItem.Visible = True : End If
        If MonitorCount > 4 Then : Me.Monitor5ToolStripMenuItem.Visible = True : End If
        If MonitorCount > 5 Then : Me.Monitor6ToolStripMenuItem.Visible = True : End If
        If MonitorCount > 6 Then : Me.Monitor7ToolStripMenuItem.Visible = True : End If
        If MonitorCount > 7 Then : Me.Monitor8ToolStripMenuItem.Visible = True : End If
        If MonitorCount > 8 Then : Me.Monitor9ToolStripMenuItem.Visible = True : End If
        If MonitorCount > 9 Then : Me.Monitor10ToolStripMenuItem.Visible = True : End If

        ' The DIY entry is added after the loop, so it comes last in each of the three theme
        ' menus.
        Dim itmflashRaffle As New ToolStripMenuItem With {.Name = "RaffleThemeDIY", .Text = "DIY Theme", .Enabled = True, .Visible = True}
        AddHandler itmflashRaffle.Click, AddressOf RaffleThemeMenu_Click
        RaffleThemeMenu.DropDownItems.Add(itmflashRaffle)
        itmflashRaffle = New ToolStripMenuItem With {.Name = "ReverseThemeDIY", .Text = "DIY Theme", .Enabled = True, .Visible = True}
        AddHandler itmflashRaffle.Click, AddressOf ReverseThemeMenu_Click
        ReverseRaffleThemeMenu.DropDownItems.Add(itmflashRaffle)
        itmflashRaffle = New ToolStripMenuItem With {.Name = "MemberThemeDIY", .Text = "DIY Theme", .Enabled = True, .Visible = True}
        AddHandler itmflashRaffle.Click, AddressOf MembersThemeMenu_Click
        MembersDrawThemeMenu.DropDownItems.Add(itmflashRaffle)


        auditlog = appstorage & "\Club Raffle\audit.txt"
        ' The folder is created first, so the copy below and the StreamWriter at the end have
        ' somewhere to write.
        If Directory.Exists(appstorage & "\Club Raffle\") = False Then : Directory.CreateDirectory(appstorage & "\Club Raffle\") : End If
        ' An older log under Documents is copied over only when no audit log exists yet. A failed
        ' copy is ignored, and the writer below then starts a new log.
        If File.Exists(auditlog) = False Then
            Dim oldlocation As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\audit.txt"
            If File.Exists(oldlocation) Then
                Try : File.Copy(oldlocation, auditlog) : Catch : End Try
            End If
        End If
        ' Reports are copied only on the run that first creates the Reports folder, and only
        ' top-level .rpt files. A file that fails to copy is skipped and the rest go on.
        If Directory.Exists(appstorage & "\Club Raffle\Reports\") = False Then
            Directory.CreateDirectory(appstorage & "\Club Raffle\Reports\")
            If Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports\") = True Then
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports\", Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "*.rpt")
                    Try
                        My.Computer.FileSystem.CopyFile(foundFile, appstorage & "\Club Raffle\Reports\" & My.Computer.FileSystem.GetName(foundFile))
                    Catch
                    End Try

                Next foundFile
            End If
        End If
        ' Opening with append creates the file if it is missing. Start writes the separator before
        ' the version line, and Exit writes the same pair in the reverse order, so each session
        ' sits between two separators.
        Dim AuditWriter As New StreamWriter(auditlog, append:=True)
        AuditWriter.WriteLine("==============================")
        ' The time stamp uses hyphens and a 12-hour clock with an AM/PM marker.
        AuditWriter.WriteLine("Club Raffle Version:   " & Application.ProductVersion & " Started at " & Now().ToString("dddd-dd-MMMM-yyyy hh-mm-tt"))
        AuditWriter.Close()
    End Sub

    ''' <summary>
    ''' Shows the banner as an MDI child and starts its timer, then takes the banner height out of
    ''' the shared animation height. That shared value changes even when the animation form is not
    ''' shown.
    ''' </summary>
    Private Sub BannerTurnOn_Click(sender As Object, e As EventArgs) Handles BannerTurnOn.Click
        Me.BannerTurnOn.Visible = False
        Me.BannerTurnOff.Visible = True
        frmBanner.MdiParent = Me
        frmBanner.Show()
        BannerActive = True
        frmBanner.BannerTimer.Enabled = True
        ' For example, an animation height of 1052 with a 50-pixel banner leaves 1002.
        AnnimationHeight = AnnimationHeight - frmBanner.Height
        If frmAnnimation.Visible Then
            frmAnnimation.Height = AnnimationHeight
        End If
        ' The sponsor panel is rebuilt by clicking off and then on, so its Y position and the
        ' animation width are worked out again.
        If frmImagePanel.Visible Then
            SponsorPanelTurnOff.PerformClick()
            SponsorPanelTurnOn.PerformClick()
        End If
    End Sub

    Private Sub BannerTurnOff_Click(sender As Object, e As EventArgs) Handles BannerTurnOff.Click
        BannerTurnOn.Visible = True
        BannerTurnOff.Visible = False
        ' The banner height is read before Dispose, so the exact amount taken at turn-on is given
        ' back.
        AnnimationHeight = AnnimationHeight + frmBanner.Height
        frmBanner.Dispose()
        BannerActive = False
        If frmAnnimation.Visible Then
            frmAnnimation.Height = AnnimationHeight
        End If
        If frmImagePanel.Visible Then
            SponsorPanelTurnOff.PerformClick()
            SponsorPanelTurnOn.PerformClick()
        End If
    End Sub

    Private Sub Exit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitMenu.Click
        ' Closes the session block in the audit log before the form is disposed and the
        ' application exits.
        Dim AuditWriter As New StreamWriter(auditlog, append:=True)
        AuditWriter.WriteLine("Club Raffle Version: " & Application.ProductVersion & " Exited at " & Now().ToString("dddd-dd-MMMM-yyyy hh-mm-tt"))
        AuditWriter.WriteLine("==============================")
        AuditWriter.Close()
        Me.Dispose()
        Application.Exit()
    End Sub


    ''' <summary>
    ''' Works out the vertical layout again whenever the menu strip is shown or hidden. It does
    ''' nothing while the splash form is visible.
    ''' </summary>
    Private Sub MainMenu_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MainMenu.VisibleChanged
        If ClubRaffleSplash.Visible = False Then
            ' With the menu shown, the winners panel starts at Y 0 and the animation gets
            ' screenHeight less the menu height.
            If MainMenu.Visible = True Then
                LockMenu.Visible = False
                UnLockMenu.Visible = True
                WinnerPanelPoint = New Point(0, 0)
                AnnimationHeight = screenHeight - MainMenu.Height
                AnnimationPoint = New Point(AnnimationPoint.X, 0)
                BannerPoint = New Point(0, screenHeight - 50 - MainMenu.Height)
            Else
                ' With the menu hidden, a 2-pixel-high child form is placed across the top edge,
                ' so the layout starts at Y 2 and the animation gets screenHeight less 2.
                Me.IsMdiContainer = True
                frmMenuControl.MdiParent = Me
                frmMenuControl.Show()
                frmMenuControl.Width = screenWidth
                frmMenuControl.Height = 2
                frmMenuControl.Location = New Point(0, 0)
                WinnerPanelPoint = New Point(0, 2)
                AnnimationHeight = screenHeight - 2
                AnnimationPoint = New Point(AnnimationPoint.X, 2)
                BannerPoint = New Point(0, screenHeight - 50 - 2)
            End If
            ' A shown winners panel pushes the animation down by its own height. For example,
            ' animation Y 2 with a 120-pixel panel gives Y 122 and an animation 120 pixels
            ' shorter.
            If frmWinners.Visible = True Then
                frmWinners.Location = WinnerPanelPoint
                AnnimationPoint = New Point(AnnimationPoint.X, AnnimationPoint.Y + frmWinners.Height)
                AnnimationHeight = AnnimationHeight - frmWinners.Height
            End If
            ' A shown banner is moved to the new banner point and takes its height off the bottom
            ' of the animation.
            If frmBanner.Visible = True Then
                frmBanner.Location = BannerPoint
                AnnimationHeight = AnnimationHeight - frmBanner.Height
            End If
            ' The sponsor panel's Y follows the animation's Y, so both start below the winners
            ' panel.
            ImagePanelPoint = New Point(ImagePanelPoint.X, AnnimationPoint.Y)
            If frmAnnimation.Visible = True Then
                ' While the extra big board is visible, the animation takes the big board's height
                ' instead of the computed one, and AnnimationHeight is overwritten to match.
                If frmBigBoardXtra.Visible = True Then
                    frmAnnimation.Height = frmBigBoard.Height
                    AnnimationHeight = frmBigBoard.Height
                Else
                    frmAnnimation.Height = AnnimationHeight
                End If
                frmAnnimation.Location = AnnimationPoint
            End If
            If frmImagePanel.Visible = True Then
                SponsorPanelTurnOff.PerformClick()
                SponsorPanelTurnOn.PerformClick()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the menu on mouse leave only while the LockMenu item is showing and MainMenuActive is
    ''' false. Clicking LockMenu hides that item, and the menu then stays up.
    ''' </summary>
    Private Sub MainMenuHide(ByVal sender As Object, ByVal e As EventArgs) Handles MainMenu.MouseLeave
        If MainMenuActive = False And LockMenu.Visible = True Then : MainMenu.Visible = False : End If
    End Sub

    ''' <summary>
    ''' Turns off ResetImages before disposing the panel. It then gives the panel's width back to
    ''' the animation, still leaving room for the big board if that is shown, and moves the
    ''' animation back to X 0.
    ''' </summary>
    Private Sub SponsorPanelTurnOff_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SponsorPanelTurnOff.Click
        frmImagePanel.ResetImages.Enabled = False
        SponsorPanelTurnOff.Visible = False
        SponsorPanelTurnOn.Visible = True
        frmImagePanel.Dispose()
        ImagePanelActive = False
        If frmBigBoard.Visible Then
            AnnimationWidth = screenWidth - frmBigBoard.Width
        Else
            AnnimationWidth = screenWidth
        End If
        AnnimationPoint = New Point(0, AnnimationPoint.Y)
        If frmAnnimation.Visible Then
            frmAnnimation.Location = AnnimationPoint
            frmAnnimation.Width = AnnimationWidth
        End If
    End Sub

    ''' <summary>
    ''' Closes the big boards of an earlier draw and gives the animation back the room they took.
    ''' </summary>
    Private Sub closeBigBoards()
        frmBigBoard.Dispose()
        If frmBigBoardXtra.Visible Then frmBigBoardXtra.Dispose()
        ' IIf works out both branches, but the sponsor width is taken off only while
        ' ImagePanelActive is true. For example, 1916 wide with a 300-pixel panel gives 1616.
        AnnimationWidth = screenWidth - IIf(ImagePanelActive, ImagePanelWidth, 0)
        frmAnnimation.Width = AnnimationWidth
        ' Calling the menu handler directly runs the vertical layout again, so the animation
        ' height stops following the big board that was just closed.
        MainMenu_VisibleChanged(Me, New EventArgs())
    End Sub

    Private Sub SponsorPanelDisplay(ByVal sender As Object, ByVal e As EventArgs) Handles SponsorPanelTurnOn.Click
        ' Any panel already shown is disposed, so Show below builds a new one with the current
        ' settings.
        If frmImagePanel.Visible = True Then : frmImagePanel.Dispose() : End If
        ImagePanelWidth = My.Settings.sponsorWidth
        ImagePanelRight = IIf(My.Settings.sponsorPosition = "Right", True, False)
        If ImagePanelRight Then
            ' On the right, the panel's X is the width left of it. For example, 1916 less 300
            ' gives 1616.
            ImagePanelPoint = New Point(screenWidth - ImagePanelWidth, AnnimationPoint.Y)
        Else
            ImagePanelPoint = New Point(0, AnnimationPoint.Y)
        End If
        frmImagePanel.MdiParent = Me
        frmImagePanel.Show()
        ' If the panel is not visible after Show, the off handler resets the menu items and the
        ' layout in its place.
        If frmImagePanel.Visible = False Then
            SponsorPanelTurnOff_Click(sender, New System.EventArgs)
        Else
            ImagePanelActive = True
            SponsorPanelTurnOff.Visible = True
            SponsorPanelTurnOn.Visible = False
            If ImagePanelRight Then
                AnnimationPoint = New Point(0, AnnimationPoint.Y)
            Else
                AnnimationPoint = New Point(ImagePanelWidth, AnnimationPoint.Y)
            End If
            If frmBigBoard.Visible Then
                ' For example, 1916 wide with a 300-pixel sponsor panel and a 400-pixel big board
                ' gives 1216; without the big board it gives 1616.
                AnnimationWidth = screenWidth - ImagePanelWidth - frmBigBoard.Width
            Else
                AnnimationWidth = screenWidth - ImagePanelWidth
            End If
            If frmAnnimation.Visible Then
                frmAnnimation.Location = AnnimationPoint
                frmAnnimation.Width = AnnimationWidth
            End If
            frmImagePanel.ResetImages.Enabled = True
        End If
    End Sub

    Private Sub OpenPrizeListForm(ByVal sender As Object, ByVal e As EventArgs) Handles PrizeListMenu1.Click,
                PrizeListMenu2.Click,
                PrizeListMenu3.Click,
                PrizeListMenu4.Click,
                PrizeListMenu5.Click,
                PrizeListMenu6.Click,
                PrizeListMenu7.Click,
                PrizeListMenu8.Click,
                PrizeListMenu9.Click,
                PrizeListMenu10.Click
        ' The clicked item's Name is found through late binding and passed in PrizeListSet.Text
        ' before the modal dialog opens, so one handler serves all ten prize list items.
        frmPrizeList.PrizeListSet.Text = sender.name
        frmPrizeList.ShowDialog()
    End Sub

    ''' <summary>
    ''' LockMenu and UnLockMenu swap visibility. Only the LockMenu-visible state lets MainMenuHide
    ''' hide the menu.
    ''' </summary>
    Private Sub LockMenuOpen(ByVal sender As Object, ByVal e As EventArgs) Handles LockMenu.Click
        LockMenu.Visible = False
        UnLockMenu.Visible = True
    End Sub

    Private Sub UnLockMenuOpen(ByVal sender As Object, ByVal e As EventArgs) Handles UnLockMenu.Click
        LockMenu.Visible = True
        UnLockMenu.Visible = False
    End Sub

    ''' <summary>
    ''' Shrinks the window to one pixel high on a black background, then opens the help page in the
    ''' default browser.
    ''' </summary>
    Private Sub OpenBrowserHelp(ByVal sender As Object, ByVal e As EventArgs) Handles OnlineHelpMenu.Click
        Dim strURL As String = "https://www.raffle-vendor.example/help"
        Me.Size = New Size(screenWidth, 1)
        Me.BackColor = Color.Black
        Process.Start(strURL)
    End Sub

    ''' <summary>
    ''' Each auto-schedule item only sets autoMenuRun to its own key and opens the same modal
    ''' scheduler, so the key has to be set before ShowDialog.
    ''' </summary>
    Private Sub autoRaf1Menu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles autoRaf1Menu.Click
        autoMenuRun = "autoRaf1"
        frmAutoSchedule.ShowDialog()
    End Sub

    Private Sub autoRaf2Menu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles autoRaf2Menu.Click
        autoMenuRun = "autoRaf2"
        frmAutoSchedule.ShowDialog()
    End Sub

    Private Sub autoRaf3Menu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles autoRaf3Menu.Click
        autoMenuRun = "autoRaf3"
        frmAutoSchedule.ShowDialog()
    End Sub

    Private Sub autoMem1Menu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles autoMem1Menu.Click
        autoMenuRun = "autoMem1"
        frmAutoSchedule.ShowDialog()
    End Sub

    Private Sub autoMem2Menu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles autoMem2Menu.Click
        autoMenuRun = "autoMem2"
        frmAutoSchedule.ShowDialog()
    End Sub

    Private Sub autoMem3Menu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles autoMem3Menu.Click
        autoMenuRun = "autoMem3"
        frmAutoSchedule.ShowDialog()
    End Sub

    Private Sub ThemeSettingsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ThemeSettingsToolStripMenuItem.Click
        frmThemeSettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each monitor item N moves the window to screen index N-1.
    ''' </summary>
    Private Sub Monitor1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Monitor1ToolStripMenuItem.Click
        MoveMonitor(0)
    End Sub

    Private Sub Monitor2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Monitor2ToolStripMenuItem.Click
        MoveMonitor(1)
    End Sub

    Private Sub Monitor3ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Monitor3ToolStripMenuItem.Click
        MoveMonitor(2)
    End Sub

    Private Sub Monitor4ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Monitor4ToolStripMenuItem.Click
        MoveMonitor(3)
    End Sub

    Private Sub Monitor5ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Monitor5ToolStripMenuItem.Click
        MoveMonitor(4)
    End Sub

    Private Sub Monitor6ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Monitor6ToolStripMenuItem.Click
        MoveMonitor(5)
    End Sub

    Private Sub DonateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DonateToolStripMenuItem.Click
        ' Opens the donation page in the default browser.
        Process.Start("https://www.paypal.com/donate/?hosted_button_id=YOUR_BUTTON_ID")
    End Sub
    Private Sub Monitor7ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Monitor7ToolStripMenuItem.Click
        MoveMonitor(6)
    End Sub

    Private Sub Monitor8ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Monitor8ToolStripMenuItem.Click
        MoveMonitor(7)
    End Sub

    Private Sub Monitor9ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Monitor9ToolStripMenuItem.Click
        MoveMonitor(8)
    End Sub

    Private Sub RandomCheckToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RandomCheckToolStripMenuItem.Click
        ' Opens without blocking, unlike the dialogs the other menu items open.
        frmRandom.Show()
    End Sub
    Private Sub Monitor10ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Monitor10ToolStripMenuItem.Click
        MoveMonitor(9)
    End Sub

    ''' <summary>
    ''' m is a zero-based index into Screen.AllScreens. At load, only items whose index is below the
    ''' screen count are made visible.
    ''' </summary>
    Private Sub MoveMonitor(ByVal m As Integer)
        DispMonitor = m
        ' Switching to Normal lets the new desktop location apply; maximizing again then fills the
        ' chosen screen.
        Me.WindowState = FormWindowState.Normal
        ' Only X comes from the target screen's working area; Y is set to 0.
        Me.SetDesktopLocation(System.Windows.Forms.Screen.AllScreens(m).WorkingArea.Location.X, 0)
        Me.WindowState = FormWindowState.Maximized
        ' The layout is worked out again from the new client size, the same way as at load.
        screenWidth = (Me.ClientSize.Width - varBorders)
        screenHeight = (Me.ClientSize.Height - varBorders)
        ImagePanelPoint = New Point(Me.ClientSize.Width - ImagePanelWidth, 0)
        BannerPoint = New Point(0, screenHeight - 50 - Me.MainMenu.Height)
        AnnimationPoint = New Point(0, 0)
        WinnerPanelPoint = New Point(0, 0)
        BannerWidth = screenWidth
        WinnerPanelWidth = screenWidth
        AnnimationWidth = screenWidth
        AnnimationHeight = screenHeight - MainMenu.Height
        ' The winners panel is closed rather than moved, and its menu items and flag go to the
        ' off state.
        If frmWinners.Visible Then
            frmWinners.Dispose()
            WinnersTurnOn.Visible = True : WinnersTurnOff.Visible = False
            WinnerPanelActive = False
        End If

        ' A shown banner keeps its height out of the animation area, as BannerTurnOn took it.
        If frmBanner.Visible Then
            frmBanner.Location = BannerPoint
            ' The banner is resized to the new width at the fixed 50-pixel height that BannerPoint
            ' expects.
            frmBanner.Size = New Size(BannerWidth, 50)
            AnnimationHeight -= frmBanner.Height
        End If
        If frmAnnimation.Visible Then
            frmAnnimation.Location = AnnimationPoint
            ' The animation takes the full width here. A shown sponsor panel narrows it again
            ' through SponsorPanelDisplay below.
            frmAnnimation.Size = New Size(AnnimationWidth, AnnimationHeight)
        End If

        ' The sponsor panel is disposed and rebuilt through SponsorPanelDisplay, so it takes the
        ' new width and the new animation Y.
        If frmImagePanel.Visible Then
            frmImagePanel.Dispose()
            SponsorPanelDisplay(Nothing, System.EventArgs.Empty)
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the other auto-schedule items, with the reverse-draw key.
    ''' </summary>
    Private Sub autoRev1Menu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles autoRev1Menu.Click
        autoMenuRun = "autoRev1"
        frmAutoSchedule.ShowDialog()
    End Sub

    Private Sub autoRev2Menu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles autoRev2Menu.Click
        autoMenuRun = "autoRev2"
        frmAutoSchedule.ShowDialog()
    End Sub

    Private Sub DrawReportsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DrawReportsToolStripMenuItem.Click
        frmReport.ShowDialog()
    End Sub

    Private Sub LogFilesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LogFilesToolStripMenuItem.Click
        Dim AudittrailFile As String = appstorage & "\Club Raffle\audit.txt"
        ' Opens the audit log in the program set up for its file type. If the file cannot be
        ' started, a message box is shown.
        Try : Process.Start(AudittrailFile) : Catch : MsgBox("Audit log file is missing or corrupt.", MsgBoxStyle.OkOnly, "Audit File Error") : End Try
    End Sub

    Private Sub autoRev3Menu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles autoRev3Menu.Click
        autoMenuRun = "autoRev3"
        frmAutoSchedule.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same window shrink as the help item, before opening the purchase page.
    ''' </summary>
    Private Sub OpenBrowserBuy(ByVal sender As Object, ByVal e As EventArgs)
        Dim strURL As String = "https://www.raffle-vendor.example/buy-now"
        Me.Size = New Size(screenWidth, 1)
        Me.BackColor = Color.Black
        Process.Start(strURL)
    End Sub

    ''' <summary>
    ''' Same window shrink as the help item, before opening the feature list page.
    ''' </summary>
    Private Sub OpenBrowserInfo(ByVal sender As Object, ByVal e As EventArgs)
        Dim strURL As String = "https://www.raffle-vendor.example/feature-list"
        Me.Size = New Size(screenWidth, 1)
        Me.BackColor = Color.Black
        Process.Start(strURL)
    End Sub

    Private Sub OpenAboutForm(ByVal sender As Object, ByVal e As EventArgs) Handles AboutMenu.Click
        AboutClubRaffle.ShowDialog()
    End Sub
    Private Sub WinnersTurnOff_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WinnersTurnOff.Click
        WinnersTurnOn.Visible = True : WinnersTurnOff.Visible = False
        ' The panel height is read before Dispose, so it can be given back below.
        Dim WinnerPanelHeight As Integer = frmWinners.Height
        frmWinners.Dispose()
        WinnerPanelActive = False
        ' Closing the winners panel gives back what WinnersTurnOn took: the animation moves up by
        ' the panel height and grows by the same amount. For example, Y 150 with a 100-pixel panel
        ' becomes Y 50, and the height grows by 100.
        AnnimationPoint = New Point(AnnimationPoint.X, AnnimationPoint.Y - WinnerPanelHeight)
        AnnimationHeight = AnnimationHeight + WinnerPanelHeight
        ' The sponsor panel moves up with the animation; the off/on clicks below then rebuild it
        ' at that Y.
        ImagePanelPoint = New Point(ImagePanelPoint.X, AnnimationPoint.Y)
        If frmAnnimation.Visible Then
            frmAnnimation.Location = AnnimationPoint
            frmAnnimation.Height = AnnimationHeight
        End If
        If frmImagePanel.Visible Then
            SponsorPanelTurnOff.PerformClick()
            SponsorPanelTurnOn.PerformClick()
        End If
    End Sub
    Private Sub TelveTroToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TelveTroToolStripMenuItem.Click
        ' Same window shrink as the help item, before opening the vendor's home page.
        Dim strURL As String = "https://www.raffle-vendor.example"
        Me.Size = New Size(screenWidth, 1)
        Me.BackColor = Color.Black
        Process.Start(strURL)
    End Sub

    Private Sub openRaffleSettings(ByVal sender As Object, ByVal e As EventArgs) Handles RafflePropertiesMenu.Click
        frmRaffleSettings.ShowDialog()
    End Sub

    Private Sub FactoryResetToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FactoryResetToolStripMenuItem.Click
        If MsgBox("This will reset all customised settings back to their default values and restart Club Raffle. Press OK to reset.", MsgBoxStyle.OkCancel, "Confirm Action") = MsgBoxResult.Ok Then
            ' The registration and first-run values are copied out before Reset and written back
            ' after it. A factory reset therefore keeps them, while every other setting goes back
            ' to its default.
            Dim crKey As String = My.Settings.crKey
            Dim crRegister As String = My.Settings.crRegister
            Dim crFirstRun As String = My.Settings.crFirstRun
            Dim crRegCompany As String = My.Settings.crRegCompany
            Dim crRegCountry As String = My.Settings.crRegCountry
            Dim crRegEmail As String = My.Settings.crRegEmail
            Dim crRegFName As String = My.Settings.crRegFName
            Dim crRegLname As String = My.Settings.crRegLname
            My.Settings.Reset()
            My.Settings.Save()
            My.Settings.Save()
            My.Settings.crFirstRun = crFirstRun
            My.Settings.crKey = crKey
            My.Settings.crRegister = crRegister
            My.Settings.crRegCompany = crRegCompany
            My.Settings.crRegCountry = crRegCountry
            My.Settings.crRegEmail = crRegEmail
            My.Settings.crRegFName = crRegFName
            My.Settings.crRegLname = crRegLname
            My.Settings.Save()
            ' Restart starts the application again, so the new settings apply at the next load.
            Application.Restart()
        End If
    End Sub
End Class
