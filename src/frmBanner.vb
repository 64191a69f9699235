Public Class frmBanner

End Class
