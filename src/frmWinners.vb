Public Class frmWinners

    Public Sub LoadPrizes(ByVal prizes As Integer)
    End Sub

    Public Sub showWinner(ByVal winner As String, ByVal prize As Integer)
    End Sub

End Class
