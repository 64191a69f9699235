''' <summary>
''' Lets the user choose the screen saver's image path and background colour, with the path box and
''' the colour swatch holding the choice until Save. Load copies the stored settings into them, Save
''' writes them back and persists them, and Cancel disposes the form without writing. The path is
''' stored as typed or picked, and frmScreenSaver falls back to its built-in logo when that file
''' does not exist.
''' </summary>
Public Class frmScreenSaverSettings

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim OFDialog As New OpenFileDialog()

        'Configure Open File Dialog
        OFDialog.Title = "Open File Dialog"
        OFDialog.InitialDirectory = "C:\"
        OFDialog.Filter = "Image Files(*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG"
        OFDialog.FilterIndex = 1
        OFDialog.RestoreDirectory = True

        ' Only an OK result replaces the path, so cancelling keeps the earlier text.
        If OFDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ImageFilePath.Text = OFDialog.FileName
        End If

    End Sub

    Private Sub ScreenSaverSettingsCancel_Click(sender As Object, e As EventArgs) Handles ScreenSaverSettingsCancel.Click
        Me.Dispose()
    End Sub

    Private Sub ScreenSaverBackColour_Click(sender As Object, e As EventArgs) Handles ScreenSaverBackColour.Click

        If ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            SampleColour.BackColor = ColorDialog1.Color
        End If

    End Sub

    Private Sub ScreenSaverSettingsSave_Click(sender As Object, e As EventArgs) Handles ScreenSaverSettingsSave.Click

        ' Save all the settings
        My.Settings.scrnSaverImage = ImageFilePath.Text
        ' The swatch's back colour is the value that gets stored.
        My.Settings.scrnSaverColour = SampleColour.BackColor
        My.Settings.Save()

        Me.Dispose()

    End Sub

    Private Sub frmScreenSaverSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Load Settings
        ImageFilePath.Text = My.Settings.scrnSaverImage
        SampleColour.BackColor = My.Settings.scrnSaverColour

    End Sub

End Class
