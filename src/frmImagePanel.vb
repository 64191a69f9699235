Public Class frmImagePanel

End Class
