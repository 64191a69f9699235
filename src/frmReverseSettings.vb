Public Class frmReverseSettings

    Dim passedValidation As Boolean = True
    Dim errMsg As String = ""
    Dim errMsgType As String = ""

    Private Sub CancelTextList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelTextList.Click
        Me.Dispose()
    End Sub

    Private Sub SaveTextList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveTextList.Click
        Dim tickets As New List(Of String)
        Dim xtra As New List(Of String)
        Dim startseq, endseq, drawNo As Integer
        passedValidation = True
        frmProgress.Show()
        frmProgress.Button1.Text = "Validating"

        ' The tickets are built as RunReverseRaffle builds them, so duplicates and the total are
        ' those of the draw.
        If RadioButton1.Checked Then
            For Each r As DataGridViewRow In TicketSeqGrid.Rows
                If Not r.IsNewRow Then
                    If Not Integer.TryParse(r.Cells(2).Value & "", startseq) Or Not Integer.TryParse(r.Cells(3).Value & "", endseq) OrElse startseq > endseq Then
                        errMsg = "Each ticket sequence needs a whole first and last number, and the first number can not be greater than the last number."
                        errMsgType = "Ticket Sequence Error"
                        passedValidation = False
                    Else
                        For m As Integer = startseq To endseq
                            tickets.Add(IIf(r.Cells(0).Value & "" = "", "", r.Cells(0).Value & " ") & IIf(r.Cells(1).Value & "" = "", "", r.Cells(1).Value & ":") & m)
                        Next
                    End If
                End If
            Next
        ElseIf System.IO.File.Exists(MemberFilePath.Text) Then
            For Each line As String In System.IO.File.ReadAllLines(MemberFilePath.Text)
                If line <> "" Then tickets.Add(line.ToUpper)
            Next
        End If

        If tickets.Distinct().Count() < tickets.Count() Then
            errMsg = "You have duplicate tickets defined. Please check your ticket sequences or member file to ensure each ticket is unique"
            errMsgType = "Duplicate Ticket Error"
            passedValidation = False
        End If

        ' Draw numbers are entered as "10, 20"; up to 20 of them fill reverseXtraWin(1..20).
        For Each s As String In XtraWins.Text.Split(","c)
            If s.Trim() <> "" Then
                If Not Integer.TryParse(s.Trim(), drawNo) OrElse drawNo < 0 Then
                    errMsg = "Intermediate prize draw numbers must be whole numbers separated by commas."
                    errMsgType = "Intermediate Prize Error"
                    passedValidation = False
                End If
                xtra.Add(drawNo.ToString())
            End If
        Next
        If xtra.Count > 20 Then
            errMsg = "You can not have more than 20 intermediate prizes."
            errMsgType = "Intermediate Prize Error"
            passedValidation = False
        End If

        If passedValidation = True And tickets.Count() < 2 Then
            MsgBox("You have less than 2 tickets in your draw, your settings will be saved but the draw will not be permitted to run until you have at least 2 tickets.", MsgBoxStyle.OkOnly, "Not enough Tickets")
        End If

        My.Settings.reverseReady(2) = "No"
        If passedValidation = True Then
            frmProgress.Button1.Text = "Saving"
            ' Indexes 0 to 17 are read by RunReverseRaffle_Click, the big boards and
            ' frmAutoSchedule; 8 and 11 are not used by a reverse draw.
            My.Settings.reverseSettings.Clear()
            My.Settings.reverseSettings.Add(RadioButton1.Checked.ToString())
            My.Settings.reverseSettings.Add(CheckBox1.Checked.ToString())
            My.Settings.reverseSettings.Add(CheckBox2.Checked.ToString())
            My.Settings.reverseSettings.Add(NumericUpDown3.Value.ToString())
            My.Settings.reverseSettings.Add(CheckBox3.Checked.ToString())
            My.Settings.reverseSettings.Add(CheckBox4.Checked.ToString())
            My.Settings.reverseSettings.Add(NumericUpDown1.Value.ToString())
            My.Settings.reverseSettings.Add(ComboBox1.Text)
            My.Settings.reverseSettings.Add("False")
            My.Settings.reverseSettings.Add(CheckBox6.Checked.ToString())
            My.Settings.reverseSettings.Add(NumericUpDown2.Value.ToString())
            My.Settings.reverseSettings.Add("False")
            My.Settings.reverseSettings.Add(CheckBox7.Checked.ToString())
            My.Settings.reverseSettings.Add(NumericUpDown4.Value.ToString())
            My.Settings.reverseSettings.Add(CheckBox10.Checked.ToString())
            My.Settings.reverseSettings.Add(CheckBox8.Checked.ToString())
            My.Settings.reverseSettings.Add(CheckBox9.Checked.ToString())
            My.Settings.reverseSettings.Add(MemberFilePath.Text)

            ' Index 0 is a header; each sequence is prefix, second part, first and last number.
            My.Settings.reverseTicketSeqs.Clear()
            My.Settings.reverseTicketSeqs.Add("Sequences")
            For Each r As DataGridViewRow In TicketSeqGrid.Rows
                If Not r.IsNewRow Then
                    For c As Integer = 0 To 3
                        My.Settings.reverseTicketSeqs.Add(r.Cells(c).Value & "")
                    Next
                End If
            Next
            My.Settings.reverseTickets = tickets.Count()

            ' Index 0 is a header, then 20 draw numbers where "0" means none.
            My.Settings.reverseXtraWin.Clear()
            My.Settings.reverseXtraWin.Add("0")
            For n As Integer = 0 To 19
                My.Settings.reverseXtraWin.Add(If(n < xtra.Count, xtra(n), "0"))
            Next

            If tickets.Count() >= 2 Then
                My.Settings.reverseReady(2) = "GoodToGo"
            End If
            My.Settings.Save()
        End If
        frmProgress.Dispose()

        ' On failure the window stays open so the tickets can be corrected.
        If passedValidation = True Then
            Me.Dispose()
        Else
            MsgBox(errMsg, MsgBoxStyle.OkOnly, errMsgType)
        End If
    End Sub

    Private Sub frmReverseSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failed conversion or missing index is skipped and the control keeps its designer
        ' default, as in frmMembersSettings.
        On Error Resume Next
        ComboBox1.SelectedIndex = 0
        RadioButton2.Checked = (My.Settings.reverseSettings.Item(0) <> "True")
        CheckBox1.Checked = CBool(My.Settings.reverseSettings.Item(1))
        CheckBox2.Checked = CBool(My.Settings.reverseSettings.Item(2))
        NumericUpDown3.Value = Convert.ToInt32(My.Settings.reverseSettings.Item(3))
        CheckBox3.Checked = CBool(My.Settings.reverseSettings.Item(4))
        CheckBox4.Checked = CBool(My.Settings.reverseSettings.Item(5))
        NumericUpDown1.Value = Convert.ToInt32(My.Settings.reverseSettings.Item(6))
        ComboBox1.SelectedItem = My.Settings.reverseSettings.Item(7)
        CheckBox6.Checked = CBool(My.Settings.reverseSettings.Item(9))
        NumericUpDown2.Value = Convert.ToInt32(My.Settings.reverseSettings.Item(10))
        CheckBox7.Checked = CBool(My.Settings.reverseSettings.Item(12))
        NumericUpDown4.Value = Convert.ToInt32(My.Settings.reverseSettings.Item(13))
        CheckBox10.Checked = CBool(My.Settings.reverseSettings.Item(14))
        CheckBox8.Checked = CBool(My.Settings.reverseSettings.Item(15))
        CheckBox9.Checked = CBool(My.Settings.reverseSettings.Item(16))
        MemberFilePath.Text = My.Settings.reverseSettings.Item(17)
        For n As Integer = 1 To My.Settings.reverseTicketSeqs.Count - 4 Step 4
            TicketSeqGrid.Rows.Add(My.Settings.reverseTicketSeqs(n), My.Settings.reverseTicketSeqs(n + 1), My.Settings.reverseTicketSeqs(n + 2), My.Settings.reverseTicketSeqs(n + 3))
        Next
        For n As Integer = 1 To My.Settings.reverseXtraWin.Count - 1
            If My.Settings.reverseXtraWin(n) <> "0" Then
                XtraWins.Text &= IIf(XtraWins.Text = "", "", ", ") & My.Settings.reverseXtraWin(n)
            End If
        Next
    End Sub

    Private Sub selectMemberFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim OpenFileDialog1 As New System.Windows.Forms.OpenFileDialog()
        OpenFileDialog1.Filter = "txt files (*.txt)|*.txt"
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            MemberFilePath.Text = OpenFileDialog1.FileName
            RadioButton2.Checked = True
        End If
    End Sub

End Class
