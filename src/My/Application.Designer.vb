Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The framework shows ClubRaffleSplash while ClubRaffleMain loads, and settings are saved when
    ''' the main form closes the program.
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ClubRaffle.ClubRaffleMain
            ' Mono maximises the window only after Load has laid out the panels from ClientSize, so
            ' the form is given the screen's size first, as Windows does before Load.
            Me.MainForm.Bounds = Global.System.Windows.Forms.Screen.PrimaryScreen.Bounds
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.ClubRaffle.ClubRaffleSplash
        End Sub
    End Class

End Namespace
