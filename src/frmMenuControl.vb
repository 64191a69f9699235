''' <summary>
''' The 2-pixel strip at the top while the main menu is hidden. The mouse entering it brings the
''' menu back.
''' </summary>
Public Class frmMenuControl

    Private Sub frmMenuControl_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter
        ClubRaffleMain.MainMenu.Visible = True
        Me.Dispose()
    End Sub

End Class
