''' <summary>
''' Edits the welcome screen settings: on Load it copies the stored image path, background colour
''' and size percentage into its controls, and on Save it writes them back to My.Settings and
''' persists them. Browse and colour buttons only change the on-form path box and sample swatch,
''' which Save then reads. Size is one of 20, 40, 60, 80 or 100, each tied to a radio button. Cancel
''' and Save both dispose the form, and only Save persists changes.
''' </summary>
Public Class frmWelcomeSettings

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim OFDialog As New OpenFileDialog()

        'Configure Open File Dialog
        OFDialog.Title = "Open File Dialog"
        OFDialog.InitialDirectory = "C:\"
        OFDialog.Filter = "Image Files(*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG"
        OFDialog.FilterIndex = 1
        OFDialog.RestoreDirectory = True

        'Show Open File Dialog and wait for a file to be selected by the user

        If OFDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            Dim MyFilePath As String = OFDialog.FileName 'Read the path of the file user selected
            ' Only the path is stored, and the image itself is not opened or checked here.
            ImageFilePath.Text = MyFilePath

        End If

    End Sub

    Private Sub WelcomeSettingsCancel_Click(sender As Object, e As EventArgs) Handles WelcomeSettingsCancel.Click

        Me.Dispose()

    End Sub

    Private Sub WelcomeBackColour_Click(sender As Object, e As EventArgs) Handles WelcomeBackColour.Click

        ' Any result other than Cancel is accepted, so the swatch holds the colour that Save
        ' stores.
        If ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then

            SampleColour.BackColor = ColorDialog1.Color

        End If

    End Sub

    Private Sub WelcomeSettingsSave_Click(sender As Object, e As EventArgs) Handles WelcomeSettingsSave.Click

        ' Save all the settings
        My.Settings.welcomeImage = ImageFilePath.Text
        My.Settings.welcomeColour = SampleColour.BackColor
        ' If none of the five buttons is checked, welcomeSize keeps its earlier value.
        If Image20perBtn.Checked = True Then My.Settings.welcomeSize = 20
        If Image40perBtn.Checked = True Then My.Settings.welcomeSize = 40
        If Image60perBtn.Checked = True Then My.Settings.welcomeSize = 60
        If Image80perBtn.Checked = True Then My.Settings.welcomeSize = 80
        If Image100perBtn.Checked = True Then My.Settings.welcomeSize = 100
        My.Settings.Save()

        Me.Dispose()

    End Sub

    Private Sub frmWelcomeSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A failing statement is skipped, so that control keeps its designer default.
        On Error Resume Next

        'Load Settings
        ImageFilePath.Text = My.Settings.welcomeImage
        SampleColour.BackColor = My.Settings.welcomeColour

        Select Case My.Settings.welcomeSize

            Case 20
                Image20perBtn.Checked = True
            Case 40
                Image40perBtn.Checked = True
            Case 60
                Image60perBtn.Checked = True
            Case 80
                Image80perBtn.Checked = True
            Case 100
                Image100perBtn.Checked = True
            ' A stored size outside the five choices, such as 50, falls back to 60 percent.
            Case Else
                Image60perBtn.Checked = True
        End Select


    End Sub

End Class
