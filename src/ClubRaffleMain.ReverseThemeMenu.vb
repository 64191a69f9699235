' Keeps the reverse raffle theme submenu to one checked choice: clicking either basic theme clears
' every menu item there, then checks and ticks the clicked one and saves its name to settings.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Windows
Imports ClubRaffle.My.Resources
Imports System.Security
Imports System.Security.Cryptography
Imports System.Speech
Imports System.Xml.Serialization
Partial Public Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

#Region "Reverse Menu"
    Private Sub ReverseThemeMenu_Click(sender As Object, e As EventArgs) Handles ReverseThemeMenuBasic1.Click, ReverseThemeMenuBasic2.Click
        ' Separators and other entries that are not menu items are skipped.
        For Each ToolItem In ReverseRaffleThemeMenu.DropDownItems
            If TypeOf ToolItem Is ToolStripMenuItem Then
                ToolItem.Checked = False
                ToolItem.Image = Nothing
            End If
        Next
        sender.Checked = True
        sender.Image = tick
        My.Settings.reverseThemeChecked = sender.Name
        ' Reopens the parent menu first and then the theme submenu, so both stay open after the
        ' click.
        ReverseRaffleMenu.ShowDropDown()
        ReverseRaffleThemeMenu.ShowDropDown()
    End Sub
#End Region

End Class
