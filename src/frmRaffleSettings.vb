Public Class frmRaffleSettings

End Class
