Public Class frmWinnerSettings

End Class
