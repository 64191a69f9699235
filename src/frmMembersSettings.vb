' Edits the settings for a member draw and saves them to application settings. Load reads a stored
' list of seventeen positional string values into checkboxes, numeric fields and text boxes, then
' fills MemberList with the lines of the chosen text file. Save checks MemberList for duplicates
' and warns when it has fewer than five entries, then writes the control values back at the same
' indexes. Load and save share this index order, so any change to one must be matched in the
' other. The shared ready flag memberReady(2) becomes "GoodToGo" only on a save that passes
' validation and has a non-empty file path.
Option Strict Off

Imports System.Collections.Generic
Imports System.Linq
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO

Public Class frmMembersSettings

    
    Private TotalNumberOfTicketSeq As Integer = 1
    ''' <summary>
    ''' Set by Load: True when stored settings were found and applied, False when the "Empty" marker
    ''' was present.
    ''' </summary>
    Dim allLoaded As Boolean = False
    Dim loadfromsettings As Boolean = False
    ''' <summary>
    ''' Cleared only by the duplicate check; Save sets it back to True at its start.
    ''' </summary>
    Dim passedValidation As Boolean = True
    ''' <summary>
    ''' Holds the message built during validation, shown either as a warning straight away or as the
    ''' error after the progress form closes.
    ''' </summary>
    Dim errMsg As String = ""
    Dim errMsgType As String = ""

    Private Sub CancelTextList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelTextList.Click
        Me.Dispose()
    End Sub

    Private Sub SaveTextList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveTextList.Click
        Dim tickets As New List(Of String)
        Dim ticketsCC As New List(Of String)
        ' Reset so that a failed earlier save does not block this one.
        passedValidation = True
        frmProgress.Show()
        frmProgress.Button1.Enabled = False
        frmProgress.Button1.Text = "Validating"
        frmProgress.Button1.Enabled = True

        ' Blank lines are skipped, so they count neither as duplicates nor toward the minimum of
        ' five.
        For Each i In MemberList.Items
            If i <> "" Then
                tickets.Add(CStr(i))
            End If
        Next

        ' Duplicates show up as a shorter distinct list: items A, B, A give 2 distinct against 3
        ' total, so validation fails.
        ticketsCC.AddRange(tickets.Distinct())
        If ticketsCC.Count() < tickets.Count() Then
            errMsg = "You have duplicate members defined. Please check your text file to ensure each member is unique"
            errMsgType = "Duplicate Ticket Error"
            passedValidation = False
        End If

        frmProgress.Button1.Enabled = False
        frmProgress.Button1.Text = "Validating Step 3"
        frmProgress.Button1.Enabled = True
        If passedValidation = True Then
            ' A short list only warns. passedValidation stays True, so the settings are still
            ' saved; for example, 3 members with a path set shows "Not enough Members" and then
            ' saves.
            If tickets.Count() < 5 Then
                If MemberFilePath.Text = "" Then
                    errMsg = "You have not provided a member file, your settings will be saved but a member file is required before a member draw can be run."
                    errMsgType = "No file specified"
                Else
                    errMsg = "You have less than 5 available members in your current member file. Please increase the number of members available in your member file to at least 5 prior to your draw otherwise the draw will not be permitted to run."
                    errMsgType = "Not enough Members"
                End If

                MsgBox(errMsg, MsgBoxStyle.OkOnly, errMsgType)
            End If
        End If

        ' Set to "No" before saving, so a failed validation or an empty path leaves the draw
        ' marked as not ready.
        My.Settings.memberReady(2) = "No"
        If passedValidation = True Then
            frmProgress.Button1.Enabled = False
            frmProgress.Button1.Text = "Saving"
            frmProgress.Button1.Enabled = True

            ' After Clear, each Insert at the next index appends, which builds the list in the
            ' exact order Load reads it.
            My.Settings.memberSettings.Clear()

            My.Settings.memberSettings.Insert(0, CheckBox1.Checked.ToString())
            My.Settings.memberSettings.Insert(1, CheckBox2.Checked.ToString())
            My.Settings.memberSettings.Insert(2, NumericUpDown3.Value.ToString())
            My.Settings.memberSettings.Insert(3, CheckBox3.Checked.ToString())
            My.Settings.memberSettings.Insert(4, CheckBox4.Checked.ToString())
            My.Settings.memberSettings.Insert(5, CheckBox5.Checked.ToString())
            My.Settings.memberSettings.Insert(6, NumericUpDown1.Value.ToString())
            My.Settings.memberSettings.Insert(7, CheckBox6.Checked.ToString())
            My.Settings.memberSettings.Insert(8, NumericUpDown2.Value.ToString())
            My.Settings.memberSettings.Insert(9, CheckBox7.Checked.ToString())
            My.Settings.memberSettings.Insert(10, NumericUpDown4.Value.ToString())
            My.Settings.memberSettings.Insert(11, CheckBox10.Checked.ToString())
            My.Settings.memberSettings.Insert(12, CheckBox8.Checked.ToString())
            My.Settings.memberSettings.Insert(13, CheckBox9.Checked.ToString())
            My.Settings.memberSettings.Insert(14, NumericUpDown6.Value.ToString())
            My.Settings.memberSettings.Insert(15, TextBox1.Text)
            My.Settings.memberSettings.Insert(16, MemberFilePath.Text)


            ' Readiness depends only on the path text being non-empty, not on whether the file
            ' exists or how many members it has.
            If MemberFilePath.Text <> "" Then
                My.Settings.memberReady(2) = "GoodToGo"
            End If
            My.Settings.Save()
        End If
        frmProgress.Dispose()

        If passedValidation = True Then
            Me.Dispose()
        Else
            ' On failure the form stays open so the duplicates can be corrected.
            MsgBox(errMsg, MsgBoxStyle.OkOnly, errMsgType)
        End If
    End Sub

    Private Sub frmMemberSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failed conversion or a missing index skips only that statement, so malformed or short
        ' stored settings leave the affected controls at their designer values.
        On Error Resume Next
        ' "Empty" in slot 0 marks that no settings have been saved yet.
        If My.Settings.memberSettings.Item(0) <> "Empty" Then
            CheckBox1.Checked = CBool(My.Settings.memberSettings.Item(0))
            CheckBox2.Checked = CBool(My.Settings.memberSettings.Item(1))
            NumericUpDown3.Value = Convert.ToInt32(My.Settings.memberSettings.Item(2))
            CheckBox3.Checked = CBool(My.Settings.memberSettings.Item(3))
            CheckBox4.Checked = CBool(My.Settings.memberSettings.Item(4))
            CheckBox5.Checked = CBool(My.Settings.memberSettings.Item(5))
            NumericUpDown1.Value = Convert.ToInt32(My.Settings.memberSettings.Item(6))
            CheckBox6.Checked = CBool(My.Settings.memberSettings.Item(7))
            NumericUpDown2.Value = Convert.ToInt32(My.Settings.memberSettings.Item(8))
            CheckBox7.Checked = CBool(My.Settings.memberSettings.Item(9))
            NumericUpDown4.Value = Convert.ToInt32(My.Settings.memberSettings.Item(10))
            CheckBox10.Checked = CBool(My.Settings.memberSettings.Item(11))
            CheckBox8.Checked = CBool(My.Settings.memberSettings.Item(12))
            CheckBox9.Checked = CBool(My.Settings.memberSettings.Item(13))
            NumericUpDown6.Value = Convert.ToInt32(My.Settings.memberSettings.Item(14))
            TextBox1.Text = My.Settings.memberSettings.Item(15)
            MemberFilePath.Text = My.Settings.memberSettings.Item(16)

            If System.IO.File.Exists(MemberFilePath.Text) Then
                Dim objReader As New System.IO.StreamReader(MemberFilePath.Text)
                Dim lineString As String = ""

                ' Every line, including blank ones, becomes an item; blanks are filtered out only
                ' at save time.
                Do While objReader.Peek() <> -1
                    lineString = objReader.ReadLine()
                    MemberList.Items.Add(lineString)
                Loop
                objReader.Close()
            ElseIf MemberFilePath.Text <> "" Then
                MsgBox("The member file does not exist, please select a new file or repair the file specified.", _
                                   MsgBoxStyle.OkOnly, "Member File Error")
            End If
            allLoaded = True
        Else
            allLoaded = False
        End If
    End Sub

    ''' <summary>
    ''' buildMemberList runs even when the dialog is cancelled, which reloads the list from whatever
    ''' path is already in the box.
    ''' </summary>
    Private Sub selectMemberFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim OpenFileDialog1 As New System.Windows.Forms.OpenFileDialog()
        OpenFileDialog1.InitialDirectory = "c:\"
        OpenFileDialog1.Filter = "txt files (*.txt)|*.txt"
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            MemberFilePath.Text = OpenFileDialog1.FileName
        End If

        buildMemberList()
    End Sub

    ''' <summary>
    ''' Rebuilds the list when the user types or edits a path by hand and moves focus away.
    ''' </summary>
    Private Sub MemberFilePath_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MemberFilePath.Leave
        buildMemberList()
    End Sub

    ''' <summary>
    ''' Clears the list first, so each call replaces the items. A missing file with a non-empty path
    ''' shows a warning and leaves the list empty; an empty path leaves it empty without a message.
    ''' </summary>
    Private Sub buildMemberList()
        MemberList.Items.Clear()
        If System.IO.File.Exists(MemberFilePath.Text) Then
            Dim objReader As New System.IO.StreamReader(MemberFilePath.Text)
            Dim lineString As String = ""

            Do While objReader.Peek() <> -1
                lineString = objReader.ReadLine()
                MemberList.Items.Add(lineString)
            Loop
            objReader.Close()
        ElseIf MemberFilePath.Text <> "" Then
            MsgBox("The member file does not exist, please select a new file or repair the file specified.", _
                               MsgBoxStyle.OkOnly, "Member File Error")
        End If
    End Sub
    
End Class
