''' <summary>
''' A settings form that copies stored theme values from My.Settings into its controls when it
''' loads. It lets the user pick a DIY folder and four background PNG images through dialogs that
''' only update the text boxes. Save writes every control back into My.Settings and persists them,
''' while Cancel closes the form without writing anything. Load must run first, because Save stores
''' whatever each control holds, loaded or not.
''' </summary>
Public Class frmThemeSettings
    Private Sub ThemeSettingsCancel_Click(sender As Object, e As EventArgs) Handles ThemeSettingsCancel.Click
        ' Disposing closes the form without touching My.Settings, so every edit made since Load is
        ' dropped.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Each control filled here is written back unchanged by Save, so a setting left out here would
    ''' be overwritten by that control's designer default on the next save.
    ''' </summary>
    Private Sub frmThemeSettings_Load(sender As Object, e As EventArgs) Handles Me.Load
        'load current settings
        ThemeDIYFilePath.Text = My.Settings.ThemeDIYPath

        'background images
        ThemeAUSBackPath.Text = My.Settings.ThemeAUSBack
        ThemeBASBackPath.Text = My.Settings.ThemeBASBack
        ThemeBOWBackPath.Text = My.Settings.ThemeBOWBack
        ThemeGOLBackPath.Text = My.Settings.ThemeGOLBack

        'Animation Rates
        ThemeHALRate.Value = My.Settings.ThemeHALRate
        ThemeRAIRate.Value = My.Settings.ThemeRAIRate
        ThemeAUSRate.Value = My.Settings.ThemeAUSRate
        ThemeBASRate.Value = My.Settings.ThemeBASRate
        ThemeBOWRate.Value = My.Settings.ThemeBOWRate
        ThemeCHRRate.Value = My.Settings.ThemeCHRRate
        ThemeGOLRate.Value = My.Settings.ThemeGOLRate
        ThemeJAZRate.Value = My.Settings.ThemeJAZRate
        ThemeSCIRate.Value = My.Settings.ThemeSCIRate
        ThemeDIYRate.Value = My.Settings.ThemeDIYRate

    End Sub

    Private Sub ThemeDIYFolderSelectBtn_Click(sender As Object, e As EventArgs) Handles ThemeDIYFolderSelectBtn.Click
        Dim Browse As New FolderBrowserDialog
        ' The dialog only browses beneath RootFolder, so a stored SelectedPath outside that tree
        ' cannot be preselected.
        Browse.RootFolder = Environment.SpecialFolder.MyComputer 'this will lock the dialog starting position to my computer

        ' A stored folder is offered as the starting selection only when the box holds text;
        ' otherwise the dialog opens at its root.
        If Not String.IsNullOrEmpty(ThemeDIYFilePath.Text) Then
            'then try and set the location
            Browse.SelectedPath = ThemeDIYFilePath.Text
        End If

        Browse.Description = "Select folder containing your theme image and sound files (*.png,*.wav)"
        ' On Cancel the text box keeps its previous folder, so nothing changes until Save.
        If Browse.ShowDialog() = DialogResult.OK Then
            ThemeDIYFilePath.Text = Browse.SelectedPath
        End If
    End Sub

    Private Sub ThemeAUSFileSelectBtn_Click(sender As Object, e As EventArgs) Handles ThemeAUSFileSelectBtn.Click
        Dim Browse As New OpenFileDialog() With {
            .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyComputer),
            .Title = "Select your background image for the Aussie Rules Theme",
            .Filter = "PNG Files Only (*.png)|*.png",
            .FilterIndex = 2,
            .Multiselect = False
        }

        ' With a stored path such as C:\Img\oval.png, the dialog opens in C:\Img with oval.png
        ' prefilled; an empty box leaves the defaults set above.
        If Not String.IsNullOrEmpty(ThemeAUSBackPath.Text) Then
            'then try and set the location and filename/path
            Browse.InitialDirectory = IO.Path.GetDirectoryName(ThemeAUSBackPath.Text)
            Browse.FileName = ThemeAUSBackPath.Text
        End If

        ' The chosen path is only held in the text box until Save copies it into
        ' My.Settings.ThemeAUSBack.
        If Browse.ShowDialog() = DialogResult.OK Then
            'save the file path
            ThemeAUSBackPath.Text = Browse.FileName
        End If
    End Sub

    Private Sub ThemeBASFileSelectBtn_Click(sender As Object, e As EventArgs) Handles ThemeBASFileSelectBtn.Click
        Dim Browse As New OpenFileDialog() With {
            .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyComputer),
            .Title = "Select your background image for the Baseball Theme",
            .Filter = "PNG Files Only (*.png)|*.png",
            .FilterIndex = 2,
            .Multiselect = False
        }

        ' Same pattern as the Aussie Rules picker, reopening at the stored Baseball image's folder
        ' and file.
        If Not String.IsNullOrEmpty(ThemeBASBackPath.Text) Then
            'then try and set the location and filename/path
            Browse.InitialDirectory = IO.Path.GetDirectoryName(ThemeBASBackPath.Text)
            Browse.FileName = ThemeBASBackPath.Text
        End If

        If Browse.ShowDialog() = DialogResult.OK Then
            'save the file path
            ThemeBASBackPath.Text = Browse.FileName
        End If
    End Sub

    Private Sub ThemeBOWFileSelectBtn_Click(sender As Object, e As EventArgs) Handles ThemeBOWFileSelectBtn.Click
        Dim Browse As New OpenFileDialog() With {
            .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyComputer),
            .Title = "Select your background image for the Bowls Theme",
            .Filter = "PNG Files Only (*.png)|*.png",
            .FilterIndex = 2,
            .Multiselect = False
        }

        ' Same pattern again, seeded from the stored Bowls image path.
        If Not String.IsNullOrEmpty(ThemeBOWBackPath.Text) Then
            'then try and set the location and filename/path
            Browse.InitialDirectory = IO.Path.GetDirectoryName(ThemeBOWBackPath.Text)
            Browse.FileName = ThemeBOWBackPath.Text
        End If

        If Browse.ShowDialog() = DialogResult.OK Then
            'save the file path
            ThemeBOWBackPath.Text = Browse.FileName
        End If
    End Sub

    Private Sub ThemeGOLFileSelectBtn_Click(sender As Object, e As EventArgs) Handles ThemeGOLFileSelectBtn.Click
        Dim Browse As New OpenFileDialog() With {
            .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyComputer),
            .Title = "Select your background image for the Golf Theme",
            .Filter = "PNG Files Only (*.png)|*.png",
            .FilterIndex = 2,
            .Multiselect = False
        }

        ' Same pattern again, seeded from the stored Golf image path.
        If Not String.IsNullOrEmpty(ThemeGOLBackPath.Text) Then
            'then try and set the location and filename/path
            Browse.InitialDirectory = IO.Path.GetDirectoryName(ThemeGOLBackPath.Text)
            Browse.FileName = ThemeGOLBackPath.Text
        End If

        If Browse.ShowDialog() = DialogResult.OK Then
            'save the file path
            ThemeGOLBackPath.Text = Browse.FileName
        End If
    End Sub

    ''' <summary>
    ''' Every control is copied back, not only the ones the user changed, so this mirrors the
    ''' assignments made in Load.
    ''' </summary>
    Private Sub ThemeSettingsSave_Click(sender As Object, e As EventArgs) Handles ThemeSettingsSave.Click
        'save settings
        My.Settings.ThemeDIYPath = ThemeDIYFilePath.Text

        'background images
        My.Settings.ThemeAUSBack = ThemeAUSBackPath.Text
        My.Settings.ThemeBASBack = ThemeBASBackPath.Text
        My.Settings.ThemeBOWBack = ThemeBOWBackPath.Text
        My.Settings.ThemeGOLBack = ThemeGOLBackPath.Text

        'Animation Rates
        My.Settings.ThemeHALRate = ThemeHALRate.Value
        ' Each rate control maps to exactly one setting of the same theme code; adding a theme
        ' means adding a line here and a matching line in Load.
        My.Settings.ThemeRAIRate = ThemeRAIRate.Value
        My.Settings.ThemeAUSRate = ThemeAUSRate.Value
        My.Settings.ThemeBASRate = ThemeBASRate.Value
        My.Settings.ThemeBOWRate = ThemeBOWRate.Value
        My.Settings.ThemeCHRRate = ThemeCHRRate.Value
        My.Settings.ThemeGOLRate = ThemeGOLRate.Value
        My.Settings.ThemeJAZRate = ThemeJAZRate.Value
        My.Settings.ThemeSCIRate = ThemeSCIRate.Value
        My.Settings.ThemeDIYRate = ThemeDIYRate.Value

        'save settings
        My.Settings.Save()

        ' The form closes only after the settings are saved.
        Me.Dispose()
    End Sub
End Class
