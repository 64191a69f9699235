Option Strict Off

Public Class frmRaffleSettings

    Dim passedValidation As Boolean = True
    Dim errMsg As String = ""
    Dim errMsgType As String = ""

    Private Sub CancelTextList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelTextList.Click
        ' Closes without saving anything.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A row with all four cells blank is no sequence, so clearing a row takes it out.
    ''' </summary>
    Private Function isSequence(ByVal seq As DataGridViewRow) As Boolean
        Return Not seq.IsNewRow AndAlso Trim(seq.Cells(0).Value & seq.Cells(1).Value & seq.Cells(2).Value & seq.Cells(3).Value) <> ""
    End Function

    ''' <summary>
    ''' Builds the tickets of the sequences in the grid the way RunRaffle_Click does. A sequence
    ''' whose numbers are not whole numbers, or whose first number is above its last, adds nothing
    ''' and fails validation.
    ''' </summary>
    Private Function buildTicketList() As List(Of String)
        Dim tickets As New List(Of String)
        Dim firstNumber As Integer
        Dim lastNumber As Integer
        For Each seq As DataGridViewRow In TicketSeqGrid.Rows
            If isSequence(seq) Then
                If Not Integer.TryParse(CStr(seq.Cells(2).Value), firstNumber) Or Not Integer.TryParse(CStr(seq.Cells(3).Value), lastNumber) Then
                    errMsg = "The first and last numbers of each ticket sequence must be whole numbers. Please check your ticket sequences."
                    errMsgType = "Ticket Sequence Error"
                    passedValidation = False
                ElseIf firstNumber > lastNumber Then
                    errMsg = "The first number of a ticket sequence can not be greater than its last number. Please check your ticket sequences."
                    errMsgType = "Ticket Sequence Error"
                    passedValidation = False
                Else
                    Dim prefix As String = Trim(CStr(seq.Cells(0).Value))
                    Dim part As String = Trim(CStr(seq.Cells(1).Value))
                    prefix = IIf(prefix = "", "", prefix & " ")
                    part = IIf(part = "", "", part & ":")
                    For s = firstNumber To lastNumber
                        tickets.Add(prefix + part + s.ToString)
                    Next
                End If
            End If
        Next
        Return tickets
    End Function

    Private Sub showTicketTotal(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TicketSeqGrid.CellValueChanged, TicketSeqGrid.RowsRemoved
        TicketTotal.Text = buildTicketList().Count.ToString()
    End Sub

    Private Sub SaveTextList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveTextList.Click
        Dim tickets As New List(Of String)
        Dim ticketsCC As New List(Of String)
        passedValidation = True
        frmProgress.Show()
        frmProgress.Button1.Enabled = False
        frmProgress.Button1.Text = "Validating"
        frmProgress.Button1.Enabled = True

        tickets = buildTicketList()

        ticketsCC.AddRange(tickets.Distinct())
        If passedValidation = True And ticketsCC.Count() < tickets.Count() Then
            errMsg = "You have duplicate tickets defined. Please check your ticket sequences to ensure each ticket is unique"
            errMsgType = "Duplicate Ticket Error"
            passedValidation = False
        End If

        ' Fewer than two tickets only warns. The settings are still saved, but the draw stays
        ' blocked.
        If passedValidation = True And tickets.Count() < 2 Then
            MsgBox("You have less than 2 tickets in your ticket sequences, your settings will be saved but at least 2 tickets are required before a raffle draw can be run.", MsgBoxStyle.OkOnly, "Not enough Tickets")
        End If

        If passedValidation = True Then
            frmProgress.Button1.Enabled = False
            frmProgress.Button1.Text = "Saving"
            frmProgress.Button1.Enabled = True

            ' Indexes 0 to 13 must stay in the same order as the reads in the Load handler.
            My.Settings.raffleSettings.Clear()
            My.Settings.raffleSettings.Insert(0, CheckBox1.Checked.ToString())
            My.Settings.raffleSettings.Insert(1, CheckBox2.Checked.ToString())
            My.Settings.raffleSettings.Insert(2, NumericUpDown3.Value.ToString())
            My.Settings.raffleSettings.Insert(3, CheckBox3.Checked.ToString())
            My.Settings.raffleSettings.Insert(4, CheckBox4.Checked.ToString())
            My.Settings.raffleSettings.Insert(5, CheckBox5.Checked.ToString())
            My.Settings.raffleSettings.Insert(6, NumericUpDown1.Value.ToString())
            My.Settings.raffleSettings.Insert(7, CheckBox6.Checked.ToString())
            My.Settings.raffleSettings.Insert(8, NumericUpDown2.Value.ToString())
            My.Settings.raffleSettings.Insert(9, CheckBox7.Checked.ToString())
            My.Settings.raffleSettings.Insert(10, NumericUpDown4.Value.ToString())
            My.Settings.raffleSettings.Insert(11, CheckBox10.Checked.ToString())
            My.Settings.raffleSettings.Insert(12, CheckBox8.Checked.ToString())
            My.Settings.raffleSettings.Insert(13, CheckBox9.Checked.ToString())

            ' Index 0 holds the number of sequences, then four entries a sequence.
            My.Settings.raffleTicketSeqs.Clear()
            My.Settings.raffleTicketSeqs.Add("0")
            For Each seq As DataGridViewRow In TicketSeqGrid.Rows
                If isSequence(seq) Then
                    For c = 0 To 3
                        My.Settings.raffleTicketSeqs.Add(Trim(CStr(seq.Cells(c).Value)))
                    Next
                End If
            Next
            My.Settings.raffleTicketSeqs(0) = ((My.Settings.raffleTicketSeqs.Count - 1) \ 4).ToString()
            My.Settings.raffleTickets = tickets.Count()

            My.Settings.raffleReady(2) = IIf(tickets.Count() >= 2, "GoodToGo", "No")
            My.Settings.Save()
        End If
        frmProgress.Dispose()

        ' On failure the window stays open so the sequences can be corrected.
        If passedValidation = True Then
            Me.Dispose()
        Else
            MsgBox(errMsg, MsgBoxStyle.OkOnly, errMsgType)
        End If
    End Sub

    Private Sub frmRaffleSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failed conversion or missing index is skipped and the control keeps its designer
        ' default.
        On Error Resume Next
        ' "Empty" at index 0 means no settings have been saved yet, so the designer defaults stay.
        If My.Settings.raffleSettings.Item(0) <> "Empty" Then
            CheckBox1.Checked = CBool(My.Settings.raffleSettings.Item(0))
            CheckBox2.Checked = CBool(My.Settings.raffleSettings.Item(1))
            NumericUpDown3.Value = Convert.ToInt32(My.Settings.raffleSettings.Item(2))
            CheckBox3.Checked = CBool(My.Settings.raffleSettings.Item(3))
            CheckBox4.Checked = CBool(My.Settings.raffleSettings.Item(4))
            CheckBox5.Checked = CBool(My.Settings.raffleSettings.Item(5))
            NumericUpDown1.Value = Convert.ToInt32(My.Settings.raffleSettings.Item(6))
            CheckBox6.Checked = CBool(My.Settings.raffleSettings.Item(7))
            NumericUpDown2.Value = Convert.ToInt32(My.Settings.raffleSettings.Item(8))
            CheckBox7.Checked = CBool(My.Settings.raffleSettings.Item(9))
            NumericUpDown4.Value = Convert.ToInt32(My.Settings.raffleSettings.Item(10))
            CheckBox10.Checked = CBool(My.Settings.raffleSettings.Item(11))
            CheckBox8.Checked = CBool(My.Settings.raffleSettings.Item(12))
            CheckBox9.Checked = CBool(My.Settings.raffleSettings.Item(13))
        End If
        For i = 1 To My.Settings.raffleTicketSeqs.Count - 1 Step 4
            TicketSeqGrid.Rows.Add(My.Settings.raffleTicketSeqs(i), My.Settings.raffleTicketSeqs(i + 1), My.Settings.raffleTicketSeqs(i + 2), My.Settings.raffleTicketSeqs(i + 3))
        Next
        TicketTotal.Text = buildTicketList().Count.ToString()
    End Sub

End Class
