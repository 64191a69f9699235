Public Class frmScreenSaverSettings

End Class
