Partial Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

End Class
