<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents RaffleMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MembersDrawMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReverseRaffleMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BannerMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BannerTurnOn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BannerTurnOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BannerEnterText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SponsorMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SponsorPanelTurnOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SponsorProperties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnLockMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineHelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SponsorPanelTurnOn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunRaffle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RafflePrizesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RaffleThemeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePropertiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunMembersDraw As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MembersDrawPrizesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MembersDrawThemeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MembersDrawPropertiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunReverseRaffle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReverseRafflePrizesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReverseRaffleThemeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReverseRafflePropertiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunBingo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BingoPrizesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoThemeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPropertiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScreenSaverMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TelveTroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public screenWidth As Integer
    Public screenHeight As Integer
    Public DispMonitor As Integer
    Public MonitorCount As Integer
    Public BannerWidth As Integer
    Public WinnerPanelWidth As Integer
    Public AnnimationWidth As Integer
    Public AnnimationHeight As Integer
    Public BigBoardWidth As Integer
    Public BigBoardHeight As Integer
    Public AnnimationPics As Integer
    Public AnnimationSeq As Integer
    Public PrizeOnOffer As Integer
    Public PrizeDirection As Integer
    Public ImagePanelPoint As Point
    Public BannerPoint As Point
    Public AnnimationPoint As Point
    Public MainMenuPoint As Point
    Public WinnerPanelPoint As Point
    Public BigBoardPoint As Point
    Public MainMenuActive As Boolean
    Public AnnimationActive As Boolean
    Public RaffleActive As Boolean
    Public minAfterDraw As Boolean
    Public scrnSaverAfterDraw As Boolean
    Public selectedWinner As String
    Public localDirectory As String
    Public appstorage As String
    Public countdowntxt As String
    Public autoMenuRun As String
    Public auditlog As String
    Public rptFile As String
    Public majorprizewinner As String
    Public AnnimationTheme As String
    Public useSounds As Boolean
    Public useSpeech As Boolean
    Public useControl As Boolean
    Public reDrawTicket As Boolean
    Public prizesActive As Boolean
    Public annimationOFF As Boolean
    Public BigBoardOn As Boolean
    Public BigBoardXtra As Boolean
    Public availTickets As Integer
    Public availPrizes As Integer
    Public countdownsecs As Integer
    Public bigboardTicks As Integer
    Public bigboardXtraTicks As Integer
    Public frameMilliseconds As Integer
    Public annimationMilliseconds As Integer
    Public minAfterDrawWait As Integer
    Public scrnSaverAfterDrawWait As Integer
    Public revIntDraw As Integer
    Public revIntPos As Integer
    Friend WithEvents WelcomeConfigMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RaffleThemeMenuBasic2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WaitForSplash As System.Windows.Forms.Timer
    Friend WithEvents ResetAnnimation As System.Windows.Forms.Timer
    Friend WithEvents MembersThemeMenuBasic1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MembersThemeMenuBasic2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinTimer As System.Windows.Forms.Timer
    Friend WithEvents ActivateNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScreenSaverSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScreenSaver As Timer
    Friend WithEvents MinimiseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WinnersPanelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WinnersTurnOff As ToolStripMenuItem
    Friend WithEvents WinnersTurnOn As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents FactoryResetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReverseThemeMenuBasic1 As ToolStripMenuItem
    Friend WithEvents ReverseThemeMenuBasic2 As ToolStripMenuItem
    Friend WithEvents RaffleAutoSchedule As ToolStripMenuItem
    Friend WithEvents autoRaf1Menu As ToolStripMenuItem
    Friend WithEvents autoRaf2Menu As ToolStripMenuItem
    Friend WithEvents autoRaf3Menu As ToolStripMenuItem
    Friend WithEvents autoScheduleTimer As Timer
    Friend WithEvents MemberAutoSchedule As ToolStripMenuItem
    Friend WithEvents autoMem1Menu As ToolStripMenuItem
    Friend WithEvents autoMem2Menu As ToolStripMenuItem
    Friend WithEvents autoMem3Menu As ToolStripMenuItem
    Friend WithEvents ReverseAutoSchedule As ToolStripMenuItem
    Friend WithEvents autoRev1Menu As ToolStripMenuItem
    Friend WithEvents autoRev2Menu As ToolStripMenuItem
    Friend WithEvents autoRev3Menu As ToolStripMenuItem
    Friend WithEvents LogFilesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DrawReportsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ThemeSettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MoveMonitorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Monitor1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Monitor2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Monitor3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Monitor4ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Monitor5ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Monitor6ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Monitor7ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Monitor8ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Monitor9ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Monitor10ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RandomCheckToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RaffleThemeMenuBasic1 As ToolStripMenuItem
    Friend WithEvents DonateToolStripMenuItem As ToolStripMenuItem
End Class
