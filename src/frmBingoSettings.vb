''' <summary>
''' The Bingo menu is hidden and disabled in the designer, so this dialog has no settings yet.
''' </summary>
Public Class frmBingoSettings

    Private Sub CancelButton1_Click(sender As Object, e As EventArgs) Handles CancelButton1.Click
        Me.Dispose()
    End Sub

End Class
