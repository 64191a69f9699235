Imports System.IO

Public Class frmBanner
    Dim bannerLines As New List(Of String)
    Dim bannerLine As Integer

    Private Sub frmBanner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = ClubRaffleMain.BannerPoint
        Me.Size = New Size(ClubRaffleMain.BannerWidth, 50)
        Me.BackColor = My.Settings.advertBackColour
        Label1.Font = My.Settings.advertFont
        Label1.ForeColor = My.Settings.advertForeColour
        BannerTimer.Interval = My.Settings.advertDelay * 1000
        For Each line As String In My.Settings.advertText
            bannerLines.Add(line)
        Next
        addWinners("Raf ", "Raffle Draw: ", My.Settings.advertRaffleWin)
        addWinners("Mem ", "Members Draw: ", My.Settings.advertMemberWin)
        If bannerLines.Count > 0 Then Label1.Text = bannerLines(0)
    End Sub

    ''' <summary>
    ''' Adds the winner lines of the newest 1 or 2 reports of one draw type. draws is the Banner
    ''' Settings choice: 0 None, 1 Last Draw, 2 Last 2 Draws.
    ''' </summary>
    Private Sub addWinners(ByVal reportPrefix As String, ByVal drawName As String, ByVal draws As Integer)
        Dim reports As New DirectoryInfo(ClubRaffleMain.appstorage & "\Club Raffle\Reports\")
        If draws < 1 Or Not reports.Exists Then Exit Sub
        For Each report As FileInfo In reports.GetFiles(reportPrefix & "*.rpt").OrderByDescending(Function(f) f.LastWriteTime).Take(draws)
            For Each line As String In File.ReadAllLines(report.FullName)
                If line.StartsWith("Winner of Prize") Then bannerLines.Add(drawName & line)
            Next
        Next
    End Sub

    Private Sub BannerTimer_Tick(sender As Object, e As EventArgs) Handles BannerTimer.Tick
        If bannerLines.Count = 0 Then Exit Sub
        bannerLine = (bannerLine + 1) Mod bannerLines.Count
        Label1.Text = bannerLines(bannerLine)
    End Sub

End Class
