' Form1's jobs, each run as the program joins them: the form shown from a folder that holds a
' FiveTank.acmf written by the test, talking to the modeler's stand-in.
Public Class Form1Tests

    ''' <summary>
    ''' ReadAllLines splits this text at each vbLf, and every "path value" pair sets one Variable;
    ''' tank2 to tank5 inflows start at 0 until the first step feeds them.
    ''' </summary>
    Private Const Model As String = "tank1.flowin.flow 12.5" & vbLf & "tank1.vol 2" & vbLf & "tank2.vol 2" & vbLf &
        "tank3.vol 2" & vbLf & "tank4.vol 2" & vbLf & "tank5.vol 2"

    ''' <summary>
    ''' Each call writes to a new GUID-named folder, so tests never read another test's model file.
    ''' </summary>
    Private Shared Function ShowForm(ByVal modelFile As String) As Form1
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllText(IO.Path.Combine(folder, "FiveTank.acmf"), modelFile)
        ' Set before New Form1 and Show, so the form starts in the folder that holds this model.
        IO.Directory.SetCurrentDirectory(folder)
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    ' Lets the form's events, Timer1 among them, run until the condition holds or the seconds are up.
    Private Shared Function WaitFor(ByVal condition As Func(Of Boolean), ByVal seconds As Double) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until condition() OrElse Date.Now > deadline
            ' DoEvents pumps this thread's messages, which is what lets Timer1 tick while the test
            ' waits.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        ' The condition is checked again, so a condition met just at the deadline still counts.
        Return condition()
    End Function

    <Fact>
    Public Sub StartShowsTheFilesFeedFlow()
        Using form As Form1 = ShowForm(Model)
            ' NumericUpDown.Value is Decimal, hence 12.5D.
            Assert.Equal(12.5D, form.nudFeedFlow.Value)
        End Using
    End Sub

    <Fact>
    Public Sub RunMovesTheVolumesAndPauseHoldsThem()
        Using form As Form1 = ShowForm(Model)
            form.cmdRun.PerformClick()
            Assert.False(form.cmdRun.Enabled Or form.mnuFileRun.Enabled)
            Assert.True(form.cmdPause.Enabled And form.mnuFilePause.Enabled)
            ' Tank1 rises first and the change reaches later tanks one step at a time, shrinking
            ' as it goes, so Text5 leaves "2.00" only after several steps.
            Assert.True(WaitFor(Function() form.Text1.Text <> "" AndAlso form.Text5.Text <> "2.00", 5))

            form.mnuFilePause.PerformClick()
            Assert.True(form.cmdRun.Enabled And form.mnuFileRun.Enabled)
            Assert.False(form.cmdPause.Enabled Or form.mnuFilePause.Enabled)
            ' Gives Timer1 time to show the last values computed before the pause, so held is the
            ' final one.
            WaitFor(Function() False, 1.5)
            Dim held As String = form.Text5.Text
            ' Expects a timeout: about 25 step periods pass with no change.
            Assert.False(WaitFor(Function() form.Text5.Text <> held, 2.5))

            form.mnuFileRun.PerformClick()
            Assert.True(WaitFor(Function() form.Text5.Text <> held, 5))
            form.cmdPause.PerformClick()

            ' A run that the modeler refuses, here because it has quit, is shown and leaves Run enabled.
            Dim acm As AspenCustomModelerLibrary.AspenModelerSimulation =
                GetType(Form1).GetField("ACM", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
            ' Quit disposes the simulation's clock, so the next Run's Timer.Change throws
            ' ObjectDisposedException.
            acm.Application.Quit()
            Dim shown As Integer
            ' PerformClick blocks while the message box is open; this timer ticks inside that
            ' modal loop, counts each other open form and closes it.
            Using closer As New Timer With {.Interval = 200, .Enabled = True}
                AddHandler closer.Tick, Sub()
                                            For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot form).ToList()
                                                shown += 1
                                                box.Close()
                                            Next
                                        End Sub
                form.cmdRun.PerformClick()
            End Using
            Assert.Equal(1, shown)
            Assert.True(form.cmdRun.Enabled And form.mnuFileRun.Enabled)
            Assert.False(form.cmdPause.Enabled Or form.mnuFilePause.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TickShowsTheVolumesWithTwoDecimalsGreenFrom1To15()
        ' Colors show the range is inclusive: 1 and 15 are green, 0.5 and 15.2 red; 7.456 rounds
        ' to "7.46".
        Using form As Form1 = ShowForm("tank1.flowin.flow 10" & vbLf & "tank1.vol 0.5" & vbLf & "tank2.vol 1" & vbLf &
                                       "tank3.vol 15" & vbLf & "tank4.vol 15.2" & vbLf & "tank5.vol 7.456")
            Dim boxes() As TextBox = {form.Text1, form.Text2, form.Text3, form.Text4, form.Text5}
            Assert.True(WaitFor(Function() form.Text5.Text <> "", 3))
            Assert.Equal({"0.50", "1.00", "15.00", "15.20", "7.46"}, boxes.Select(Function(box) box.Text))
            Assert.Equal({Color.Red, Color.Green, Color.Green, Color.Red, Color.Green}, boxes.Select(Function(box) box.ForeColor))
        End Using
    End Sub

    <Fact>
    Public Sub ChangingTheFeedFlowSetsTheModelsFeed()
        Using form As Form1 = ShowForm(Model)
            form.nudFeedFlow.Value = 42D
            Dim acm As AspenCustomModelerLibrary.AspenModelerSimulation =
                GetType(Form1).GetField("ACM", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
            ' 42 is exact as a Double, so equality holds.
            Assert.Equal(42.0, acm.Flowsheet.tank1.flowin.flow.Value)
        End Using
    End Sub

End Class
