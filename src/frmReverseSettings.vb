Public Class frmReverseSettings

End Class
