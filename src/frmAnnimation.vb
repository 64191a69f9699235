Imports System.IO

''' <summary>
''' The draw area: the welcome screen until a draw loads its theme frames.
''' </summary>
Public Class frmAnnimation

    Private Sub frmAnnimation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ResetAnnimation rebuilds this form after each draw, so it is placed from the main form
        ' every time it loads.
        Me.Location = ClubRaffleMain.AnnimationPoint
        Me.Size = New Size(ClubRaffleMain.AnnimationWidth, ClubRaffleMain.AnnimationHeight)
        Me.BackColor = My.Settings.welcomeColour
        If File.Exists(My.Settings.welcomeImage) Then
            PictureBox1.Image = Image.FromFile(My.Settings.welcomeImage)
            PictureBox1.Size = New Size(Me.Width * My.Settings.welcomeSize / 100, Me.Height * My.Settings.welcomeSize / 100)
            PictureBox1.Location = New Point((Me.Width - PictureBox1.Width) / 2, (Me.Height - PictureBox1.Height) / 2)
            PictureBox1.Anchor = AnchorStyles.None
        Else
            PictureBox1.Visible = False
        End If
    End Sub

End Class
