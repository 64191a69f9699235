Public Class frmRandom

    Dim firstRun As Boolean = True

    Private Sub frmRandom_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Randomize()

    End Sub

    Private Sub GoTestRnd_Click(sender As Object, e As EventArgs) Handles GoTestRnd.Click

        ' The labels of the last run are disposed, as Clear alone would leave their handles open.
        For Each oldLabel As Control In New ArrayList(FlowLayoutPanel1.Controls) : oldLabel.Dispose() : Next
        FlowLayoutPanel1.Controls.Clear()
        Randomize()

        GoTestRnd.Text = "Wait..."
        ' Repaint now so "Wait..." shows before the draw loop holds the UI thread.
        Refresh()

        Dim maxEntries As Integer = Convert.ToInt32(entries.Value) 'get number of entries to use
        Dim maxIterations As Integer = Convert.ToInt32(iterations.Value) 'get number of iterations.
        Dim entryCounts() As Integer = New Integer(maxEntries - 1) {}  'set array to number of entries

        'Only show the random results of the last run.

        If maxEntries > 0 Then

            For ct = 1 To maxIterations

                ' Rnd returns at least 0 and below 1, so the index stays within 0 to maxEntries -
                ' 1; with 100 entries, 0.999 gives 99.9, floored to 99.
                entryCounts(Int(maxEntries * Rnd())) += 1 'increment by one

            Next

        End If

        For k = 0 To maxEntries - 1

            Dim MyLabel As New Label
            MyLabel.Name = "rstLable" & k 'get the value and place within a label
            MyLabel.Text = "Entry " & (k + 1) & " = " & entryCounts(k)
            MyLabel.Width = 150
            FlowLayoutPanel1.Controls.Add(MyLabel) 'place each label into the layout panel

        Next

        GoTestRnd.Text = "Go"
        Refresh()

        Show()
        BringToFront()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dispose()
    End Sub
End Class
