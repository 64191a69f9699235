Public Class frmScreenSaver

End Class
