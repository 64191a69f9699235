''' <summary>
''' Loads up to ten banner text lines and the banner's font, colours, delay and two win-display
''' choices from application settings into the form's controls. The user can change them through
''' colour and font dialogs or reset them to fixed defaults, and they are written back when the user
''' saves. The BannerSample button serves both as a live preview and as the holder of the chosen
''' font and colours, and saving reads these values from it rather than from the dialogs. After a
''' save, a running main banner is stopped and restarted so it uses the new values.
''' </summary>
Public Class frmBannerText
    'Form to allow proper user configuration of the text lines that appear on the bottom banner.
    Private Sub frmBannerText_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the first ten stored lines have a box. If the user saves, any lines past index 9
        ' are lost, because saving rebuilds the list from the ten boxes. For example, a count of 3
        ' fills TextBox1 to TextBox3, and the other boxes keep their designer text.
        Dim advertCount As Integer = My.Settings.advertText.Count
        If advertCount > 0 Then TextBox1.Text = My.Settings.advertText.Item(0)
        If advertCount > 1 Then TextBox2.Text = My.Settings.advertText.Item(1)
        If advertCount > 2 Then TextBox3.Text = My.Settings.advertText.Item(2)
        If advertCount > 3 Then TextBox4.Text = My.Settings.advertText.Item(3)
        If advertCount > 4 Then TextBox5.Text = My.Settings.advertText.Item(4)
        If advertCount > 5 Then TextBox6.Text = My.Settings.advertText.Item(5)
        If advertCount > 6 Then TextBox7.Text = My.Settings.advertText.Item(6)
        If advertCount > 7 Then TextBox8.Text = My.Settings.advertText.Item(7)
        If advertCount > 8 Then TextBox9.Text = My.Settings.advertText.Item(8)
        If advertCount > 9 Then TextBox10.Text = My.Settings.advertText.Item(9)

        BannerSample.Font = My.Settings.advertFont
        BannerSample.ForeColor = My.Settings.advertForeColour
        BannerSample.BackColor = My.Settings.advertBackColour
        BannerDelay.Value = My.Settings.advertDelay
        ' The stored integers are used directly as combo indices, so each must lie within its
        ' list's item range.
        displayRaffleWins.SelectedIndex = My.Settings.advertRaffleWin
        displayMemberWins.SelectedIndex = My.Settings.advertMemberWin

    End Sub
    Private Sub CancelTextList_Click(sender As Object, e As EventArgs) Handles CancelTextList.Click
        ' Disposing closes the form without writing anything, so all edits are discarded.
        Me.Dispose()
    End Sub

    Private Sub DeleteTextList_Click(sender As Object, e As EventArgs) Handles DeleteTextList.Click
        ' Only the boxes are cleared. Settings stay as they were until Save is clicked, and saving
        ' with every box empty then stores an empty list.
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""

    End Sub
    Private Sub SaveTextList_Click(sender As Object, e As EventArgs) Handles SaveTextList.Click
        ' The progress form stays visible while the settings are written and is disposed near the
        ' end of this handler.
        frmProgress.Show() : frmProgress.Button1.Enabled = False : frmProgress.Button1.Text = "Saving.." : frmProgress.Button1.Enabled = True
        ' The list is cleared and rebuilt so blank boxes are skipped and the remaining lines close
        ' up. For example, text in boxes 1 and 4 only gives a two-item list, which reloads into
        ' boxes 1 and 2.
        My.Settings.advertText.Clear()
        If TextBox1.Text <> "" Then My.Settings.advertText.Add(TextBox1.Text)
        If TextBox2.Text <> "" Then My.Settings.advertText.Add(TextBox2.Text)
        If TextBox3.Text <> "" Then My.Settings.advertText.Add(TextBox3.Text)
        If TextBox4.Text <> "" Then My.Settings.advertText.Add(TextBox4.Text)
        If TextBox5.Text <> "" Then My.Settings.advertText.Add(TextBox5.Text)
        If TextBox6.Text <> "" Then My.Settings.advertText.Add(TextBox6.Text)
        If TextBox7.Text <> "" Then My.Settings.advertText.Add(TextBox7.Text)
        If TextBox8.Text <> "" Then My.Settings.advertText.Add(TextBox8.Text)
        If TextBox9.Text <> "" Then My.Settings.advertText.Add(TextBox9.Text)
        If TextBox10.Text <> "" Then My.Settings.advertText.Add(TextBox10.Text)

        My.Settings.advertFont = BannerSample.Font
        My.Settings.advertForeColour = BannerSample.ForeColor
        My.Settings.advertBackColour = BannerSample.BackColor
        ' The NumericUpDown value is a Decimal, and CInt rounds it to a whole number.
        My.Settings.advertDelay = CInt(BannerDelay.Value)
        My.Settings.advertRaffleWin = displayRaffleWins.SelectedIndex
        My.Settings.advertMemberWin = displayMemberWins.SelectedIndex
        My.Settings.Save()
        If ClubRaffleMain.BannerActive = True Then
            'Reload the main banner to reflect the new settings by
            'clicking the stop banner button & then the start banner button.
            ClubRaffleMain.BannerTurnOff.PerformClick() : ClubRaffleMain.BannerTurnOn.PerformClick()
        End If
        frmProgress.Dispose()
        Me.Dispose()
    End Sub
    Private Sub setTextColour(sender As Object, e As EventArgs) Handles BannerTextColour.Click

        If ColorDialog1.ShowDialog() <> DialogResult.Cancel Then
            BannerSample.ForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub BannerBackColour_Click(sender As Object, e As EventArgs) Handles BannerBackColour.Click

        If ColorDialog1.ShowDialog() <> DialogResult.Cancel Then
            BannerSample.BackColor = ColorDialog1.Color
            ' The mouse-down and mouse-over colours match the back colour so the preview looks the
            ' same when hovered or pressed. Only BackColor is saved.
            BannerSample.FlatAppearance.MouseDownBackColor = ColorDialog1.Color
            BannerSample.FlatAppearance.MouseOverBackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub BannerFont_Click(sender As Object, e As EventArgs) Handles BannerFont.Click

        If FontDialog1.ShowDialog() <> DialogResult.Cancel Then
            BannerSample.Font = FontDialog1.Font
        End If

    End Sub

    Private Sub RestoreDefault_Click(sender As Object, e As EventArgs) Handles RestoreDefault.Click

        ' Defaults change only the preview and controls. Nothing is stored until Save is clicked.
        BannerSample.Font = New Font("Microsoft Sans Serif", 26, FontStyle.Bold)
        BannerSample.ForeColor = Color.Wheat
        BannerSample.BackColor = Color.Black
        BannerSample.FlatAppearance.MouseDownBackColor = Color.Black
        BannerSample.FlatAppearance.MouseOverBackColor = Color.Black
        BannerDelay.Value = 5
        displayRaffleWins.SelectedIndex = 0
        displayMemberWins.SelectedIndex = 0
    End Sub

End Class
