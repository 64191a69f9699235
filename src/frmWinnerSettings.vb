''' <summary>
''' Two sample labels hold the pending font and colours. Load fills them from the settings, and the
''' colour, font and default buttons change only the samples. Save copies the samples back into the
''' settings and persists them.
''' </summary>
Public Class frmWinnerSettings
    'Form to set the font and the two flashing colours of the winner display.
    Private Sub frmWinnerSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WinnerSample1.Font = My.Settings.drawnFont
        WinnerSample2.Font = My.Settings.drawnFont
        WinnerSample1.ForeColor = My.Settings.drawnForeColour1
        WinnerSample2.ForeColor = My.Settings.drawnForeColour2
    End Sub

    Private Sub CancelWinnerSettings_Click(sender As Object, e As EventArgs) Handles CancelWinnerSettings.Click
        ' Closes without saving. Changes made to the samples are discarded.
        Me.Dispose()
    End Sub

    Private Sub SaveWinnerSettings_Click(sender As Object, e As EventArgs) Handles SaveWinnerSettings.Click
        ' Only WinnerSample1's font is stored, because Load, the font button and the defaults
        ' always give both samples the same font.
        My.Settings.drawnFont = WinnerSample1.Font
        My.Settings.drawnForeColour1 = WinnerSample1.ForeColor
        My.Settings.drawnForeColour2 = WinnerSample2.ForeColor
        My.Settings.Save()
        Me.Dispose()
    End Sub

    Private Sub WinnerColour1_Click(sender As Object, e As EventArgs) Handles WinnerColour1.Click
        ' Any result but Cancel takes the dialog's colour, and both colour buttons share
        ' ColorDialog1, so it opens on the colour last picked with either button.
        If ColorDialog1.ShowDialog() <> DialogResult.Cancel Then
            WinnerSample1.ForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub WinnerColour2_Click(sender As Object, e As EventArgs) Handles WinnerColour2.Click
        If ColorDialog1.ShowDialog() <> DialogResult.Cancel Then
            WinnerSample2.ForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub WinnerFont_Click(sender As Object, e As EventArgs) Handles WinnerFont.Click
        ' The chosen font goes to both samples together, which keeps them matched for Save.
        If FontDialog1.ShowDialog() <> DialogResult.Cancel Then
            WinnerSample1.Font = FontDialog1.Font
            WinnerSample2.Font = FontDialog1.Font
        End If
    End Sub

    Private Sub RestoreDefault_Click(sender As Object, e As EventArgs) Handles RestoreDefault.Click
        ' These defaults change only the samples until Save is pressed.
        WinnerSample1.Font = New Font("Microsoft Sans Serif", 18, FontStyle.Bold)
        ' Both samples share the one new Font object.
        WinnerSample2.Font = WinnerSample1.Font
        WinnerSample1.ForeColor = Color.LawnGreen
        WinnerSample2.ForeColor = Color.Gold
    End Sub

End Class
