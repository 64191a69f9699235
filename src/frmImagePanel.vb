Imports System.IO

Public Class frmImagePanel
    Dim sponsorImages As New List(Of String)
    Dim sponsorImage As Integer

    Private Sub frmImagePanel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = ClubRaffleMain.ImagePanelPoint
        Me.Size = New Size(ClubRaffleMain.ImagePanelWidth, ClubRaffleMain.AnnimationHeight)
        ResetImages.Interval = CInt(My.Settings.sponsorDelay * 1000)
        If Directory.Exists(My.Settings.sponsorDirectory) Then
            For Each imageFile As String In Directory.GetFiles(My.Settings.sponsorDirectory)
                Select Case Path.GetExtension(imageFile).ToLower
                    Case ".jpg", ".png", ".bmp" : sponsorImages.Add(imageFile)
                End Select
            Next
            sponsorImages.Sort()
        End If
        ' With nothing to show the panel closes at once, and SponsorPanelDisplay finds it hidden
        ' and turns the menu back off.
        If sponsorImages.Count = 0 Then
            MsgBox("There are no image files (*.jpg, *.png, *.bmp) in the advertising folder. Please select a folder in Advertising Settings.", MsgBoxStyle.OkOnly, "Advertising Panel Error")
            Me.Dispose()
            Exit Sub
        End If
        PictureBox1.Load(sponsorImages(0))
    End Sub

    Private Sub ResetImages_Tick(sender As Object, e As EventArgs) Handles ResetImages.Tick
        If My.Settings.sponsorSelection = "Random" Then
            sponsorImage = ClubRaffleMain.raffleRnd.Next(sponsorImages.Count)
        Else
            sponsorImage = (sponsorImage + 1) Mod sponsorImages.Count
        End If
        PictureBox1.Load(sponsorImages(sponsorImage))
    End Sub

End Class
