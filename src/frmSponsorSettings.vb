' A dialog for the sponsor (advertising) display settings, stored in My.Settings. On load it
' copies the stored width, folder, delay, screen position and selection mode into its controls.
' Button1 writes a chosen folder to the settings straight away. The other values are written only
' when Save is clicked. Cancel closes the form without saving them, but a folder already chosen
' stays saved.
Imports System.ComponentModel
Public Class frmSponsorSettings

    Private Sub AdvertisingPanelCancel_Click(sender As System.Object, e As System.EventArgs) Handles AdvertisingPanelCancel.Click
        Me.Dispose()
    End Sub

    Private Sub selectImageDirectory(sender As Object, e As EventArgs)
        Dim selectImage As New FolderBrowserDialog
        selectImage.RootFolder = Environment.SpecialFolder.Desktop
        selectImage.SelectedPath = "C:\"
        selectImage.Description = "Select folder containing your advertising image files (*.jpg,*.png,*.bmp)"
        If selectImage.ShowDialog = DialogResult.OK Then
            My.Settings.sponsorDirectory = selectImage.SelectedPath
        End If
        My.Settings.Save()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim selectImage As New FolderBrowserDialog
        selectImage.RootFolder = Environment.SpecialFolder.Desktop
        selectImage.SelectedPath = "C:\"
        selectImage.Description = "Select folder containing your advertising image files (*.jpg,*.png,*.bmp)"
        ' Only OK changes the folder, but the settings are saved either way.
        If selectImage.ShowDialog = DialogResult.OK Then
            SponsorImagePath.Text = selectImage.SelectedPath
            My.Settings.sponsorDirectory = selectImage.SelectedPath
        End If
        My.Settings.Save()
    End Sub

    Private Sub frmSponsorSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If a statement fails, such as a stored delay that the control rejects, it is skipped and
        ' the remaining fields still load.
        On Error Resume Next
        ' Any width other than 200 shows as 300px, so a stored 250 becomes 300 after the next
        ' Save.
        If My.Settings.sponsorWidth = 200 Then
            Sponsor200pxBtn.Checked = True
            Sponsor300pxBtn.Checked = False
        Else
            Sponsor200pxBtn.Checked = False
            Sponsor300pxBtn.Checked = True
        End If
        SponsorImagePath.Text = My.Settings.sponsorDirectory
        SponsorTimer.Value = My.Settings.sponsorDelay
        ' The match is exact, so "left" selects Right.
        If My.Settings.sponsorPosition = "Left" Then
            SponsorScreenPositionLeftBtn.Checked = True
            SponsorScreenPositionRightBtn.Checked = False
        Else
            SponsorScreenPositionLeftBtn.Checked = False
            SponsorScreenPositionRightBtn.Checked = True
        End If
        ' Any value but "Random" selects sequential mode.
        If My.Settings.sponsorSelection = "Random" Then
            SponsorRndButton.Checked = True
            SponsorSeqButton.Checked = False
        Else
            SponsorRndButton.Checked = False
            SponsorSeqButton.Checked = True
        End If
        My.Settings.Save()
    End Sub

    Private Sub AdvertisingPanelSave_Click(sender As Object, e As EventArgs) Handles AdvertisingPanelSave.Click
        frmProgress.Show()
        frmProgress.Button1.Enabled = False
        frmProgress.Button1.Text = "Saving.."
        frmProgress.Button1.Enabled = True
        ' Save writes back the same values that load tests for: 200 or 300, "Left" or "Right", and
        ' "Random" or the other spelling.
        My.Settings.sponsorWidth = IIf(Sponsor200pxBtn.Checked = True, 200, 300)
        My.Settings.sponsorDelay = SponsorTimer.Value
        My.Settings.sponsorPosition = IIf(SponsorScreenPositionLeftBtn.Checked = True, "Left", "Right")
        My.Settings.sponsorSelection = IIf(SponsorRndButton.Checked = True, "Random", "Sequencial")
        My.Settings.Save()
        ' Disposing the default instance lets frmProgress be created fresh the next time it is
        ' used.
        frmProgress.Dispose()
        Me.Dispose()
    End Sub
End Class
