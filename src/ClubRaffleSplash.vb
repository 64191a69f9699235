''' <summary>
''' Splash form whose Load handler is empty, so loading changes nothing.
''' </summary>
Public NotInheritable Class ClubRaffleSplash
    Private Sub ClubRaffleSplash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
       
    End Sub
End Class
