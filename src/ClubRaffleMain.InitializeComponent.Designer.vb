Partial Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(ClubRaffleMain))
        MainMenu = New MenuStrip()
        WaitForSplash = New Timer(components)
        ResetAnnimation = New Timer(components)
        MinTimer = New Timer(components)
        ScreenSaver = New Timer(components)
        autoScheduleTimer = New Timer(components)
        LockMenu = New ToolStripMenuItem()
        UnLockMenu = New ToolStripMenuItem()
        RaffleMenu = New ToolStripMenuItem()
        RunRaffle = New ToolStripMenuItem()
        ToolStripSeparator2 = New ToolStripSeparator()
        RafflePrizesMenu = New ToolStripMenuItem()
        RafflePrizeListMenu1 = New ToolStripMenuItem()
        RafflePrizeListMenu2 = New ToolStripMenuItem()
        RafflePrizeListMenu3 = New ToolStripMenuItem()
        RafflePrizeListMenu4 = New ToolStripMenuItem()
        RafflePrizeListMenu5 = New ToolStripMenuItem()
        RafflePrizeListMenu6 = New ToolStripMenuItem()
        RafflePrizeListMenu7 = New ToolStripMenuItem()
        RafflePrizeListMenu8 = New ToolStripMenuItem()
        RafflePrizeListMenu9 = New ToolStripMenuItem()
        RafflePrizeListMenu10 = New ToolStripMenuItem()
        RaffleThemeMenu = New ToolStripMenuItem()
        RaffleThemeMenuBasic1 = New ToolStripMenuItem()
        RaffleThemeMenuBasic2 = New ToolStripMenuItem()
        RafflePropertiesMenu = New ToolStripMenuItem()
        RaffleAutoSchedule = New ToolStripMenuItem()
        autoRaf1Menu = New ToolStripMenuItem()
        autoRaf2Menu = New ToolStripMenuItem()
        autoRaf3Menu = New ToolStripMenuItem()
        MembersDrawMenu = New ToolStripMenuItem()
        RunMembersDraw = New ToolStripMenuItem()
        ToolStripSeparator3 = New ToolStripSeparator()
        MembersDrawPrizesMenu = New ToolStripMenuItem()
        MemberPrizeListMenu1 = New ToolStripMenuItem()
        MemberPrizeListMenu2 = New ToolStripMenuItem()
        MemberPrizeListMenu3 = New ToolStripMenuItem()
        MemberPrizeListMenu4 = New ToolStripMenuItem()
        MemberPrizeListMenu5 = New ToolStripMenuItem()
        MemberPrizeListMenu6 = New ToolStripMenuItem()
        MemberPrizeListMenu7 = New ToolStripMenuItem()
        MemberPrizeListMenu8 = New ToolStripMenuItem()
        MemberPrizeListMenu9 = New ToolStripMenuItem()
        MemberPrizeListMenu10 = New ToolStripMenuItem()
        MembersDrawThemeMenu = New ToolStripMenuItem()
        MembersThemeMenuBasic1 = New ToolStripMenuItem()
        MembersThemeMenuBasic2 = New ToolStripMenuItem()
        MembersDrawPropertiesMenu = New ToolStripMenuItem()
        MemberAutoSchedule = New ToolStripMenuItem()
        autoMem1Menu = New ToolStripMenuItem()
        autoMem2Menu = New ToolStripMenuItem()
        autoMem3Menu = New ToolStripMenuItem()
        ReverseRaffleMenu = New ToolStripMenuItem()
        RunReverseRaffle = New ToolStripMenuItem()
        ToolStripSeparator4 = New ToolStripSeparator()
        ReverseRafflePrizesMenu = New ToolStripMenuItem()
        ReversePrizeListMenu1 = New ToolStripMenuItem()
        ReversePrizeListMenu2 = New ToolStripMenuItem()
        ReversePrizeListMenu3 = New ToolStripMenuItem()
        ReversePrizeListMenu4 = New ToolStripMenuItem()
        ReversePrizeListMenu5 = New ToolStripMenuItem()
        ReversePrizeListMenu6 = New ToolStripMenuItem()
        ReversePrizeListMenu7 = New ToolStripMenuItem()
        ReversePrizeListMenu8 = New ToolStripMenuItem()
        ReversePrizeListMenu9 = New ToolStripMenuItem()
        ReversePrizeListMenu10 = New ToolStripMenuItem()
        ReverseRaffleThemeMenu = New ToolStripMenuItem()
        ReverseThemeMenuBasic1 = New ToolStripMenuItem()
        ReverseThemeMenuBasic2 = New ToolStripMenuItem()
        ReverseRafflePropertiesMenu = New ToolStripMenuItem()
        ReverseAutoSchedule = New ToolStripMenuItem()
        autoRev1Menu = New ToolStripMenuItem()
        autoRev2Menu = New ToolStripMenuItem()
        autoRev3Menu = New ToolStripMenuItem()
        BingoMenu = New ToolStripMenuItem()
        RunBingo = New ToolStripMenuItem()
        ToolStripSeparator5 = New ToolStripSeparator()
        BingoPrizesMenu = New ToolStripMenuItem()
        BingoPrizeListMenu1 = New ToolStripMenuItem()
        BingoPrizeListMenu2 = New ToolStripMenuItem()
        BingoPrizeListMenu3 = New ToolStripMenuItem()
        BingoPrizeListMenu4 = New ToolStripMenuItem()
        BingoPrizeListMenu5 = New ToolStripMenuItem()
        BingoPrizeListMenu6 = New ToolStripMenuItem()
        BingoPrizeListMenu7 = New ToolStripMenuItem()
        BingoPrizeListMenu8 = New ToolStripMenuItem()
        BingoPrizeListMenu9 = New ToolStripMenuItem()
        BingoPrizeListMenu10 = New ToolStripMenuItem()
        BingoThemeMenu = New ToolStripMenuItem()
        BingoPropertiesMenu = New ToolStripMenuItem()
        ConfigurationMenu = New ToolStripMenuItem()
        PrizeListsMenu = New ToolStripMenuItem()
        PrizeListMenu1 = New ToolStripMenuItem()
        PrizeListMenu2 = New ToolStripMenuItem()
        PrizeListMenu3 = New ToolStripMenuItem()
        PrizeListMenu4 = New ToolStripMenuItem()
        PrizeListMenu5 = New ToolStripMenuItem()
        PrizeListMenu6 = New ToolStripMenuItem()
        PrizeListMenu7 = New ToolStripMenuItem()
        PrizeListMenu8 = New ToolStripMenuItem()
        PrizeListMenu9 = New ToolStripMenuItem()
        PrizeListMenu10 = New ToolStripMenuItem()
        WinnersPanelToolStripMenuItem = New ToolStripMenuItem()
        WinnersTurnOn = New ToolStripMenuItem()
        WinnersTurnOff = New ToolStripMenuItem()
        ToolStripMenuItem1 = New ToolStripMenuItem()
        FactoryResetToolStripMenuItem = New ToolStripMenuItem()
        LogFilesToolStripMenuItem = New ToolStripMenuItem()
        DrawReportsToolStripMenuItem = New ToolStripMenuItem()
        RandomCheckToolStripMenuItem = New ToolStripMenuItem()
        BannerMenu = New ToolStripMenuItem()
        BannerTurnOn = New ToolStripMenuItem()
        BannerTurnOff = New ToolStripMenuItem()
        BannerEnterText = New ToolStripMenuItem()
        SponsorMenu = New ToolStripMenuItem()
        SponsorPanelTurnOn = New ToolStripMenuItem()
        SponsorPanelTurnOff = New ToolStripMenuItem()
        SponsorProperties = New ToolStripMenuItem()
        ScreenSaverMenu = New ToolStripMenuItem()
        ActivateNowToolStripMenuItem = New ToolStripMenuItem()
        ScreenSaverSettingsToolStripMenuItem = New ToolStripMenuItem()
        WelcomeConfigMenu = New ToolStripMenuItem()
        ThemeSettingsToolStripMenuItem = New ToolStripMenuItem()
        MoveMonitorToolStripMenuItem = New ToolStripMenuItem()
        Monitor1ToolStripMenuItem = New ToolStripMenuItem()
        Monitor2ToolStripMenuItem = New ToolStripMenuItem()
        Monitor3ToolStripMenuItem = New ToolStripMenuItem()
        Monitor4ToolStripMenuItem = New ToolStripMenuItem()
        Monitor5ToolStripMenuItem = New ToolStripMenuItem()
        Monitor6ToolStripMenuItem = New ToolStripMenuItem()
        Monitor7ToolStripMenuItem = New ToolStripMenuItem()
        Monitor8ToolStripMenuItem = New ToolStripMenuItem()
        Monitor9ToolStripMenuItem = New ToolStripMenuItem()
        Monitor10ToolStripMenuItem = New ToolStripMenuItem()
        ExitMenu = New ToolStripMenuItem()
        HelpMenu = New ToolStripMenuItem()
        OnlineHelpMenu = New ToolStripMenuItem()
        TelveTroToolStripMenuItem = New ToolStripMenuItem()
        AboutMenu = New ToolStripMenuItem()
        MinimiseToolStripMenuItem = New ToolStripMenuItem()
        DonateToolStripMenuItem = New ToolStripMenuItem()
        MainMenu.SuspendLayout()
        SuspendLayout()
        ' MainMenu
        MainMenu.BackColor = Color.Wheat
        MainMenu.GripMargin = New Padding(2, 2, 0, 2)
        MainMenu.ImageScalingSize = New Size(24, 24)
        MainMenu.Items.AddRange(New ToolStripItem() {LockMenu, UnLockMenu, RaffleMenu, MembersDrawMenu, ReverseRaffleMenu, BingoMenu, ConfigurationMenu, ExitMenu, HelpMenu, MinimiseToolStripMenuItem, DonateToolStripMenuItem})
        MainMenu.Location = New Point(0, 0)
        MainMenu.Name = "MainMenu"
        MainMenu.Padding = New Padding(11, 4, 0, 0)
        MainMenu.ShowItemToolTips = True
        MainMenu.Size = New Size(2180, 44)
        MainMenu.TabIndex = 0
        ' WaitForSplash
        WaitForSplash.Enabled = True
        WaitForSplash.Interval = 5000
        ' ResetAnnimation
        ResetAnnimation.Interval = 5000
        ' autoScheduleTimer
        autoScheduleTimer.Enabled = True
        autoScheduleTimer.Interval = 55000
        ' LockMenu
        LockMenu.Image = My.Resources.Resources.lock_unlock
        LockMenu.Name = "LockMenu"
        LockMenu.Size = New Size(42, 40)
        LockMenu.Visible = False
        ' UnLockMenu
        UnLockMenu.Image = My.Resources.Resources.lock
        UnLockMenu.Name = "UnLockMenu"
        UnLockMenu.Size = New Size(42, 40)
        ' RaffleMenu
        RaffleMenu.DropDownItems.AddRange(New ToolStripItem() {RunRaffle, ToolStripSeparator2, RafflePrizesMenu, RaffleThemeMenu, RafflePropertiesMenu, RaffleAutoSchedule})
        RaffleMenu.Image = My.Resources.Resources.ticket
        RaffleMenu.Name = "RaffleMenu"
        RaffleMenu.Size = New Size(109, 40)
        RaffleMenu.Text = "Raffle"
        RaffleMenu.ToolTipText = "Set your options for a Raffle draw and/or start the draw."
        ' RunRaffle
        RunRaffle.Image = My.Resources.Resources.target
        RunRaffle.Name = "RunRaffle"
        RunRaffle.Size = New Size(266, 40)
        RunRaffle.Text = "Run Raffle"
        RunRaffle.ToolTipText = "Start a Raffle Draw using your current settings."
        ' ToolStripSeparator2
        ToolStripSeparator2.Name = "ToolStripSeparator2"
        ToolStripSeparator2.Size = New Size(263, 6)
        ' RafflePrizesMenu
        RafflePrizesMenu.DropDownItems.AddRange(New ToolStripItem() {RafflePrizeListMenu1, RafflePrizeListMenu2, RafflePrizeListMenu3, RafflePrizeListMenu4, RafflePrizeListMenu5, RafflePrizeListMenu6, RafflePrizeListMenu7, RafflePrizeListMenu8, RafflePrizeListMenu9, RafflePrizeListMenu10})
        RafflePrizesMenu.Image = My.Resources.Resources.star
        RafflePrizesMenu.Name = "RafflePrizesMenu"
        RafflePrizesMenu.Size = New Size(266, 40)
        RafflePrizesMenu.Text = "Prizes"
        RafflePrizesMenu.ToolTipText = "Choose your prize list for your raffle draw. Setup your prize lists in configuration menu."
        ' RafflePrizeListMenu1
        RafflePrizeListMenu1.Name = "RafflePrizeListMenu1"
        RafflePrizeListMenu1.Size = New Size(184, 40)
        RafflePrizeListMenu1.Text = "List1"
        ' RafflePrizeListMenu2
        RafflePrizeListMenu2.Name = "RafflePrizeListMenu2"
        RafflePrizeListMenu2.Size = New Size(184, 40)
        RafflePrizeListMenu2.Text = "List2"
        ' RafflePrizeListMenu3
        RafflePrizeListMenu3.Name = "RafflePrizeListMenu3"
        RafflePrizeListMenu3.Size = New Size(184, 40)
        RafflePrizeListMenu3.Text = "List3"
        ' RafflePrizeListMenu4
        RafflePrizeListMenu4.Name = "RafflePrizeListMenu4"
        RafflePrizeListMenu4.Size = New Size(184, 40)
        RafflePrizeListMenu4.Text = "List4"
        ' RafflePrizeListMenu5
        RafflePrizeListMenu5.Name = "RafflePrizeListMenu5"
        RafflePrizeListMenu5.Size = New Size(184, 40)
        RafflePrizeListMenu5.Text = "List5"
        ' RafflePrizeListMenu6
        RafflePrizeListMenu6.Name = "RafflePrizeListMenu6"
        RafflePrizeListMenu6.Size = New Size(184, 40)
        RafflePrizeListMenu6.Text = "List6"
        ' RafflePrizeListMenu7
        RafflePrizeListMenu7.Name = "RafflePrizeListMenu7"
        RafflePrizeListMenu7.Size = New Size(184, 40)
        RafflePrizeListMenu7.Text = "List7"
        ' RafflePrizeListMenu8
        RafflePrizeListMenu8.Name = "RafflePrizeListMenu8"
        RafflePrizeListMenu8.Size = New Size(184, 40)
        RafflePrizeListMenu8.Text = "List8"
        ' RafflePrizeListMenu9
        RafflePrizeListMenu9.Name = "RafflePrizeListMenu9"
        RafflePrizeListMenu9.Size = New Size(184, 40)
        RafflePrizeListMenu9.Text = "List9"
        ' RafflePrizeListMenu10
        RafflePrizeListMenu10.Name = "RafflePrizeListMenu10"
        RafflePrizeListMenu10.Size = New Size(184, 40)
        RafflePrizeListMenu10.Text = "List10"
        ' RaffleThemeMenu
        RaffleThemeMenu.DropDownItems.AddRange(New ToolStripItem() {RaffleThemeMenuBasic1, RaffleThemeMenuBasic2})
        RaffleThemeMenu.Image = My.Resources.Resources.color_swatch
        RaffleThemeMenu.Name = "RaffleThemeMenu"
        RaffleThemeMenu.Size = New Size(266, 40)
        RaffleThemeMenu.Text = "Theme"
        RaffleThemeMenu.ToolTipText = "Choose the animation theme to use for your raffle draw."
        ' RaffleThemeMenuBasic1
        RaffleThemeMenuBasic1.Name = "RaffleThemeMenuBasic1"
        RaffleThemeMenuBasic1.Size = New Size(228, 40)
        RaffleThemeMenuBasic1.Text = "Halloween"
        ' RaffleThemeMenuBasic2
        RaffleThemeMenuBasic2.Name = "RaffleThemeMenuBasic2"
        RaffleThemeMenuBasic2.Size = New Size(228, 40)
        RaffleThemeMenuBasic2.Text = "Rainbow"
        ' RafflePropertiesMenu
        RafflePropertiesMenu.Image = My.Resources.Resources.gear
        RafflePropertiesMenu.Name = "RafflePropertiesMenu"
        RafflePropertiesMenu.Size = New Size(266, 40)
        RafflePropertiesMenu.Text = "Settings"
        RafflePropertiesMenu.ToolTipText = "Configure settings specific to your raffle draw."
        ' RaffleAutoSchedule
        RaffleAutoSchedule.DropDownItems.AddRange(New ToolStripItem() {autoRaf1Menu, autoRaf2Menu, autoRaf3Menu})
        RaffleAutoSchedule.Image = My.Resources.Resources.alarmclock
        RaffleAutoSchedule.Name = "RaffleAutoSchedule"
        RaffleAutoSchedule.Size = New Size(266, 40)
        RaffleAutoSchedule.Text = "Auto Schedule"
        ' autoRaf1Menu
        autoRaf1Menu.Image = My.Resources.Resources.star_empty
        autoRaf1Menu.Name = "autoRaf1Menu"
        autoRaf1Menu.Size = New Size(189, 40)
        autoRaf1Menu.Text = "Empty"
        ' autoRaf2Menu
        autoRaf2Menu.Image = My.Resources.Resources.star_empty
        autoRaf2Menu.Name = "autoRaf2Menu"
        autoRaf2Menu.Size = New Size(189, 40)
        autoRaf2Menu.Text = "Empty"
        ' autoRaf3Menu
        autoRaf3Menu.Image = My.Resources.Resources.star_empty
        autoRaf3Menu.Name = "autoRaf3Menu"
        autoRaf3Menu.Size = New Size(189, 40)
        autoRaf3Menu.Text = "Empty"
        ' MembersDrawMenu
        MembersDrawMenu.DropDownItems.AddRange(New ToolStripItem() {RunMembersDraw, ToolStripSeparator3, MembersDrawPrizesMenu, MembersDrawThemeMenu, MembersDrawPropertiesMenu, MemberAutoSchedule})
        MembersDrawMenu.Image = My.Resources.Resources.card_address
        MembersDrawMenu.Name = "MembersDrawMenu"
        MembersDrawMenu.Size = New Size(187, 40)
        MembersDrawMenu.Text = "Member Draw"
        MembersDrawMenu.ToolTipText = "Set your options for a Members draw and/or start the draw."
        ' RunMembersDraw
        RunMembersDraw.Image = My.Resources.Resources.target
        RunMembersDraw.Name = "RunMembersDraw"
        RunMembersDraw.Size = New Size(315, 40)
        RunMembersDraw.Text = "Run Members Draw"
        RunMembersDraw.ToolTipText = "Start a Member Draw using your current settings."
        ' ToolStripSeparator3
        ToolStripSeparator3.Name = "ToolStripSeparator3"
        ToolStripSeparator3.Size = New Size(312, 6)
        ' MembersDrawPrizesMenu
        MembersDrawPrizesMenu.DropDownItems.AddRange(New ToolStripItem() {MemberPrizeListMenu1, MemberPrizeListMenu2, MemberPrizeListMenu3, MemberPrizeListMenu4, MemberPrizeListMenu5, MemberPrizeListMenu6, MemberPrizeListMenu7, MemberPrizeListMenu8, MemberPrizeListMenu9, MemberPrizeListMenu10})
        MembersDrawPrizesMenu.Image = My.Resources.Resources.star
        MembersDrawPrizesMenu.Name = "MembersDrawPrizesMenu"
        MembersDrawPrizesMenu.Size = New Size(315, 40)
        MembersDrawPrizesMenu.Text = "Prizes"
        MembersDrawPrizesMenu.ToolTipText = "Choose your prize list for your member draw. Setup your prize lists in configuration menu."
        ' MemberPrizeListMenu1
        MemberPrizeListMenu1.Name = "MemberPrizeListMenu1"
        MemberPrizeListMenu1.Size = New Size(184, 40)
        MemberPrizeListMenu1.Text = "List1"
        ' MemberPrizeListMenu2
        MemberPrizeListMenu2.Name = "MemberPrizeListMenu2"
        MemberPrizeListMenu2.Size = New Size(184, 40)
        MemberPrizeListMenu2.Text = "List2"
        ' MemberPrizeListMenu3
        MemberPrizeListMenu3.Name = "MemberPrizeListMenu3"
        MemberPrizeListMenu3.Size = New Size(184, 40)
        MemberPrizeListMenu3.Text = "List3"
        ' MemberPrizeListMenu4
        MemberPrizeListMenu4.Name = "MemberPrizeListMenu4"
        MemberPrizeListMenu4.Size = New Size(184, 40)
        MemberPrizeListMenu4.Text = "List4"
        ' MemberPrizeListMenu5
        MemberPrizeListMenu5.Name = "MemberPrizeListMenu5"
        MemberPrizeListMenu5.Size = New Size(184, 40)
        MemberPrizeListMenu5.Text = "List5"
        ' MemberPrizeListMenu6
        MemberPrizeListMenu6.Name = "MemberPrizeListMenu6"
        MemberPrizeListMenu6.Size = New Size(184, 40)
        MemberPrizeListMenu6.Text = "List6"
        ' MemberPrizeListMenu7
        MemberPrizeListMenu7.Name = "MemberPrizeListMenu7"
        MemberPrizeListMenu7.Size = New Size(184, 40)
        MemberPrizeListMenu7.Text = "List7"
        ' MemberPrizeListMenu8
        MemberPrizeListMenu8.Name = "MemberPrizeListMenu8"
        MemberPrizeListMenu8.Size = New Size(184, 40)
        MemberPrizeListMenu8.Text = "List8"
        ' MemberPrizeListMenu9
        MemberPrizeListMenu9.Name = "MemberPrizeListMenu9"
        MemberPrizeListMenu9.Size = New Size(184, 40)
        MemberPrizeListMenu9.Text = "List9"
        ' MemberPrizeListMenu10
        MemberPrizeListMenu10.Name = "MemberPrizeListMenu10"
        MemberPrizeListMenu10.Size = New Size(184, 40)
        MemberPrizeListMenu10.Text = "List10"
        ' MembersDrawThemeMenu
        MembersDrawThemeMenu.DropDownItems.AddRange(New ToolStripItem() {MembersThemeMenuBasic1, MembersThemeMenuBasic2})
        MembersDrawThemeMenu.Image = My.Resources.Resources.color_swatch
        MembersDrawThemeMenu.Name = "MembersDrawThemeMenu"
        MembersDrawThemeMenu.Size = New Size(315, 40)
        MembersDrawThemeMenu.Text = "Theme"
        MembersDrawThemeMenu.ToolTipText = "Choose the animation theme to use for your members draw."
        ' MembersThemeMenuBasic1
        MembersThemeMenuBasic1.Name = "MembersThemeMenuBasic1"
        MembersThemeMenuBasic1.Size = New Size(228, 40)
        MembersThemeMenuBasic1.Text = "Halloween"
        ' MembersThemeMenuBasic2
        MembersThemeMenuBasic2.Name = "MembersThemeMenuBasic2"
        MembersThemeMenuBasic2.Size = New Size(228, 40)
        MembersThemeMenuBasic2.Text = "Rainbow"
        ' MembersDrawPropertiesMenu
        MembersDrawPropertiesMenu.Image = My.Resources.Resources.gear
        MembersDrawPropertiesMenu.Name = "MembersDrawPropertiesMenu"
        MembersDrawPropertiesMenu.Size = New Size(315, 40)
        MembersDrawPropertiesMenu.Text = "Settings"
        MembersDrawPropertiesMenu.ToolTipText = "Configure settings specific to your members draw."
        ' MemberAutoSchedule
        MemberAutoSchedule.DropDownItems.AddRange(New ToolStripItem() {autoMem1Menu, autoMem2Menu, autoMem3Menu})
        MemberAutoSchedule.Image = My.Resources.Resources.alarmclock
        MemberAutoSchedule.Name = "MemberAutoSchedule"
        MemberAutoSchedule.Size = New Size(315, 40)
        MemberAutoSchedule.Text = "Auto Schedule"
        ' autoMem1Menu
        autoMem1Menu.Image = My.Resources.Resources.star_empty
        autoMem1Menu.Name = "autoMem1Menu"
        autoMem1Menu.Size = New Size(189, 40)
        autoMem1Menu.Text = "Empty"
        ' autoMem2Menu
        autoMem2Menu.Image = My.Resources.Resources.star_empty
        autoMem2Menu.Name = "autoMem2Menu"
        autoMem2Menu.Size = New Size(189, 40)
        autoMem2Menu.Text = "Empty"
        ' autoMem3Menu
        autoMem3Menu.Image = My.Resources.Resources.star_empty
        autoMem3Menu.Name = "autoMem3Menu"
        autoMem3Menu.Size = New Size(189, 40)
        autoMem3Menu.Text = "Empty"
        ' ReverseRaffleMenu
        ReverseRaffleMenu.DropDownItems.AddRange(New ToolStripItem() {RunReverseRaffle, ToolStripSeparator4, ReverseRafflePrizesMenu, ReverseRaffleThemeMenu, ReverseRafflePropertiesMenu, ReverseAutoSchedule})
        ReverseRaffleMenu.Image = My.Resources.Resources.arrow_curve_180
        ReverseRaffleMenu.Name = "ReverseRaffleMenu"
        ReverseRaffleMenu.ShortcutKeys = Keys.T Or Keys.Shift Or Keys.Control
        ReverseRaffleMenu.Size = New Size(186, 40)
        ReverseRaffleMenu.Text = "Reverse Raffle"
        ReverseRaffleMenu.ToolTipText = "Set your options for a Reverse Raffle draw and/or start the draw."
        ' RunReverseRaffle
        RunReverseRaffle.Image = My.Resources.Resources.target
        RunReverseRaffle.Name = "RunReverseRaffle"
        RunReverseRaffle.Size = New Size(305, 40)
        RunReverseRaffle.Text = "Run Reverse Raffle"
        RunReverseRaffle.ToolTipText = "Start a Reverse Raffle Draw using your current settings."
        ' ToolStripSeparator4
        ToolStripSeparator4.Name = "ToolStripSeparator4"
        ToolStripSeparator4.Size = New Size(302, 6)
        ' ReverseRafflePrizesMenu
        ReverseRafflePrizesMenu.DropDownItems.AddRange(New ToolStripItem() {ReversePrizeListMenu1, ReversePrizeListMenu2, ReversePrizeListMenu3, ReversePrizeListMenu4, ReversePrizeListMenu5, ReversePrizeListMenu6, ReversePrizeListMenu7, ReversePrizeListMenu8, ReversePrizeListMenu9, ReversePrizeListMenu10})
        ReverseRafflePrizesMenu.Image = My.Resources.Resources.star
        ReverseRafflePrizesMenu.Name = "ReverseRafflePrizesMenu"
        ReverseRafflePrizesMenu.Size = New Size(305, 40)
        ReverseRafflePrizesMenu.Text = "Prizes"
        ReverseRafflePrizesMenu.ToolTipText = "Choose your prize list for your reverse raffle draw. Setup your prize lists in configuration menu."
        ' ReversePrizeListMenu1
        ReversePrizeListMenu1.Name = "ReversePrizeListMenu1"
        ReversePrizeListMenu1.Size = New Size(184, 40)
        ReversePrizeListMenu1.Text = "List1"
        ' ReversePrizeListMenu2
        ReversePrizeListMenu2.Name = "ReversePrizeListMenu2"
        ReversePrizeListMenu2.Size = New Size(184, 40)
        ReversePrizeListMenu2.Text = "List2"
        ' ReversePrizeListMenu3
        ReversePrizeListMenu3.Name = "ReversePrizeListMenu3"
        ReversePrizeListMenu3.Size = New Size(184, 40)
        ReversePrizeListMenu3.Text = "List3"
        ' ReversePrizeListMenu4
        ReversePrizeListMenu4.Name = "ReversePrizeListMenu4"
        ReversePrizeListMenu4.Size = New Size(184, 40)
        ReversePrizeListMenu4.Text = "List4"
        ' ReversePrizeListMenu5
        ReversePrizeListMenu5.Name = "ReversePrizeListMenu5"
        ReversePrizeListMenu5.Size = New Size(184, 40)
        ReversePrizeListMenu5.Text = "List5"
        ' ReversePrizeListMenu6
        ReversePrizeListMenu6.Name = "ReversePrizeListMenu6"
        ReversePrizeListMenu6.Size = New Size(184, 40)
        ReversePrizeListMenu6.Text = "List6"
        ' ReversePrizeListMenu7
        ReversePrizeListMenu7.Name = "ReversePrizeListMenu7"
        ReversePrizeListMenu7.Size = New Size(184, 40)
        ReversePrizeListMenu7.Text = "List7"
        ' ReversePrizeListMenu8
        ReversePrizeListMenu8.Name = "ReversePrizeListMenu8"
        ReversePrizeListMenu8.Size = New Size(184, 40)
        ReversePrizeListMenu8.Text = "List8"
        ' ReversePrizeListMenu9
        ReversePrizeListMenu9.Name = "ReversePrizeListMenu9"
        ReversePrizeListMenu9.Size = New Size(184, 40)
        ReversePrizeListMenu9.Text = "List9"
        ' ReversePrizeListMenu10
        ReversePrizeListMenu10.Name = "ReversePrizeListMenu10"
        ReversePrizeListMenu10.Size = New Size(184, 40)
        ReversePrizeListMenu10.Text = "List10"
        ' ReverseRaffleThemeMenu
        ReverseRaffleThemeMenu.BackColor = SystemColors.ControlLightLight
        ReverseRaffleThemeMenu.DropDownItems.AddRange(New ToolStripItem() {ReverseThemeMenuBasic1, ReverseThemeMenuBasic2})
        ReverseRaffleThemeMenu.Image = My.Resources.Resources.color_swatch
        ReverseRaffleThemeMenu.Name = "ReverseRaffleThemeMenu"
        ReverseRaffleThemeMenu.Size = New Size(305, 40)
        ReverseRaffleThemeMenu.Text = "Theme"
        ReverseRaffleThemeMenu.ToolTipText = "Choose the animation theme to use for your reverse raffle draw."
        ' ReverseThemeMenuBasic1
        ReverseThemeMenuBasic1.Name = "ReverseThemeMenuBasic1"
        ReverseThemeMenuBasic1.Size = New Size(228, 40)
        ReverseThemeMenuBasic1.Text = "Halloween"
        ' ReverseThemeMenuBasic2
        ReverseThemeMenuBasic2.Name = "ReverseThemeMenuBasic2"
        ReverseThemeMenuBasic2.Size = New Size(228, 40)
        ReverseThemeMenuBasic2.Text = "Rainbow"
        ' ReverseRafflePropertiesMenu
        ReverseRafflePropertiesMenu.Image = My.Resources.Resources.gear
        ReverseRafflePropertiesMenu.Name = "ReverseRafflePropertiesMenu"
        ReverseRafflePropertiesMenu.Size = New Size(305, 40)
        ReverseRafflePropertiesMenu.Text = "Settings"
        ReverseRafflePropertiesMenu.ToolTipText = "Configure settings specific to your reverse raffle draw."
        ' ReverseAutoSchedule
        ReverseAutoSchedule.DropDownItems.AddRange(New ToolStripItem() {autoRev1Menu, autoRev2Menu, autoRev3Menu})
        ReverseAutoSchedule.Image = My.Resources.Resources.alarmclock
        ReverseAutoSchedule.Name = "ReverseAutoSchedule"
        ReverseAutoSchedule.Size = New Size(305, 40)
        ReverseAutoSchedule.Text = "Auto Schedule"
        ' autoRev1Menu
        autoRev1Menu.Image = My.Resources.Resources.star_empty
        autoRev1Menu.Name = "autoRev1Menu"
        autoRev1Menu.Size = New Size(189, 40)
        autoRev1Menu.Text = "Empty"
        ' autoRev2Menu
        autoRev2Menu.Image = My.Resources.Resources.star_empty
        autoRev2Menu.Name = "autoRev2Menu"
        autoRev2Menu.Size = New Size(189, 40)
        autoRev2Menu.Text = "Empty"
        ' autoRev3Menu
        autoRev3Menu.Image = My.Resources.Resources.star_empty
        autoRev3Menu.Name = "autoRev3Menu"
        autoRev3Menu.Size = New Size(189, 40)
        autoRev3Menu.Text = "Empty"
        ' BingoMenu
        BingoMenu.DropDownItems.AddRange(New ToolStripItem() {RunBingo, ToolStripSeparator5, BingoPrizesMenu, BingoThemeMenu, BingoPropertiesMenu})
        BingoMenu.Enabled = False
        BingoMenu.Image = My.Resources.Resources.bingo
        BingoMenu.Name = "BingoMenu"
        BingoMenu.Size = New Size(108, 40)
        BingoMenu.Text = "Bingo"
        BingoMenu.ToolTipText = "Set your options for a Bingo draw and/or start the draw."
        BingoMenu.Visible = False
        ' RunBingo
        RunBingo.Image = My.Resources.Resources.target
        RunBingo.Name = "RunBingo"
        RunBingo.Size = New Size(287, 40)
        RunBingo.Text = "Run Bingo Game"
        RunBingo.ToolTipText = "Start a Bingo Game using your current settings."
        ' ToolStripSeparator5
        ToolStripSeparator5.Name = "ToolStripSeparator5"
        ToolStripSeparator5.Size = New Size(284, 6)
        ' BingoPrizesMenu
        BingoPrizesMenu.DropDownItems.AddRange(New ToolStripItem() {BingoPrizeListMenu1, BingoPrizeListMenu2, BingoPrizeListMenu3, BingoPrizeListMenu4, BingoPrizeListMenu5, BingoPrizeListMenu6, BingoPrizeListMenu7, BingoPrizeListMenu8, BingoPrizeListMenu9, BingoPrizeListMenu10})
        BingoPrizesMenu.Image = My.Resources.Resources.star
        BingoPrizesMenu.Name = "BingoPrizesMenu"
        BingoPrizesMenu.Size = New Size(287, 40)
        BingoPrizesMenu.Text = "Prizes"
        BingoPrizesMenu.ToolTipText = "Choose your prize list for your bingo draw. Setup your prize lists in configuration menu."
        ' BingoPrizeListMenu1
        BingoPrizeListMenu1.Name = "BingoPrizeListMenu1"
        BingoPrizeListMenu1.Size = New Size(184, 40)
        BingoPrizeListMenu1.Text = "List1"
        ' BingoPrizeListMenu2
        BingoPrizeListMenu2.Name = "BingoPrizeListMenu2"
        BingoPrizeListMenu2.Size = New Size(184, 40)
        BingoPrizeListMenu2.Text = "List2"
        ' BingoPrizeListMenu3
        BingoPrizeListMenu3.Name = "BingoPrizeListMenu3"
        BingoPrizeListMenu3.Size = New Size(184, 40)
        BingoPrizeListMenu3.Text = "List3"
        ' BingoPrizeListMenu4
        BingoPrizeListMenu4.Name = "BingoPrizeListMenu4"
        BingoPrizeListMenu4.Size = New Size(184, 40)
        BingoPrizeListMenu4.Text = "List4"
        ' BingoPrizeListMenu5
        BingoPrizeListMenu5.Name = "BingoPrizeListMenu5"
        BingoPrizeListMenu5.Size = New Size(184, 40)
        BingoPrizeListMenu5.Text = "List5"
        ' BingoPrizeListMenu6
        BingoPrizeListMenu6.Name = "BingoPrizeListMenu6"
        BingoPrizeListMenu6.Size = New Size(184, 40)
        BingoPrizeListMenu6.Text = "List6"
        ' BingoPrizeListMenu7
        BingoPrizeListMenu7.Name = "BingoPrizeListMenu7"
        BingoPrizeListMenu7.Size = New Size(184, 40)
        BingoPrizeListMenu7.Text = "List7"
        ' BingoPrizeListMenu8
        BingoPrizeListMenu8.Name = "BingoPrizeListMenu8"
        BingoPrizeListMenu8.Size = New Size(184, 40)
        BingoPrizeListMenu8.Text = "List8"
        ' BingoPrizeListMenu9
        BingoPrizeListMenu9.Name = "BingoPrizeListMenu9"
        BingoPrizeListMenu9.Size = New Size(184, 40)
        BingoPrizeListMenu9.Text = "List9"
        ' BingoPrizeListMenu10
        BingoPrizeListMenu10.Name = "BingoPrizeListMenu10"
        BingoPrizeListMenu10.Size = New Size(184, 40)
        BingoPrizeListMenu10.Text = "List10"
        ' BingoThemeMenu
        BingoThemeMenu.Image = My.Resources.Resources.color_swatch
        BingoThemeMenu.Name = "BingoThemeMenu"
        BingoThemeMenu.Size = New Size(287, 40)
        BingoThemeMenu.Text = "Theme"
        BingoThemeMenu.ToolTipText = "Choose the animation theme to use for your bingo draw."
        ' BingoPropertiesMenu
        BingoPropertiesMenu.Image = My.Resources.Resources.gear
        BingoPropertiesMenu.Name = "BingoPropertiesMenu"
        BingoPropertiesMenu.Size = New Size(287, 40)
        BingoPropertiesMenu.Text = "Settings"
        BingoPropertiesMenu.ToolTipText = "Configure settings specific to your bingo draw."
        ' ConfigurationMenu
        ConfigurationMenu.DropDownItems.AddRange(New ToolStripItem() {PrizeListsMenu, WinnersPanelToolStripMenuItem, FactoryResetToolStripMenuItem, LogFilesToolStripMenuItem, DrawReportsToolStripMenuItem, RandomCheckToolStripMenuItem, BannerMenu, SponsorMenu, ScreenSaverMenu, WelcomeConfigMenu, ThemeSettingsToolStripMenuItem, MoveMonitorToolStripMenuItem})
        ConfigurationMenu.Image = My.Resources.Resources.gear
        ConfigurationMenu.Name = "ConfigurationMenu"
        ConfigurationMenu.Size = New Size(194, 40)
        ConfigurationMenu.Text = "Global Settings"
        ConfigurationMenu.ToolTipText = "Configure your prize lists, advertising options, turn panels on or off and set the text and images that are displayed."
        ' PrizeListsMenu
        PrizeListsMenu.DropDownItems.AddRange(New ToolStripItem() {PrizeListMenu1, PrizeListMenu2, PrizeListMenu3, PrizeListMenu4, PrizeListMenu5, PrizeListMenu6, PrizeListMenu7, PrizeListMenu8, PrizeListMenu9, PrizeListMenu10})
        PrizeListsMenu.Image = My.Resources.Resources.star
        PrizeListsMenu.Name = "PrizeListsMenu"
        PrizeListsMenu.Size = New Size(297, 40)
        PrizeListsMenu.Text = "Prize Lists"
        ' PrizeListMenu1
        PrizeListMenu1.Image = My.Resources.Resources.star_empty
        PrizeListMenu1.Name = "PrizeListMenu1"
        PrizeListMenu1.Size = New Size(189, 40)
        PrizeListMenu1.Text = "Empty"
        ' PrizeListMenu2
        PrizeListMenu2.Image = My.Resources.Resources.star_empty
        PrizeListMenu2.Name = "PrizeListMenu2"
        PrizeListMenu2.Size = New Size(189, 40)
        PrizeListMenu2.Text = "Empty"
        ' PrizeListMenu3
        PrizeListMenu3.Image = My.Resources.Resources.star_empty
        PrizeListMenu3.Name = "PrizeListMenu3"
        PrizeListMenu3.Size = New Size(189, 40)
        PrizeListMenu3.Text = "Empty"
        ' PrizeListMenu4
        PrizeListMenu4.Image = My.Resources.Resources.star_empty
        PrizeListMenu4.Name = "PrizeListMenu4"
        PrizeListMenu4.Size = New Size(189, 40)
        PrizeListMenu4.Text = "Empty"
        ' PrizeListMenu5
        PrizeListMenu5.Image = My.Resources.Resources.star_empty
        PrizeListMenu5.Name = "PrizeListMenu5"
        PrizeListMenu5.Size = New Size(189, 40)
        PrizeListMenu5.Text = "Empty"
        ' PrizeListMenu6
        PrizeListMenu6.Image = My.Resources.Resources.star_empty
        PrizeListMenu6.Name = "PrizeListMenu6"
        PrizeListMenu6.Size = New Size(189, 40)
        PrizeListMenu6.Text = "Empty"
        ' PrizeListMenu7
        PrizeListMenu7.Image = My.Resources.Resources.star_empty
        PrizeListMenu7.Name = "PrizeListMenu7"
        PrizeListMenu7.Size = New Size(189, 40)
        PrizeListMenu7.Text = "Empty"
        ' PrizeListMenu8
        PrizeListMenu8.Image = My.Resources.Resources.star_empty
        PrizeListMenu8.Name = "PrizeListMenu8"
        PrizeListMenu8.Size = New Size(189, 40)
        PrizeListMenu8.Text = "Empty"
        ' PrizeListMenu9
        PrizeListMenu9.Image = My.Resources.Resources.star_empty
        PrizeListMenu9.Name = "PrizeListMenu9"
        PrizeListMenu9.Size = New Size(189, 40)
        PrizeListMenu9.Text = "Empty"
        ' PrizeListMenu10
        PrizeListMenu10.Image = My.Resources.Resources.star_empty
        PrizeListMenu10.Name = "PrizeListMenu10"
        PrizeListMenu10.Size = New Size(189, 40)
        PrizeListMenu10.Text = "Empty"
        ' WinnersPanelToolStripMenuItem
        WinnersPanelToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {WinnersTurnOn, WinnersTurnOff, ToolStripMenuItem1})
        WinnersPanelToolStripMenuItem.Image = My.Resources.Resources.trophy
        WinnersPanelToolStripMenuItem.Name = "WinnersPanelToolStripMenuItem"
        WinnersPanelToolStripMenuItem.Size = New Size(297, 40)
        WinnersPanelToolStripMenuItem.Text = "Winners"
        ' WinnersTurnOn
        WinnersTurnOn.Name = "WinnersTurnOn"
        WinnersTurnOn.Size = New Size(278, 40)
        WinnersTurnOn.Text = "Show Winners"
        WinnersTurnOn.ToolTipText = "Display the Winners panel on screen showing up to 5 prizes and winners."
        ' WinnersTurnOff
        WinnersTurnOff.Image = My.Resources.Resources.tick
        WinnersTurnOff.Name = "WinnersTurnOff"
        WinnersTurnOff.Size = New Size(278, 40)
        WinnersTurnOff.Text = "Show Winners"
        WinnersTurnOff.ToolTipText = "Hide the primary winners panel."
        WinnersTurnOff.Visible = False
        ' ToolStripMenuItem1
        ToolStripMenuItem1.Image = My.Resources.Resources.gear
        ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        ToolStripMenuItem1.Size = New Size(278, 40)
        ToolStripMenuItem1.Text = "Winner Settings"
        ToolStripMenuItem1.ToolTipText = "Edit your text and configure how it is displayed on screen."
        ' FactoryResetToolStripMenuItem
        FactoryResetToolStripMenuItem.Image = My.Resources.Resources.reset
        FactoryResetToolStripMenuItem.Name = "FactoryResetToolStripMenuItem"
        FactoryResetToolStripMenuItem.Size = New Size(297, 40)
        FactoryResetToolStripMenuItem.Text = "Factory Reset"
        FactoryResetToolStripMenuItem.ToolTipText = "Reset all settings to defaults. Does NOT impact registration status."
        ' LogFilesToolStripMenuItem
        LogFilesToolStripMenuItem.Image = My.Resources.Resources.document
        LogFilesToolStripMenuItem.Name = "LogFilesToolStripMenuItem"
        LogFilesToolStripMenuItem.Size = New Size(297, 40)
        LogFilesToolStripMenuItem.Text = "Audit File"
        ' DrawReportsToolStripMenuItem
        DrawReportsToolStripMenuItem.Image = My.Resources.Resources.printer
        DrawReportsToolStripMenuItem.Name = "DrawReportsToolStripMenuItem"
        DrawReportsToolStripMenuItem.Size = New Size(297, 40)
        DrawReportsToolStripMenuItem.Text = "Draw Reports"
        ' RandomCheckToolStripMenuItem
        RandomCheckToolStripMenuItem.Image = My.Resources.Resources.lifebuoy
        RandomCheckToolStripMenuItem.Name = "RandomCheckToolStripMenuItem"
        RandomCheckToolStripMenuItem.Size = New Size(297, 40)
        RandomCheckToolStripMenuItem.Text = "Random Check"
        ' BannerMenu
        BannerMenu.DropDownItems.AddRange(New ToolStripItem() {BannerTurnOn, BannerTurnOff, BannerEnterText})
        BannerMenu.Image = My.Resources.Resources.document
        BannerMenu.Name = "BannerMenu"
        BannerMenu.Size = New Size(297, 40)
        BannerMenu.Text = "Text Banner"
        BannerMenu.ToolTipText = "Configure your text banner."
        ' BannerTurnOn
        BannerTurnOn.Name = "BannerTurnOn"
        BannerTurnOn.Size = New Size(276, 40)
        BannerTurnOn.Text = "Show Banner"
        BannerTurnOn.ToolTipText = "Show the text banner."
        ' BannerTurnOff
        BannerTurnOff.BackColor = Color.WhiteSmoke
        BannerTurnOff.Image = My.Resources.Resources.tick
        BannerTurnOff.Name = "BannerTurnOff"
        BannerTurnOff.Size = New Size(276, 40)
        BannerTurnOff.Text = "Show Banner"
        BannerTurnOff.ToolTipText = "Hide the text banner."
        BannerTurnOff.Visible = False
        ' BannerEnterText
        BannerEnterText.Image = My.Resources.Resources.gear
        BannerEnterText.Name = "BannerEnterText"
        BannerEnterText.Size = New Size(276, 40)
        BannerEnterText.Text = "Banner Settings"
        BannerEnterText.ToolTipText = "Edit your text and configure how it is displayed on screen."
        ' SponsorMenu
        SponsorMenu.DropDownItems.AddRange(New ToolStripItem() {SponsorPanelTurnOn, SponsorPanelTurnOff, SponsorProperties})
        SponsorMenu.Image = My.Resources.Resources.smiley_lol
        SponsorMenu.Name = "SponsorMenu"
        SponsorMenu.Size = New Size(297, 40)
        SponsorMenu.Text = "Advertising Panel"
        SponsorMenu.ToolTipText = "Configure your sponsor image panel."
        ' SponsorPanelTurnOn
        SponsorPanelTurnOn.Name = "SponsorPanelTurnOn"
        SponsorPanelTurnOn.Size = New Size(315, 40)
        SponsorPanelTurnOn.Text = "Show the Panel"
        SponsorPanelTurnOn.ToolTipText = "Select where to show the advertising image panel."
        ' SponsorPanelTurnOff
        SponsorPanelTurnOff.BackColor = Color.WhiteSmoke
        SponsorPanelTurnOff.Image = My.Resources.Resources.tick
        SponsorPanelTurnOff.Name = "SponsorPanelTurnOff"
        SponsorPanelTurnOff.Size = New Size(315, 40)
        SponsorPanelTurnOff.Text = "Show the Panel"
        SponsorPanelTurnOff.ToolTipText = "Hide the advertising image panel."
        SponsorPanelTurnOff.Visible = False
        ' SponsorProperties
        SponsorProperties.Image = My.Resources.Resources.gear
        SponsorProperties.Name = "SponsorProperties"
        SponsorProperties.Size = New Size(315, 40)
        SponsorProperties.Text = "Advertising Settings"
        SponsorProperties.ToolTipText = "Set the sponsor display properties."
        ' ScreenSaverMenu
        ScreenSaverMenu.DropDownItems.AddRange(New ToolStripItem() {ActivateNowToolStripMenuItem, ScreenSaverSettingsToolStripMenuItem})
        ScreenSaverMenu.Image = My.Resources.Resources.monitor
        ScreenSaverMenu.Name = "ScreenSaverMenu"
        ScreenSaverMenu.Size = New Size(297, 40)
        ScreenSaverMenu.Text = "Screen Saver"
        ' ActivateNowToolStripMenuItem
        ActivateNowToolStripMenuItem.Name = "ActivateNowToolStripMenuItem"
        ActivateNowToolStripMenuItem.Size = New Size(329, 40)
        ActivateNowToolStripMenuItem.Text = "Activate Now"
        ' ScreenSaverSettingsToolStripMenuItem
        ScreenSaverSettingsToolStripMenuItem.Image = My.Resources.Resources.gear
        ScreenSaverSettingsToolStripMenuItem.Name = "ScreenSaverSettingsToolStripMenuItem"
        ScreenSaverSettingsToolStripMenuItem.Size = New Size(329, 40)
        ScreenSaverSettingsToolStripMenuItem.Text = "Screen Saver Settings"
        ' WelcomeConfigMenu
        WelcomeConfigMenu.Image = My.Resources.Resources.gear
        WelcomeConfigMenu.Name = "WelcomeConfigMenu"
        WelcomeConfigMenu.Size = New Size(297, 40)
        WelcomeConfigMenu.Text = "Welcome Settings"
        WelcomeConfigMenu.ToolTipText = "Set your image to use on the Welcome Screen."
        ' ThemeSettingsToolStripMenuItem
        ThemeSettingsToolStripMenuItem.Image = My.Resources.Resources.DIYTheme
        ThemeSettingsToolStripMenuItem.Name = "ThemeSettingsToolStripMenuItem"
        ThemeSettingsToolStripMenuItem.Size = New Size(297, 40)
        ThemeSettingsToolStripMenuItem.Text = "Theme Settings"
        ' MoveMonitorToolStripMenuItem
        MoveMonitorToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Monitor1ToolStripMenuItem, Monitor2ToolStripMenuItem, Monitor3ToolStripMenuItem, Monitor4ToolStripMenuItem, Monitor5ToolStripMenuItem, Monitor6ToolStripMenuItem, Monitor7ToolStripMenuItem, Monitor8ToolStripMenuItem, Monitor9ToolStripMenuItem, Monitor10ToolStripMenuItem})
        MoveMonitorToolStripMenuItem.Image = My.Resources.Resources.movescreen
        MoveMonitorToolStripMenuItem.Name = "MoveMonitorToolStripMenuItem"
        MoveMonitorToolStripMenuItem.Size = New Size(297, 40)
        MoveMonitorToolStripMenuItem.Text = "Move Monitor"
        ' Monitor1ToolStripMenuItem
        Monitor1ToolStripMenuItem.Name = "Monitor1ToolStripMenuItem"
        Monitor1ToolStripMenuItem.Size = New Size(233, 40)
        Monitor1ToolStripMenuItem.Text = "Monitor 1"
        ' Monitor2ToolStripMenuItem
        Monitor2ToolStripMenuItem.Name = "Monitor2ToolStripMenuItem"
        Monitor2ToolStripMenuItem.Size = New Size(233, 40)
        Monitor2ToolStripMenuItem.Text = "Monitor 2"
        Monitor2ToolStripMenuItem.Visible = False
        ' Monitor3ToolStripMenuItem
        Monitor3ToolStripMenuItem.Name = "Monitor3ToolStripMenuItem"
        Monitor3ToolStripMenuItem.Size = New Size(233, 40)
        Monitor3ToolStripMenuItem.Text = "Monitor 3"
        Monitor3ToolStripMenuItem.Visible = False
        ' Monitor4ToolStripMenuItem
        Monitor4ToolStripMenuItem.Name = "Monitor4ToolStripMenuItem"
        Monitor4ToolStripMenuItem.Size = New Size(233, 40)
        Monitor4ToolStripMenuItem.Text = "Monitor 4"
        Monitor4ToolStripMenuItem.Visible = False
        ' Monitor5ToolStripMenuItem
        Monitor5ToolStripMenuItem.Name = "Monitor5ToolStripMenuItem"
        Monitor5ToolStripMenuItem.Size = New Size(233, 40)
        Monitor5ToolStripMenuItem.Text = "Monitor 5"
        Monitor5ToolStripMenuItem.Visible = False
        ' Monitor6ToolStripMenuItem
        Monitor6ToolStripMenuItem.Name = "Monitor6ToolStripMenuItem"
        Monitor6ToolStripMenuItem.Size = New Size(233, 40)
        Monitor6ToolStripMenuItem.Text = "Monitor 6"
        Monitor6ToolStripMenuItem.Visible = False
        ' Monitor7ToolStripMenuItem
        Monitor7ToolStripMenuItem.Name = "Monitor7ToolStripMenuItem"
        Monitor7ToolStripMenuItem.Size = New Size(233, 40)
        Monitor7ToolStripMenuItem.Text = "Monitor 7"
        Monitor7ToolStripMenuItem.Visible = False
        ' Monitor8ToolStripMenuItem
        Monitor8ToolStripMenuItem.Name = "Monitor8ToolStripMenuItem"
        Monitor8ToolStripMenuItem.Size = New Size(233, 40)
        Monitor8ToolStripMenuItem.Text = "Monitor 8"
        Monitor8ToolStripMenuItem.Visible = False
        ' Monitor9ToolStripMenuItem
        Monitor9ToolStripMenuItem.Name = "Monitor9ToolStripMenuItem"
        Monitor9ToolStripMenuItem.Size = New Size(233, 40)
        Monitor9ToolStripMenuItem.Text = "Monitor 9"
        Monitor9ToolStripMenuItem.Visible = False
        ' Monitor10ToolStripMenuItem
        Monitor10ToolStripMenuItem.Name = "Monitor10ToolStripMenuItem"
        Monitor10ToolStripMenuItem.Size = New Size(233, 40)
        Monitor10ToolStripMenuItem.Text = "Monitor 10"
        Monitor10ToolStripMenuItem.Visible = False
        ' ExitMenu
        ExitMenu.Alignment = ToolStripItemAlignment.Right
        ExitMenu.Image = CType(resources.GetObject("ExitMenu.Image"), Image)
        ExitMenu.Name = "ExitMenu"
        ExitMenu.Size = New Size(88, 40)
        ExitMenu.Text = "Exit"
        ExitMenu.ToolTipText = "Close Club Raffle."
        ' HelpMenu
        HelpMenu.DropDownItems.AddRange(New ToolStripItem() {OnlineHelpMenu, TelveTroToolStripMenuItem, AboutMenu})
        HelpMenu.Image = My.Resources.Resources.question
        HelpMenu.Name = "HelpMenu"
        HelpMenu.Size = New Size(98, 40)
        HelpMenu.Text = "Help"
        HelpMenu.ToolTipText = "Access Information and Help with Club Raffle."
        ' OnlineHelpMenu
        OnlineHelpMenu.Image = My.Resources.Resources.question
        OnlineHelpMenu.Name = "OnlineHelpMenu"
        OnlineHelpMenu.Size = New Size(344, 40)
        OnlineHelpMenu.Text = "Online Help"
        OnlineHelpMenu.ToolTipText = "Open Online Help with your default Web Browser."
        ' TelveTroToolStripMenuItem
        TelveTroToolStripMenuItem.Image = My.Resources.Resources.pragmatic_logo
        TelveTroToolStripMenuItem.Name = "TelveTroToolStripMenuItem"
        TelveTroToolStripMenuItem.Size = New Size(344, 40)
        TelveTroToolStripMenuItem.Text = "TelveTro"
        TelveTroToolStripMenuItem.ToolTipText = "open pragmatic apps in browser"
        ' AboutMenu
        AboutMenu.Image = My.Resources.Resources.information
        AboutMenu.Name = "AboutMenu"
        AboutMenu.Size = New Size(344, 40)
        AboutMenu.Text = "About"
        AboutMenu.ToolTipText = "About Club Raffle"
        ' MinimiseToolStripMenuItem
        MinimiseToolStripMenuItem.Alignment = ToolStripItemAlignment.Right
        MinimiseToolStripMenuItem.Image = My.Resources.Resources.navigation_270
        MinimiseToolStripMenuItem.Name = "MinimiseToolStripMenuItem"
        MinimiseToolStripMenuItem.Size = New Size(139, 40)
        MinimiseToolStripMenuItem.Text = "Minimise"
        MinimiseToolStripMenuItem.ToolTipText = "Minimise Club Raffle to the Taskbar"
        ' DonateToolStripMenuItem
        DonateToolStripMenuItem.Alignment = ToolStripItemAlignment.Right
        DonateToolStripMenuItem.AutoSize = False
        DonateToolStripMenuItem.DisplayStyle = ToolStripItemDisplayStyle.Image
        DonateToolStripMenuItem.Image = My.Resources.Resources.donate
        DonateToolStripMenuItem.ImageScaling = ToolStripItemImageScaling.None
        DonateToolStripMenuItem.ImageTransparentColor = Color.White
        DonateToolStripMenuItem.Name = "DonateToolStripMenuItem"
        DonateToolStripMenuItem.Padding = New Padding(0)
        DonateToolStripMenuItem.Size = New Size(120, 40)
        ' ClubRaffleMain
        AutoScaleDimensions = New SizeF(11.0F, 24.0F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.Black
        ClientSize = New Size(2180, 323)
        Controls.Add(MainMenu)
        FormBorderStyle = FormBorderStyle.None
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        IsMdiContainer = True
        KeyPreview = True
        MainMenuStrip = MainMenu
        Margin = New Padding(6)
        Name = "ClubRaffleMain"
        SizeGripStyle = SizeGripStyle.Hide
        StartPosition = FormStartPosition.Manual
        WindowState = FormWindowState.Maximized
        MainMenu.ResumeLayout(False)
        MainMenu.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
