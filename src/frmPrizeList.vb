''' <summary>
''' This form edits one of ten stored lists, chosen by the text placed in the hidden PrizeListSet
''' label. Each stored list keeps its name at position 0 and prize n at position n.
''' </summary>
Public Class frmPrizeList
    'This form will contain everything to set or update the prize lists
    'If adding a entry to the list we will check which list they are on from the prizelistset label, then we will update this list by adding an entry/updating a line
    'The information it will need in making those updates will come from the setprizelist array for the relevent set - setprizelist1 to 10

    Dim TotalNumberOfPrizes As Integer 'Variable used to store the total number of prizes.  Note: When the form is loaded, none of the prizes are listed.  It updates them from the start when you change the first number in the box
    ''' <summary>
    ''' Load sets NumberOfPrizes.Value, which raises ValueChanged. While this stays False that
    ''' handler does nothing, so only Load builds the prize boxes and none are added twice.
    ''' </summary>
    Dim allLoaded As Boolean = False 'Used to identify when the form has loaded.  This stops the app from trying up update the prizes list when it loads
    ''' <summary>
    ''' Index 0 holds the list name and index n holds prize n, so a prize number is used directly as
    ''' an index.
    ''' </summary>
    Dim listofPrizes As New List(Of String)

    ''' <summary>
    ''' The new count is compared with TotalNumberOfPrizes, the highest box now shown, and the panel
    ''' is grown or shrunk to match.
    ''' </summary>
    Private Sub updNumberOfPrizes(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberOfPrizes.ValueChanged
        'This code is used when you update the number of prizes.  If you increase it it will add the appropriate number of prizes, if you decrease it will remove the others
        If allLoaded = True Then ' We run the update only if the form has loaded, else this program would run on form load and we do not want that. 
            ' Layout is suspended so the panel reflows once after all boxes are added or removed,
            ' not once per control.
            PrizeLayoutPanel.SuspendLayout()
            If TotalNumberOfPrizes > NumberOfPrizes.Value Then
                ' Prizes are removed from the highest number down, so TotalNumberOfPrizes ends at
                ' the new count. Going from 5 to 2 deletes prizes 5, 4 and 3. The Decimal loop
                ' value matches NumberOfPrizes.Value, and whole values join into names with no
                ' decimal part, such as "PrizeLabel5".
                For i As Decimal = TotalNumberOfPrizes To NumberOfPrizes.Value + 1 Step -1
                    'we will delete a relevent prize
                    delPrize(i)

                Next

            Else
                ' Only the missing numbers are added, so going from 2 to 5 adds 3, 4 and 5. When
                ' the old and new counts are equal, neither loop runs.
                For i As Decimal = (TotalNumberOfPrizes + 1) To NumberOfPrizes.Value
                    'we will add an extra prize

                    addPrize(i)

                Next


            End If
            PrizeLayoutPanel.ResumeLayout(True)
            PrizeLayoutPanel.PerformLayout()
        End If
    End Sub

    ''' <summary>
    ''' This runs once when the form loads. It fills listofPrizes from the selected stored list,
    ''' sets the name and count, then builds the prize boxes.
    ''' </summary>
    Private Sub updPrizeList(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'This is the code to update the window from the information which will be held in the prize list array - this will run on form load.
        'To update the form with what is held on the relevent array we will need to update a number of pieces of information
        '- prize list numbers, the prize list name, the number of prizes and then the actual prizes.
        listofPrizes.Clear()

        'We need to find out which array we updating. 
        'First we pull this from the label within the form - PrizeListSet. We will use whatever is on this label (i.e. Prizelistmenu1, PrizeListMenu2) 
        'as the source for the array we need to read and do the update
        ' - we will pull from the relevent array into a generic list (listofprizes) to ease the insertion process. We can also change the length of arrays the same was as we can with non arrays

        Dim whichMenu As String = PrizeListSet.Text
        ' PrizeListSet.Text must hold PrizeListMenu1 to PrizeListMenu10 before the form loads. Any
        ' other value matches no case and leaves listofPrizes empty.
        Select Case whichMenu
            Case "PrizeListMenu1"
                PrizeListName.Text = My.Settings.setPrizeList1(0)
                'Here i populate the generic list with every entry of the stored list - the list name in position 0 followed by the prizes
                For g = 0 To My.Settings.setPrizeList1.Count - 1
                    ' Everything is copied, including the name at position 0, so the indexes in
                    ' listofPrizes line up with the stored list.
                    listofPrizes.Add(My.Settings.setPrizeList1(g))

                Next

            Case "PrizeListMenu2"
                PrizeListName.Text = My.Settings.setPrizeList2(0)
                For g = 0 To My.Settings.setPrizeList2.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList2(g))

                Next

            Case "PrizeListMenu3"
                PrizeListName.Text = My.Settings.setPrizeList3(0)
                For g = 0 To My.Settings.setPrizeList3.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList3(g))
                Next

            Case "PrizeListMenu4"
                PrizeListName.Text = My.Settings.setPrizeList4(0)
                For g = 0 To My.Settings.setPrizeList4.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList4(g))
                Next

            Case "PrizeListMenu5"
                PrizeListName.Text = My.Settings.setPrizeList5(0)
                For g = 0 To My.Settings.setPrizeList5.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList5(g))
                Next

            Case "PrizeListMenu6"
                PrizeListName.Text = My.Settings.setPrizeList6(0)
                For g = 0 To My.Settings.setPrizeList6.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList6(g))
                Next

            Case "PrizeListMenu7"
                PrizeListName.Text = My.Settings.setPrizeList7(0)
                For g = 0 To My.Settings.setPrizeList7.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList7(g))
                Next

            Case "PrizeListMenu8"
                PrizeListName.Text = My.Settings.setPrizeList8(0)
                For g = 0 To My.Settings.setPrizeList8.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList8(g))
                Next

            Case "PrizeListMenu9"
                PrizeListName.Text = My.Settings.setPrizeList9(0)
                For g = 0 To My.Settings.setPrizeList9.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList9(g))
                Next

            Case "PrizeListMenu10"
                PrizeListName.Text = My.Settings.setPrizeList10(0)
                For g = 0 To My.Settings.setPrizeList10.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList10(g))
                Next

        End Select
        'We now have the entire prize array and the prize list name loaded.  We now need to make sure the number of prizes are set - number of prizes = 1 less than list count, then add the appropriate number of prizes 
        'to the layout panel.  using the addprize function via a loop and the list count.  Important to remember that we use the list count minus 1 as prize 1 will normally be stored in the array position 1 
        'not 0 as we want to use the first position in the list for the name. So though there may be 11 entries and only 10 prizes we add 1 so the individual prizes corospond correctly
        'We do need to handle the empty option though - a prize list with a count of 1 should show as 1 prize not 0!
        'We will need to check there is a first entry after the name - if there is none we will not fill in the first prize.

        NumberOfPrizes.Value = IIf(listofPrizes.Count - 1 = 0, 1, listofPrizes.Count - 1) 'Number of prizes now pulled directly from the input.

        ' Prize1 comes from the designer, so the count starts at 1 and the loop below adds prizes
        ' from 2. The count set above is the stored entry count less the name.
        ' {"Name","A","B","C"} gives 3 prizes, and {"Empty"}, the shape a list has after erasing,
        ' gives 1.
        TotalNumberOfPrizes = 1 'Set so we can add to 
        ' A list that holds only its name, as an erased list holds only "Empty", has no entry at
        ' position 1. This check leaves Prize1 blank instead of reading past the end.
        If (listofPrizes.Count > 1) Then
            Prize1.Text = listofPrizes(1) 'default the prize one when we load the form unless prizenfirst position is empty  
        End If


        ' Layout is held here for the same reason while Load adds every stored prize in one pass.
        PrizeLayoutPanel.SuspendLayout()
        For i As Decimal = 2 To NumberOfPrizes.Value
            'we will add an extra prize
            addPrize(i)
        Next
        PrizeLayoutPanel.ResumeLayout(True)
        PrizeLayoutPanel.PerformLayout()


            ' This is set only after the prize boxes exist, so later changes to the count start
            ' from the TotalNumberOfPrizes value that Load left.
            allLoaded = True

    End Sub

    ''' <summary>
    ''' z arrives untyped and is both joined into control names and used as an index, so callers
    ''' pass whole prize numbers.
    ''' </summary>
    Private Sub addPrize(ByVal z)
        Dim createPrizeLabel As New Label
        Dim createPrizeText As New TextBox

        'The label will be easy to copy using a standard prize lable and amending from there
        createPrizeLabel.Text = "Prize " & z
        ' delPrize removes controls by these names and the Save handler searches by them. They
        ' must keep the "PrizeLabel" and "Prize" prefixes followed by the bare prize number.
        createPrizeLabel.Name = "PrizeLabel" & z
        ' Size and alignment are copied from the designer's PrizeLabel1 and Prize1, so those two
        ' controls act as the template and must stay on the form. Their widths with margins come
        ' to about 434 of the panel's 478, leaving no room for a second pair, so each prize takes
        ' its own row.
        createPrizeLabel.Size = PrizeLabel1.Size
        createPrizeLabel.TextAlign = PrizeLabel1.TextAlign

        'So will the textbox
        createPrizeText.Name = "Prize" & z
        createPrizeText.Size = Prize1.Size
        createPrizeText.TextAlign = Prize1.TextAlign

        'We need to use a if to check if prior to reaching this prize there was prizes in the list - if there is there is should use that prize and not default createprizetext.Text = "Prize" & z
        If (listofPrizes.Count > z) Then
            ' A stored prize exists when Count is greater than z. With {"Name","A","B"}, prize 2
            ' gets "B" and prize 3 gets the default "Prize3". A box that is removed and added
            ' again takes the stored text, not what was typed into it before.
            createPrizeText.Text = listofPrizes(z)
        Else
            createPrizeText.Text = "Prize" & z
        End If


        PrizeLayoutPanel.Controls.Add(createPrizeLabel)
        PrizeLayoutPanel.Controls.Add(createPrizeText)
        ' TotalNumberOfPrizes always holds the highest prize number on the panel, and Save reads
        ' boxes 1 up to this number.
        TotalNumberOfPrizes = z
    End Sub

    Private Sub delPrize(i)
        Dim lbl As String = "PrizeLabel" & i
        Dim txt As String = "Prize" & i

        PrizeLayoutPanel.Controls.RemoveByKey(lbl)
        PrizeLayoutPanel.Controls.RemoveByKey(txt)
        ' Removal goes from the top down, so the highest remaining prize is always one below the
        ' box just removed.
        TotalNumberOfPrizes = i - 1
    End Sub


    Private Sub SavePrizeList_Click(sender As Object, e As EventArgs) Handles SavePrizeList.Click
        ' Code to save the information into the relevent array based on which prize list it was sent from
        ' First we pull this from the label within the form - PrizeListSet. We will use whatever is on this label (i.e. Prizelistmenu1, PrizeListMenu2) 
        ' as the destination for the array we need to read and do the update

        ' First we display the frmProgress form so the user knows this update is taking place and has started - to get around the issue with form visibility 
        ' when the main form is disabled.

        listofPrizes.Clear() ' This will ensure that if we used this form before on a different list that information isnt copied accross to this. 
        ' The name goes in first so the prizes read below land at positions that match their
        ' numbers.
        listofPrizes.Insert(0, PrizeListName.Text) ' Insert the prize list name as the first position

        ' frmProgress stays shown while the settings are written and is disposed at the end of
        ' this handler.
        frmProgress.Show()
        frmProgress.Button1.Enabled = False
        frmProgress.Button1.Text = "Saving.."
        frmProgress.Button1.Enabled = True

        'Here we seek each individual prize from the form, searching it by its name based on the prize number
        Dim strFind() As Control
        For i As Integer = 1 To TotalNumberOfPrizes
            ' The search covers nested controls because the boxes sit inside PrizeLayoutPanel, not
            ' directly on the form. Find matches whole names, so "Prize1" does not also pick up
            ' "PrizeLabel1", "PrizeListName" or "PrizeListSet".
            strFind = Me.Controls.Find("Prize" & i, True)

            If strFind.Length > 0 Then
                If TypeOf strFind(0) Is TextBox Then
                    Dim thisTextBox As TextBox = strFind(0)
                    ' Insert at position i works because prizes are read in order 1, 2, 3 and so
                    ' on. The list already holds the name and prizes 1 to i-1, so the prize
                    ' numbers in the control names must have no gaps.
                    listofPrizes.Insert(i, thisTextBox.Text)
                End If
            End If
        Next

        Dim whichMenu As String = PrizeListSet.Text
        ' The same label picks the destination list. With any other value no stored list changes,
        ' but the settings are still saved.
        Select Case whichMenu
            Case "PrizeListMenu1"
                ' The stored collection is cleared first, so a list saved with fewer prizes does
                ' not keep its old trailing entries.
                My.Settings.setPrizeList1.Clear()
                For j As Integer = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList1.Insert(j, listofPrizes(j))
                Next

            Case "PrizeListMenu2"
                My.Settings.setPrizeList2.Clear()
                For j As Integer = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList2.Insert(j, listofPrizes(j))
                Next

            Case "PrizeListMenu3"
                My.Settings.setPrizeList3.Clear()
                For j As Integer = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList3.Insert(j, listofPrizes(j))
                Next

            Case "PrizeListMenu4"
                My.Settings.setPrizeList4.Clear()
                For j As Integer = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList4.Insert(j, listofPrizes(j))
                Next

            Case "PrizeListMenu5"
                My.Settings.setPrizeList5.Clear()
                For j As Integer = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList5.Insert(j, listofPrizes(j))
                Next

            Case "PrizeListMenu6"
                My.Settings.setPrizeList6.Clear()
                For j As Integer = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList6.Insert(j, listofPrizes(j))
                Next

            Case "PrizeListMenu7"
                My.Settings.setPrizeList7.Clear()
                For j As Integer = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList7.Insert(j, listofPrizes(j))
                Next

            Case "PrizeListMenu8"
                My.Settings.setPrizeList8.Clear()
                For j As Integer = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList8.Insert(j, listofPrizes(j))
                Next

            Case "PrizeListMenu9"
                My.Settings.setPrizeList9.Clear()
                For j As Integer = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList9.Insert(j, listofPrizes(j))
                Next

            Case "PrizeListMenu10"
                My.Settings.setPrizeList10.Clear()
                For j As Integer = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList10.Insert(j, listofPrizes(j))
                Next

        End Select

        ' Without this call the changes live only in memory and are lost when the program exits.
        My.Settings.Save()

        frmProgress.Dispose()
        ' Disposing closes the form. The caller gets no result back, only the changed settings.
        Me.Dispose()
    End Sub

    Private Sub CancelPrizeList_Click(sender As Object, e As EventArgs) Handles CancelPrizeList.Click
        ' Nothing is written until Save, so closing here leaves the stored list as it was.
        Me.Dispose()
    End Sub

    Private Sub DeletePrizeList_Click(sender As Object, e As EventArgs) Handles DeletePrizeList.Click
        'Delete the list and reset it wherever it is the live prize list
        Dim whichMenu As String = PrizeListSet.Text
        ' The same label picks which list to erase. Any other value erases nothing and leaves the
        ' game menus as they are.
        Select Case whichMenu
            Case "PrizeListMenu1"
                My.Settings.setPrizeList1.Clear()
                ' A single "Empty" entry is the erased marker that Load checks for. It leaves the
                ' list with a name slot but no prizes.
                My.Settings.setPrizeList1.Insert(0, "Empty")

                'we need to ensure the widows is updated and reset if this is the current live prizelist for each of the raffle types
                If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu1" Then
                    My.Settings.raffleReady(0) = "No"
                    My.Settings.rafflePrizeChecked = Nothing
                End If
                ClubRaffleMain.RafflePrizeListMenu1.Checked = False
                ClubRaffleMain.RafflePrizeListMenu1.Image = Nothing

                If My.Settings.memberPrizeChecked = "MemberPrizeListMenu1" Then
                    My.Settings.memberReady(0) = "No"
                    My.Settings.memberPrizeChecked = Nothing
                End If
                ClubRaffleMain.MemberPrizeListMenu1.Checked = False
                ClubRaffleMain.MemberPrizeListMenu1.Image = Nothing

                If My.Settings.reversePrizeChecked = "ReversePrizeListMenu1" Then
                    My.Settings.reverseReady(0) = "No"
                    My.Settings.reversePrizeChecked = Nothing
                End If
                ClubRaffleMain.ReversePrizeListMenu1.Checked = False
                ClubRaffleMain.ReversePrizeListMenu1.Image = Nothing

                ' Bingo keeps no selection setting here, so only its menu item is reset.
                ClubRaffleMain.BingoPrizeListMenu1.Checked = False
                ClubRaffleMain.BingoPrizeListMenu1.Image = Nothing

            Case "PrizeListMenu2"
                My.Settings.setPrizeList2.Clear()
                My.Settings.setPrizeList2.Insert(0, "Empty")

                'we need to ensure the widows is updated and reset if this is the current live prizelist for each of the raffle types
                If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu2" Then
                    My.Settings.raffleReady(0) = "No"
                    My.Settings.rafflePrizeChecked = Nothing
                End If
                ClubRaffleMain.RafflePrizeListMenu2.Checked = False
                ClubRaffleMain.RafflePrizeListMenu2.Image = Nothing

                If My.Settings.memberPrizeChecked = "MemberPrizeListMenu2" Then
                    My.Settings.memberReady(0) = "No"
                    My.Settings.memberPrizeChecked = Nothing
                End If
                ClubRaffleMain.MemberPrizeListMenu2.Checked = False
                ClubRaffleMain.MemberPrizeListMenu2.Image = Nothing

                If My.Settings.reversePrizeChecked = "ReversePrizeListMenu2" Then
                    My.Settings.reverseReady(0) = "No"
                    My.Settings.reversePrizeChecked = Nothing
                End If
                ClubRaffleMain.ReversePrizeListMenu2.Checked = False
                ClubRaffleMain.ReversePrizeListMenu2.Image = Nothing

                ClubRaffleMain.BingoPrizeListMenu2.Checked = False
                ClubRaffleMain.BingoPrizeListMenu2.Image = Nothing

            Case "PrizeListMenu3"
                My.Settings.setPrizeList3.Clear()
                My.Settings.setPrizeList3.Insert(0, "Empty")

                'we need to ensure the widows is updated and reset if this is the current live prizelist for each of the raffle types
                If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu3" Then
                    My.Settings.raffleReady(0) = "No"
                    My.Settings.rafflePrizeChecked = Nothing
                End If
                ClubRaffleMain.RafflePrizeListMenu3.Checked = False
                ClubRaffleMain.RafflePrizeListMenu3.Image = Nothing

                If My.Settings.memberPrizeChecked = "MemberPrizeListMenu3" Then
                    My.Settings.memberReady(0) = "No"
                    My.Settings.memberPrizeChecked = Nothing
                End If
                ClubRaffleMain.MemberPrizeListMenu3.Checked = False
                ClubRaffleMain.MemberPrizeListMenu3.Image = Nothing

                If My.Settings.reversePrizeChecked = "ReversePrizeListMenu3" Then
                    My.Settings.reverseReady(0) = "No"
                    My.Settings.reversePrizeChecked = Nothing
                End If
                ClubRaffleMain.ReversePrizeListMenu3.Checked = False
                ClubRaffleMain.ReversePrizeListMenu3.Image = Nothing

                ClubRaffleMain.BingoPrizeListMenu3.Checked = False
                ClubRaffleMain.BingoPrizeListMenu3.Image = Nothing

            Case "PrizeListMenu4"
                My.Settings.setPrizeList4.Clear()
                My.Settings.setPrizeList4.Insert(0, "Empty")

                'we need to ensure the widows is updated and reset if this is the current live prizelist for each of the raffle types
                If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu4" Then
                    My.Settings.raffleReady(0) = "No"
                    My.Settings.rafflePrizeChecked = Nothing
                End If
                ClubRaffleMain.RafflePrizeListMenu4.Checked = False
                ClubRaffleMain.RafflePrizeListMenu4.Image = Nothing

                If My.Settings.memberPrizeChecked = "MemberPrizeListMenu4" Then
                    My.Settings.memberReady(0) = "No"
                    My.Settings.memberPrizeChecked = Nothing
                End If
                ClubRaffleMain.MemberPrizeListMenu4.Checked = False
                ClubRaffleMain.MemberPrizeListMenu4.Image = Nothing

                If My.Settings.reversePrizeChecked = "ReversePrizeListMenu4" Then
                    My.Settings.reverseReady(0) = "No"
                    My.Settings.reversePrizeChecked = Nothing
                End If
                ClubRaffleMain.ReversePrizeListMenu4.Checked = False
                ClubRaffleMain.ReversePrizeListMenu4.Image = Nothing

                ClubRaffleMain.BingoPrizeListMenu4.Checked = False
                ClubRaffleMain.BingoPrizeListMenu4.Image = Nothing

            Case "PrizeListMenu5"
                My.Settings.setPrizeList5.Clear()
                My.Settings.setPrizeList5.Insert(0, "Empty")

                'we need to ensure the widows is updated and reset if this is the current live prizelist for each of the raffle types
                If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu5" Then
                    My.Settings.raffleReady(0) = "No"
                    My.Settings.rafflePrizeChecked = Nothing
                End If
                ClubRaffleMain.RafflePrizeListMenu5.Checked = False
                ClubRaffleMain.RafflePrizeListMenu5.Image = Nothing

                If My.Settings.memberPrizeChecked = "MemberPrizeListMenu5" Then
                    My.Settings.memberReady(0) = "No"
                    My.Settings.memberPrizeChecked = Nothing
                End If
                ClubRaffleMain.MemberPrizeListMenu5.Checked = False
                ClubRaffleMain.MemberPrizeListMenu5.Image = Nothing

                If My.Settings.reversePrizeChecked = "ReversePrizeListMenu5" Then
                    My.Settings.reverseReady(0) = "No"
                    My.Settings.reversePrizeChecked = Nothing
                End If
                ClubRaffleMain.ReversePrizeListMenu5.Checked = False
                ClubRaffleMain.ReversePrizeListMenu5.Image = Nothing

                ClubRaffleMain.BingoPrizeListMenu5.Checked = False
                ClubRaffleMain.BingoPrizeListMenu5.Image = Nothing

            Case "PrizeListMenu6"
                My.Settings.setPrizeList6.Clear()
                My.Settings.setPrizeList6.Insert(0, "Empty")

                'we need to ensure the widows is updated and reset if this is the current live prizelist for each of the raffle types
                If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu6" Then
                    My.Settings.raffleReady(0) = "No"
                    My.Settings.rafflePrizeChecked = Nothing
                End If
                ClubRaffleMain.RafflePrizeListMenu6.Checked = False
                ClubRaffleMain.RafflePrizeListMenu6.Image = Nothing

                If My.Settings.memberPrizeChecked = "MemberPrizeListMenu6" Then
                    My.Settings.memberReady(0) = "No"
                    My.Settings.memberPrizeChecked = Nothing
                End If
                ClubRaffleMain.MemberPrizeListMenu6.Checked = False
                ClubRaffleMain.MemberPrizeListMenu6.Image = Nothing

                If My.Settings.reversePrizeChecked = "ReversePrizeListMenu6" Then
                    My.Settings.reverseReady(0) = "No"
                    My.Settings.reversePrizeChecked = Nothing
                End If
                ClubRaffleMain.ReversePrizeListMenu6.Checked = False
                ClubRaffleMain.ReversePrizeListMenu6.Image = Nothing

                ClubRaffleMain.BingoPrizeListMenu6.Checked = False
                ClubRaffleMain.BingoPrizeListMenu6.Image = Nothing

            Case "PrizeListMenu7"
                My.Settings.setPrizeList7.Clear()
                My.Settings.setPrizeList7.Insert(0, "Empty")

                'we need to ensure the widows is updated and reset if this is the current live prizelist for each of the raffle types
                If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu7" Then
                    My.Settings.raffleReady(0) = "No"
                    My.Settings.rafflePrizeChecked = Nothing
                End If
                ClubRaffleMain.RafflePrizeListMenu7.Checked = False
                ClubRaffleMain.RafflePrizeListMenu7.Image = Nothing

                If My.Settings.memberPrizeChecked = "MemberPrizeListMenu7" Then
                    My.Settings.memberReady(0) = "No"
                    My.Settings.memberPrizeChecked = Nothing
                End If
                ClubRaffleMain.MemberPrizeListMenu7.Checked = False
                ClubRaffleMain.MemberPrizeListMenu7.Image = Nothing

                If My.Settings.reversePrizeChecked = "ReversePrizeListMenu7" Then
                    My.Settings.reverseReady(0) = "No"
                    My.Settings.reversePrizeChecked = Nothing
                End If
                ClubRaffleMain.ReversePrizeListMenu7.Checked = False
                ClubRaffleMain.ReversePrizeListMenu7.Image = Nothing

                ClubRaffleMain.BingoPrizeListMenu7.Checked = False
                ClubRaffleMain.BingoPrizeListMenu7.Image = Nothing

            Case "PrizeListMenu8"
                My.Settings.setPrizeList8.Clear()
                My.Settings.setPrizeList8.Insert(0, "Empty")

                'we need to ensure the widows is updated and reset if this is the current live prizelist for each of the raffle types
                If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu8" Then
                    My.Settings.raffleReady(0) = "No"
                    My.Settings.rafflePrizeChecked = Nothing
                End If
                ClubRaffleMain.RafflePrizeListMenu8.Checked = False
                ClubRaffleMain.RafflePrizeListMenu8.Image = Nothing

                If My.Settings.memberPrizeChecked = "MemberPrizeListMenu8" Then
                    My.Settings.memberReady(0) = "No"
                    My.Settings.memberPrizeChecked = Nothing
                End If
                ClubRaffleMain.MemberPrizeListMenu8.Checked = False
                ClubRaffleMain.MemberPrizeListMenu8.Image = Nothing

                If My.Settings.reversePrizeChecked = "ReversePrizeListMenu8" Then
                    My.Settings.reverseReady(0) = "No"
                    My.Settings.reversePrizeChecked = Nothing
                End If
                ClubRaffleMain.ReversePrizeListMenu8.Checked = False
                ClubRaffleMain.ReversePrizeListMenu8.Image = Nothing

                ClubRaffleMain.BingoPrizeListMenu8.Checked = False
                ClubRaffleMain.BingoPrizeListMenu8.Image = Nothing

            Case "PrizeListMenu9"
                My.Settings.setPrizeList9.Clear()
                My.Settings.setPrizeList9.Insert(0, "Empty")

                'we need to ensure the widows is updated and reset if this is the current live prizelist for each of the raffle types
                If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu9" Then
                    My.Settings.raffleReady(0) = "No"
                    My.Settings.rafflePrizeChecked = Nothing
                End If
                ClubRaffleMain.RafflePrizeListMenu9.Checked = False
                ClubRaffleMain.RafflePrizeListMenu9.Image = Nothing

                If My.Settings.memberPrizeChecked = "MemberPrizeListMenu9" Then
                    My.Settings.memberReady(0) = "No"
                    My.Settings.memberPrizeChecked = Nothing
                End If
                ClubRaffleMain.MemberPrizeListMenu9.Checked = False
                ClubRaffleMain.MemberPrizeListMenu9.Image = Nothing

                If My.Settings.reversePrizeChecked = "ReversePrizeListMenu9" Then
                    My.Settings.reverseReady(0) = "No"
                    My.Settings.reversePrizeChecked = Nothing
                End If
                ClubRaffleMain.ReversePrizeListMenu9.Checked = False
                ClubRaffleMain.ReversePrizeListMenu9.Image = Nothing

                ClubRaffleMain.BingoPrizeListMenu9.Checked = False
                ClubRaffleMain.BingoPrizeListMenu9.Image = Nothing

            Case "PrizeListMenu10"
                My.Settings.setPrizeList10.Clear()
                My.Settings.setPrizeList10.Insert(0, "Empty")

                'we need to ensure the widows is updated and reset if this is the current live prizelist for each of the raffle types
                If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu10" Then
                    My.Settings.raffleReady(0) = "No"
                    My.Settings.rafflePrizeChecked = Nothing
                End If
                ClubRaffleMain.RafflePrizeListMenu10.Checked = False
                ClubRaffleMain.RafflePrizeListMenu10.Image = Nothing

                If My.Settings.memberPrizeChecked = "MemberPrizeListMenu10" Then
                    My.Settings.memberReady(0) = "No"
                    My.Settings.memberPrizeChecked = Nothing
                End If
                ClubRaffleMain.MemberPrizeListMenu10.Checked = False
                ClubRaffleMain.MemberPrizeListMenu10.Image = Nothing

                If My.Settings.reversePrizeChecked = "ReversePrizeListMenu10" Then
                    My.Settings.reverseReady(0) = "No"
                    My.Settings.reversePrizeChecked = Nothing
                End If
                ClubRaffleMain.ReversePrizeListMenu10.Checked = False
                ClubRaffleMain.ReversePrizeListMenu10.Image = Nothing

                ClubRaffleMain.BingoPrizeListMenu10.Checked = False
                ClubRaffleMain.BingoPrizeListMenu10.Image = Nothing

        End Select
        If My.Settings.rafflePrizeChecked = "Raffle" & PrizeListSet.Text Then
            My.Settings.rafflePrizeChecked = "Empty"
        End If

        ' This persists the erased list and any cleared game selections.
        My.Settings.Save()


        Me.Dispose()
    End Sub
End Class
