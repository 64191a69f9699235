' Builds the theme animation from numbered image files, shows it inside this MDI form once the
' splash timer fires, and keeps the raffle menus in step with the prize list, theme and auto
' raffle values held in My.Settings. loadAnnimationSequence gives frmAnnimation a background image
' and a stack of hidden, full-size picture boxes, one per numbered frame. The Paint handlers
' re-read settings every time their menu draws, so menu text, icons and ticks follow whatever
' other screens have saved. checkRafflePrizeLists also rewrites raffleReady slots 0 and 1, which
' record whether a prize list and a theme are currently chosen. Picking a prize list stores that
' item's name in rafflePrizeChecked, and the next paint of RaffleMenu reads it back to place the
' tick.
Imports System.Drawing.Text
Imports System.Media
Imports System.Speech.Synthesis

Partial Public Class ClubRaffleMain
    Inherits Form

    ''' <summary>
    ''' File names are built from a number plus imageType: file 0 is the background, file 1 goes
    ''' into annimation1, and files 2 up to AnnimationPics become new picture boxes. For example,
    ''' with imageType ".png" and AnnimationPics = 5, files 2.png to 5.png load into annimation2 to
    ''' annimation5. The DIY theme takes its folder from settings, and every other theme uses the
    ''' folder named after it under Themes in the application directory.
    ''' </summary>
    Private Sub loadAnnimationSequence(selectedTheme As String, imageType As String)
        If selectedTheme = "DIY Theme" Then
            ' The trailing separator lets the numbered file names below be joined straight onto
            ' localDirectory.
            localDirectory = My.Settings.ThemeDIYPath & IO.Path.DirectorySeparatorChar
        Else
            localDirectory = IO.Path.Combine(My.Application.Info.DirectoryPath, "Themes", selectedTheme) & IO.Path.DirectorySeparatorChar
        End If

        'remove all sperry re-draws
        For Each currentControl As PictureBox In New ArrayList(frmAnnimation.Controls)
            ' annimation1 is kept and reused, while every other picture box is disposed so the
            ' rebuilt sequence does not stack on the old one. The loop walks a copy, because each
            ' Dispose takes a box out of Controls.
            If currentControl.Name = "annimation1" Then
            Else
                currentControl.Dispose()
            End If
        Next

        ' annimation1 fills the form just like the boxes added below, so every frame covers the
        ' same area.
        frmAnnimation.annimation1.Dock = DockStyle.Fill

        ' The four sports themes use a background path from settings when that file exists and
        ' fall back to the theme's file 0. Any other theme uses file 0 only if it exists, and
        ' otherwise keeps the background the form already had.
        Select Case selectedTheme
            Case "Aussie Rules"
                If My.Computer.FileSystem.FileExists(My.Settings.ThemeAUSBack) Then
                    frmAnnimation.BackgroundImage = Image.FromFile(My.Settings.ThemeAUSBack)
                Else
                    frmAnnimation.BackgroundImage = Image.FromFile(localDirectory & "0" & imageType)
                End If
            Case "Baseball"
                If My.Computer.FileSystem.FileExists(My.Settings.ThemeBASBack) Then
                    frmAnnimation.BackgroundImage = Image.FromFile(My.Settings.ThemeBASBack)
                Else
                    frmAnnimation.BackgroundImage = Image.FromFile(localDirectory & "0" & imageType)
                End If
            Case "Bowls"
                If My.Computer.FileSystem.FileExists(My.Settings.ThemeBOWBack) Then
                    frmAnnimation.BackgroundImage = Image.FromFile(My.Settings.ThemeBOWBack)
                Else
                    frmAnnimation.BackgroundImage = Image.FromFile(localDirectory & "0" & imageType)
                End If
            Case "Golf"
                If My.Computer.FileSystem.FileExists(My.Settings.ThemeGOLBack) Then
                    frmAnnimation.BackgroundImage = Image.FromFile(My.Settings.ThemeGOLBack)
                Else
                    frmAnnimation.BackgroundImage = Image.FromFile(localDirectory & "0" & imageType)
                End If
            Case Else
                If My.Computer.FileSystem.FileExists(localDirectory & "0" & imageType) Then
                    frmAnnimation.BackgroundImage = Image.FromFile(localDirectory & "0" & imageType)
                End If
        End Select

        ' When animation is off, annimation1 keeps whatever image it already held, but the
        ' remaining frames are still built.
        If annimationOFF = False Then
            frmAnnimation.annimation1.Load(localDirectory & "1" & imageType)
        End If

        'rebuild sperry annimations
        Dim annimationNew As PictureBox

        ' Each new box starts hidden and transparent, so a frame shows over the background only
        ' when it is made visible. Image.FromFile throws on a missing numbered file, which stops
        ' the rebuild with the earlier boxes already added. With AnnimationPics below 2, no boxes
        ' are added.
        For i = 2 To AnnimationPics
            annimationNew = New PictureBox With {.Name = "annimation" & i, .Dock = DockStyle.Fill, .BackColor = Color.Transparent, .Visible = False, .Image = Image.FromFile(localDirectory & i & imageType), .SizeMode = PictureBoxSizeMode.StretchImage}
            frmAnnimation.Controls.Add(annimationNew)
        Next
        frmAnnimation.PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' The handler disables its own timer, so this runs once. It shows the animation as an MDI
    ''' child, enables the main menu, and then offers to resume a draw that settings mark as
    ''' unfinished.
    ''' </summary>
    Private Sub openAnnimation(sender As Object, e As EventArgs) Handles WaitForSplash.Tick
        frmAnnimation.MdiParent = Me
        frmAnnimation.Show()
        AnnimationActive = True
        'open main menu
        MainMenu.Enabled = True
        'turn of splash
        WaitForSplash.Enabled = False
        'check for unfinished draw
        If My.Settings.ActiveDraw Then
            'possible issue of draw in list
            Dim continueAnswer = MsgBox("You have an unfinished " & My.Settings.ActiveDrawType & " Draw. Do you want to continue it?", MsgBoxStyle.YesNo, "Continue Draw")
            ' Resuming clicks the matching run menu item, so the draw restarts through that item's
            ' own handler. The stored type must be exactly Raffle, Member or Reverse. An unknown
            ' type or a No answer clears ActiveDraw and saves it, so the prompt does not return on
            ' the next start.
            If continueAnswer = vbYes Then
                Select Case My.Settings.ActiveDrawType
                    Case "Raffle"
                        RunRaffle.PerformClick()
                    Case "Member"
                        RunMembersDraw.PerformClick()
                    Case "Reverse"
                        RunReverseRaffle.PerformClick()
                    Case Else
                        'couldnt find the draw that was opened
                        MsgBox("Sorry, but the stored data is corupt and I can not determine what draw you were running. Unable to continue your draw.", vbOKOnly, "Critical Error")
                        'error reading last draw method
                        My.Settings.ActiveDraw = False
                        My.Settings.Save()
                End Select
            Else
                'set that no draw is active
                My.Settings.ActiveDraw = False
                My.Settings.Save()
            End If
        End If
        Dim ApplicationVersion = My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.MajorRevision.ToString
        ' These values are written and saved on every start, after the draw check, so crFirstRun
        ' reads False from then on.
        My.Settings.crRegister = "2964"
        My.Settings.crFirstRun = False
        My.Settings.Save()
    End Sub

    Private Sub openBingoSettings(sender As Object, e As EventArgs) Handles BingoPropertiesMenu.Click
        frmBingoSettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the winners panel and pushes the animation down by the panel's height, shrinking it by
    ''' the same amount. For example, with a panel 120 high and AnnimationPoint at (0, 40),
    ''' AnnimationHeight drops by 120, AnnimationPoint becomes (0, 160) and ImagePanelPoint takes
    ''' the same Y of 160.
    ''' </summary>
    Private Sub WinnersTurnOn_Click(sender As Object, e As EventArgs) Handles WinnersTurnOn.Click
        '2021-03-30 error was being thrown in the logs
        WinnersTurnOn.Visible = False
        WinnersTurnOff.Visible = True
        frmWinners.MdiParent = Me
        frmWinners.Show()
        WinnerPanelActive = True
        AnnimationHeight -= frmWinners.Height
        AnnimationPoint = New Point(AnnimationPoint.X, AnnimationPoint.Y + frmWinners.Height)
        ImagePanelPoint = New Point(ImagePanelPoint.X, AnnimationPoint.Y)
        ' Turning a visible sponsor panel off and on again runs those handlers once more after
        ' ImagePanelPoint has moved.
        If frmImagePanel.Visible = True Then
            SponsorPanelTurnOff.PerformClick()
            SponsorPanelTurnOn.PerformClick()
        End If
        ' The animation's new size and place are set only after the sponsor panel has been redone.
        frmAnnimation.Height = AnnimationHeight
        frmAnnimation.Location = AnnimationPoint
    End Sub

    ''' <summary>
    ''' Element 0 of each stored prize list is shown as its title. The literal "Empty" marks an
    ''' unused slot, which gets the empty star, while any other title gets the full star.
    ''' </summary>
    Private Sub checkPrizeLists(sender As Object, e As PaintEventArgs) Handles PrizeListsMenu.Paint
        'runs the check to accurately reflect if prize list menu is active or not
        PrizeListMenu1.Text = My.Settings.setPrizeList1(0)
        PrizeListMenu1.Image = IIf(My.Settings.setPrizeList1(0) = "Empty", My.Resources.star_empty, My.Resources.star)
        PrizeListMenu2.Text = My.Settings.setPrizeList2(0)
        PrizeListMenu2.Image = IIf(My.Settings.setPrizeList2(0) = "Empty", My.Resources.star_empty, My.Resources.star)
        PrizeListMenu3.Text = My.Settings.setPrizeList3(0)
        PrizeListMenu3.Image = IIf(My.Settings.setPrizeList3(0) = "Empty", My.Resources.star_empty, My.Resources.star)
        PrizeListMenu4.Text = My.Settings.setPrizeList4(0)
        PrizeListMenu4.Image = IIf(My.Settings.setPrizeList4(0) = "Empty", My.Resources.star_empty, My.Resources.star)
        PrizeListMenu5.Text = My.Settings.setPrizeList5(0)
        PrizeListMenu5.Image = IIf(My.Settings.setPrizeList5(0) = "Empty", My.Resources.star_empty, My.Resources.star)
        PrizeListMenu6.Text = My.Settings.setPrizeList6(0)
        PrizeListMenu6.Image = IIf(My.Settings.setPrizeList6(0) = "Empty", My.Resources.star_empty, My.Resources.star)
        PrizeListMenu7.Text = My.Settings.setPrizeList7(0)
        PrizeListMenu7.Image = IIf(My.Settings.setPrizeList7(0) = "Empty", My.Resources.star_empty, My.Resources.star)
        PrizeListMenu8.Text = My.Settings.setPrizeList8(0)
        PrizeListMenu8.Image = IIf(My.Settings.setPrizeList8(0) = "Empty", My.Resources.star_empty, My.Resources.star)
        PrizeListMenu9.Text = My.Settings.setPrizeList9(0)
        PrizeListMenu9.Image = IIf(My.Settings.setPrizeList9(0) = "Empty", My.Resources.star_empty, My.Resources.star)
        PrizeListMenu10.Text = My.Settings.setPrizeList10(0)
        PrizeListMenu10.Image = IIf(My.Settings.setPrizeList10(0) = "Empty", My.Resources.star_empty, My.Resources.star)
    End Sub

    Private Sub checkRafflePrizeLists(sender As Object, e As PaintEventArgs) Handles RaffleMenu.Paint
        'runs the check to accurately reflect if prize list menu is active or not

        '1 PRIZE LIST
        RafflePrizeListMenu1.Text = My.Settings.setPrizeList1(0)
        ' Empty slots are hidden, so only defined lists can be picked for a raffle.
        RafflePrizeListMenu1.Visible = IIf(My.Settings.setPrizeList1(0) = "Empty", False, True)

        'reset tick to no and if active prize then set to 
        My.Settings.raffleReady(0) = "No"
        ' raffleReady(0) has just been reset to No, and it becomes GoodToGo only when the stored
        ' name matches one of the ten items. Because this runs on Paint, the ready flags are
        ' worked out again every time the menu draws.
        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu1" Then
            RafflePrizeListMenu1.Checked = True
            RafflePrizeListMenu1.Image = My.Resources.tick
            My.Settings.raffleReady(0) = "GoodToGo" 'my temporary trick part 2
        End If

        '2 PRIZE LIST
        RafflePrizeListMenu2.Text = My.Settings.setPrizeList2(0)
        RafflePrizeListMenu2.Visible = IIf(My.Settings.setPrizeList2(0) = "Empty", False, True)

        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu2" Then
            RafflePrizeListMenu2.Checked = True
            RafflePrizeListMenu2.Image = My.Resources.tick
            My.Settings.raffleReady(0) = "GoodToGo" 'my temporary trick part 2
        End If

        '3 PRIZE LIST
        RafflePrizeListMenu3.Text = My.Settings.setPrizeList3(0)
        RafflePrizeListMenu3.Visible = IIf(My.Settings.setPrizeList3(0) = "Empty", False, True)

        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu3" Then
            RafflePrizeListMenu3.Checked = True
            RafflePrizeListMenu3.Image = My.Resources.tick
            My.Settings.raffleReady(0) = "GoodToGo" 'my temporary trick part 2
        End If

        '4 PRIZE LIST
        RafflePrizeListMenu4.Text = My.Settings.setPrizeList4(0)
        RafflePrizeListMenu4.Visible = IIf(My.Settings.setPrizeList4(0) = "Empty", False, True)

        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu4" Then
            RafflePrizeListMenu4.Checked = True
            RafflePrizeListMenu4.Image = My.Resources.tick
            My.Settings.raffleReady(0) = "GoodToGo" 'my temporary trick part 2
        End If

        '5 PRIZE LIST
        RafflePrizeListMenu5.Text = My.Settings.setPrizeList5(0)
        RafflePrizeListMenu5.Visible = IIf(My.Settings.setPrizeList5(0) = "Empty", False, True)

        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu5" Then
            RafflePrizeListMenu5.Checked = True
            RafflePrizeListMenu5.Image = My.Resources.tick
            My.Settings.raffleReady(0) = "GoodToGo" 'my temporary trick part 2
        End If

        '6 PRIZE LIST
        RafflePrizeListMenu6.Text = My.Settings.setPrizeList6(0)
        RafflePrizeListMenu6.Visible = IIf(My.Settings.setPrizeList6(0) = "Empty", False, True)

        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu6" Then
            RafflePrizeListMenu6.Checked = True
            RafflePrizeListMenu6.Image = My.Resources.tick
            My.Settings.raffleReady(0) = "GoodToGo" 'my temporary trick part 2
        End If

        '7 PRIZE LIST
        RafflePrizeListMenu7.Text = My.Settings.setPrizeList7(0)
        RafflePrizeListMenu7.Visible = IIf(My.Settings.setPrizeList7(0) = "Empty", False, True)

        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu7" Then
            RafflePrizeListMenu7.Checked = True
            RafflePrizeListMenu7.Image = My.Resources.tick
            My.Settings.raffleReady(0) = "GoodToGo" 'my temporary trick part 2
        End If

        '8 PRIZE LIST
        RafflePrizeListMenu8.Text = My.Settings.setPrizeList8(0)
        RafflePrizeListMenu8.Visible = IIf(My.Settings.setPrizeList8(0) = "Empty", False, True)

        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu8" Then
            RafflePrizeListMenu8.Checked = True
            RafflePrizeListMenu8.Image = My.Resources.tick
            My.Settings.raffleReady(0) = "GoodToGo" 'my temporary trick part 2
        End If

        '9 PRIZE LIST
        RafflePrizeListMenu9.Text = My.Settings.setPrizeList9(0)
        RafflePrizeListMenu9.Visible = IIf(My.Settings.setPrizeList9(0) = "Empty", False, True)

        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu9" Then
            RafflePrizeListMenu9.Checked = True
            RafflePrizeListMenu9.Image = My.Resources.tick
            My.Settings.raffleReady(0) = "GoodToGo" 'my temporary trick part 2
        End If

        '10 PRIZE LIST
        RafflePrizeListMenu10.Text = My.Settings.setPrizeList10(0)
        RafflePrizeListMenu10.Visible = IIf(My.Settings.setPrizeList10(0) = "Empty", False, True)

        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu10" Then
            RafflePrizeListMenu10.Checked = True
            RafflePrizeListMenu10.Image = My.Resources.tick
            My.Settings.raffleReady(0) = "GoodToGo" 'my temporary trick part 2
        End If

        'THEME ====================================================================
        My.Settings.raffleReady(1) = "No"

        'find the checked item
        For Each lineItem In RaffleThemeMenu.DropDownItems
            ' The TypeOf test skips separators and other entries that are not menu items. The
            ' theme is matched by control Name against raffleThemeChecked, and a match marks
            ' raffleReady(1) as GoodToGo.
            If TypeOf lineItem Is ToolStripMenuItem AndAlso lineItem.Name = My.Settings.raffleThemeChecked Then
                lineItem.Checked = True
                lineItem.Image = My.Resources.tick
                My.Settings.raffleReady(1) = "GoodToGo" 'my temporary trick part 2
            End If
        Next

        'AUTO RAFFLE 1 CHECK
        If My.Settings.autoRaf1Details(0) Then
            ' Element 0 of each auto raffle's details is tested as its on or off flag and element
            ' 1 is its label. The label is shown in both cases, and only the star changes.
            autoRaf1Menu.Image = My.Resources.star
            autoRaf1Menu.Text = My.Settings.autoRaf1Details(1)
        Else
            autoRaf1Menu.Image = My.Resources.star_empty
            autoRaf1Menu.Text = My.Settings.autoRaf1Details(1)
        End If

        'AUTO RAFFLE 2 CHECK
        If My.Settings.autoRaf2Details(0) Then
            autoRaf2Menu.Image = My.Resources.star
            autoRaf2Menu.Text = My.Settings.autoRaf2Details(1)
        Else
            autoRaf2Menu.Image = My.Resources.star_empty
            autoRaf2Menu.Text = My.Settings.autoRaf2Details(1)
        End If

        'AUTO RAFFLE 3 CHECK
        If My.Settings.autoRaf3Details(0) Then
            autoRaf3Menu.Image = My.Resources.star
            autoRaf3Menu.Text = My.Settings.autoRaf3Details(1)
        Else
            autoRaf3Menu.Image = My.Resources.star_empty
            autoRaf3Menu.Text = My.Settings.autoRaf3Details(1)
        End If

    End Sub

    ''' <summary>
    ''' All ten prize list items share this handler. It clears the tick and icon from every item in
    ''' RafflePrizesMenu and then ticks only the one that was clicked.
    ''' </summary>
    Private Sub RafflePrizeListMenu_Click(sender As Object, e As EventArgs) Handles RafflePrizeListMenu1.Click, RafflePrizeListMenu2.Click, RafflePrizeListMenu3.Click, RafflePrizeListMenu4.Click, RafflePrizeListMenu5.Click, RafflePrizeListMenu6.Click, RafflePrizeListMenu7.Click, RafflePrizeListMenu8.Click, RafflePrizeListMenu9.Click, RafflePrizeListMenu10.Click
        'all prize list events, VB handles lets me assign all these menu items to this ONE event which runs each time any of these are selected

        For Each lineItem As ToolStripMenuItem In RafflePrizesMenu.DropDownItems
            lineItem.Checked = False
            lineItem.Image = Nothing
        Next
        ' sender is typed as Object, so Checked, Image and Name are resolved at run time on the
        ' clicked item.
        sender.Checked = True
        sender.Image = My.Resources.tick
        ' The stored Name is what checkRafflePrizeLists matches on the next paint to restore the
        ' tick and the ready flag.
        My.Settings.rafflePrizeChecked = sender.Name

        ' Reopening both drop-downs keeps the menu open after the click, so the new tick shows at
        ' once and another list can be chosen.
        RaffleMenu.ShowDropDown()
        RafflePrizesMenu.ShowDropDown()

    End Sub

End Class
