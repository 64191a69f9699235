''' <summary>
''' Shown while a settings dialog validates or saves; Button1 carries the current step.
''' </summary>
Public Class frmProgress

End Class
