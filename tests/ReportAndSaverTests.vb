''' <summary>
''' Tests that the draw-reports dialog lists saved reports newest first and shows the chosen one's
''' lines, and that the screen saver opens from its menu item and closes on a key. Each test arms a
''' one-shot timer before clicking a menu item. The timer's Tick runs while that click is still in
''' progress, so it inspects the form the click opened and then closes it, letting the click return
''' before the assertions run.
''' </summary>
Public Class ReportAndSaverTests

    <Fact>
    Public Sub DrawReportsListsNewestFirstAndShowsTheChosenReport()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         Dim keep = UiThread.Main.appstorage
                         ' Storage is redirected to a temporary folder so the test never reads or
                         ' writes the real reports; the Finally block restores it.
                         UiThread.Main.appstorage = Path.Combine(Path.GetTempPath(), "report-test")
                         Dim folder = Path.Combine(UiThread.Main.appstorage, "Club Raffle", "Reports")
                         ' Clearing the folder keeps reports from earlier runs out of the listed
                         ' items.
                         If Directory.Exists(folder) Then Directory.Delete(folder, True)
                         Directory.CreateDirectory(folder)
                         ' The older report's name sorts after the newer one's, as day names do.
                         File.WriteAllLines(Path.Combine(folder, "Mem Tuesday.rpt"), {"Draw Type: Members"})
                         ' Backdating Mem Tuesday by a day makes Raf Monday the newer file, which
                         ' the assertion expects first.
                         File.SetLastWriteTime(Path.Combine(folder, "Mem Tuesday.rpt"), Now.AddDays(-1))
                         File.WriteAllLines(Path.Combine(folder, "Raf Monday.rpt"), {"Draw Type: Raffle", "Winner of Prize 1 won by A 7"})
                         Dim listed As New List(Of String), shown As String() = {}
                         ' Stopping the timer first in Tick makes it fire only once, about 300 ms
                         ' after the menu click starts.
                         Dim act As New Timer With {.Interval = 300, .Enabled = True}
                         AddHandler act.Tick, Sub()
                                                  act.Stop()
                                                  Dim dialog = ClubRaffle.My.MyProject.Forms.frmReport
                                                  listed.AddRange(dialog.ListBox1.Items.Cast(Of String))
                                                  ' Choosing the first, newest entry should load that
                                                  ' file's lines into TextBox1.
                                                  dialog.ListBox1.SelectedIndex = 0
                                                  shown = dialog.TextBox1.Lines
                                                  ' Clicking Button1 closes the dialog so the menu
                                                  ' click below can return.
                                                  dialog.Button1.PerformClick()
                                              End Sub
                         Try
                             UiThread.Main.DrawReportsToolStripMenuItem.PerformClick()
                         Finally
                             UiThread.Main.appstorage = keep
                         End Try
                         Assert.Equal({"Raf Monday.rpt", "Mem Tuesday.rpt"}, listed)
                         ' Only the two written lines are compared, so any further lines in the
                         ' text box do not fail the test.
                         Assert.Equal({"Draw Type: Raffle", "Winner of Prize 1 won by A 7"}, shown.Take(2))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScreenSaverClosesOnAKey()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         Dim saver As Form = Nothing, wasShown, closedByKey As Boolean
                         Dim act As New Timer With {.Interval = 300, .Enabled = True}
                         AddHandler act.Tick, Sub()
                                                  act.Stop()
                                                  saver = ClubRaffle.My.MyProject.Forms.frmScreenSaver
                                                  wasShown = saver.Visible
                                                  ' OnKeyDown is protected, so it is called through
                                                  ' reflection to raise a key press on the form.
                                                  GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(saver, {New KeyEventArgs(Keys.A)})
                                                  closedByKey = saver.IsDisposed
                                                  ' Disposing here when the key did not close the form
                                                  ' still lets the menu click return.
                                                  If Not closedByKey Then saver.Dispose()
                                              End Sub
                         UiThread.Main.ActivateNowToolStripMenuItem.PerformClick()
                         Assert.True(wasShown)
                         Assert.True(closedByKey)
                     End Sub)
    End Sub

End Class
