Imports System.Threading

''' <summary>
''' Runs each test body on one long-lived STA thread, the way the program runs on its own UI
''' thread, so default form instances and timers stay on the thread that made them. Message boxes
''' that the program opens are recorded and answered with Answer.
''' </summary>
Friend Module UiThread

    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)
    Private uiThread As Thread
    Private WithEvents boxCloser As System.Windows.Forms.Timer
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private ReadOnly idleHandler As Reflection.MethodInfo = GetType(ClubRaffle.My.MyApplication).GetMethod("EnableFormsAfterDialog", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    Public ReadOnly Property Main As ClubRaffle.ClubRaffleMain
        Get
            Return ClubRaffle.My.MyProject.Forms.ClubRaffleMain
        End Get
    End Property

    Public ReadOnly Property Settings As ClubRaffle.My.MySettings
        Get
            Return ClubRaffle.My.MySettings.Default
        End Get
    End Property

    Public Sub Run(body As Action)
        If uiThread Is Nothing Then
            uiThread = New Thread(Sub()
                                      For Each item In work.GetConsumingEnumerable()
                                          item()
                                      Next
                                  End Sub)
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.IsBackground = True
            uiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        work.Add(Sub()
                     Try
                         If boxCloser Is Nothing Then boxCloser = New System.Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                         Messages.Clear()
                         Answer = DialogResult.OK
                         body()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        done.WaitOne()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Shows the main form as the program does and waits for the splash timer to open the draw
    ''' area, or for an earlier test's draw to finish and reset. A Golf folder beside Halloween and
    ''' Rainbow gives the theme menus a folder to list. The menu is shown, as a user brings it back
    ''' after a draw, so that its items are repainted from the settings.
    ''' </summary>
    Public Sub StartProgram()
        Directory.CreateDirectory(Path.Combine(ClubRaffle.My.MyProject.Application.Info.DirectoryPath, "Themes", "Golf"))
        If Not Main.Visible Then Main.Show()
        WaitFor(Function() Main.MainMenu.Enabled AndAlso Not Main.RaffleActive AndAlso Not Main.ResetAnnimation.Enabled, 30000)
        Main.MainMenu.Visible = True
        Pump(100)
    End Sub

    ''' <summary>
    ''' Lets timers and events run until the condition holds; False if it never did. DoEvents
    ''' raises no Application.Idle, so the program's idle handler is called here in its place.
    ''' </summary>
    Public Function WaitFor(condition As Func(Of Boolean), milliseconds As Integer) As Boolean
        Dim clock = Diagnostics.Stopwatch.StartNew()
        Do Until condition()
            If clock.ElapsedMilliseconds > milliseconds Then Return False
            Application.DoEvents()
            idleHandler.Invoke(ClubRaffle.My.MyProject.Application, {Nothing, EventArgs.Empty})
            Thread.Sleep(10)
        Loop
        Return True
    End Function

    Public Sub Pump(milliseconds As Integer)
        WaitFor(Function() False, milliseconds)
    End Sub

    Private Sub boxCloser_Tick(sender As Object, e As EventArgs) Handles boxCloser.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If box.GetType().Name = "MessageBoxForm" Then
                Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(If(text Is Nothing, box.Text, CStr(text.GetValue(box))))
                box.DialogResult = Answer
            End If
        Next
    End Sub

End Module
