''' <summary>
''' Plays Form1 as a player would, through its own buttons. Each form runs on a UI thread of its
''' own, and every message box it shows is closed as it opens, with its text kept.
''' </summary>
Public Class Form1Tests

    Private Shared Function Play(act As Action(Of Form)) As List(Of String)
        Dim said As New List(Of String)
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Dim f As New Form1
                ' Windows.Forms.Timer ticks run on this thread's message loop, so they still fire
                ' while a box opened by PerformClick runs its own modal loop; that is what lets
                ' act carry on past each box instead of waiting for someone to close it.
                Dim closer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler closer.Tick,
                    Sub()
                        ' Every open form other than f is taken to be a message box, and its text
                        ' is read from the non-public msgbox_text field. ToList takes a snapshot
                        ' first, because Close changes OpenForms while the loop is running.
                        For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(o) o IsNot f).ToList()
                            said.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                            box.Close()
                        Next
                    End Sub
                closer.Start()
                Try
                    f.Show()
                    act(f)
                Catch ex As Exception
                    failure = ex
                Finally
                    ' The timer is disposed before f closes, so no tick can fire while the form is
                    ' being torn down. DoEvents then handles the close messages before the thread
                    ' ends.
                    closer.Dispose()
                    f.Close()
                    Application.DoEvents()
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ' A box that never closes, or an act that never returns, fails the test after 60 seconds
        ' instead of hanging the run.
        Assert.True(ui.Join(60000), "the form stopped answering")
        ' The failure is rethrown here on the test thread, with the stack trace it had on the UI
        ' thread. Because said was filled only on the UI thread and is read only after Join, the
        ' two threads never touch it at the same time.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Return said
    End Function

    Private Shared Sub Click(f As Form, button As String)
        ' Controls(name) finds only controls whose parent is the form itself. A name that is
        ' missing, or that belongs to a control that is not a Button, makes the cast or the call
        ' throw.
        CType(f.Controls(button), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Starts a round and guesses as a player would, halving the range that each miss shows, until
    ''' the right guess. Each miss must move exactly the bound on its side of the secret.
    ''' </summary>
    Private Shared Sub Win(f As Form)
        Click(f, "Button1")
        ' The range runs from 1 to 100 inclusive, so a binary search needs at most seven guesses.
        Dim lowest = 1, highest = 100
        Dim above As New List(Of Integer), below As New List(Of Integer)
        Do
            Assert.True(lowest <= highest, "no secret from 1 to 100 is left")
            ' Worked example: with a secret of 30, the first guess is (1 + 100) \ 2 = 50. Label4
            ' then shows 50, so highest becomes 49 and the next guess is 25.
            Dim guess = (lowest + highest) \ 2
            ' Both bounds are recorded before the guess, so the code can check that the bound on
            ' the other side does not move.
            Dim lower = f.Controls("Label1").Text, upper = f.Controls("Label4").Text
            f.Controls("TextBox1").Text = guess
            Click(f, "Button2")
            ' A visible Button3 marks the right guess. Every earlier miss must then lie on the
            ' correct side of it.
            If f.Controls("Button3").Visible Then
                Assert.All(above, Sub(g) Assert.True(g > guess))
                Assert.All(below, Sub(g) Assert.True(g < guess))
                Return
            ElseIf f.Controls("Label4").Text = guess.ToString() Then
                Assert.Equal(lower, f.Controls("Label1").Text)
                above.Add(guess)
                highest = guess - 1
            Else
                ' Otherwise the guess was too low. Label1 must now show the guess, and Label4 must
                ' be unchanged.
                Assert.Equal(guess.ToString(), f.Controls("Label1").Text)
                Assert.Equal(upper, f.Controls("Label4").Text)
                below.Add(guess)
                lowest = guess + 1
            End If
        Loop
    End Sub

    <Fact>
    Public Sub StartOpensForm1WithOnlyTheStartButtonOffered()
        ' The assembly's own entry point runs with no arguments on a separate STA thread, so the
        ' test covers whatever the program sets up before the form appears.
        Dim program As New Thread(Sub() GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}))
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Dim f As Form = Nothing
        ' The loop polls up to 400 times, 50 ms apart, giving the form about 20 seconds to appear
        ' and create its handle.
        For i = 1 To 400
            f = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
            If f IsNot Nothing AndAlso f.IsHandleCreated Then Exit For
            Thread.Sleep(50)
        Next
        Assert.NotNull(f)
        ' The form belongs to the program's thread, so its controls are read through Invoke. The
        ' visibility and text values are joined into one string and compared after the program has
        ' ended.
        Dim shown = CStr(f.Invoke(Function() String.Join("|",
            {"Button1", "Button2", "Button3", "PictureBox1"}.Select(Function(c) f.Controls(c).Visible.ToString()).Concat(
            {"Label1", "Label4", "Label7", "Label8"}.Select(Function(c) f.Controls(c).Text)))))
        f.Invoke(Sub() f.Close())
        Assert.True(program.Join(10000), "the program did not end with its form")
        Application.DoEvents()
        Assert.Equal("True|False|False|False|1|100||", shown)
    End Sub

    <Fact>
    Public Sub StartingARoundOffersTheCheckButton()
        Play(Sub(f)
                 Click(f, "Button1")
                 Assert.True(f.Controls("Button2").Visible)
                 Assert.False(f.Controls("Button1").Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub AGuessThatIsNoNumberIsRefusedAndTheBoundsStay()
        Dim said = Play(Sub(f)
                            Click(f, "Button1")
                            ' Both an empty box and a non-numeric entry are tried, and each one
                            ' must produce its own message box.
                            For Each typed In {"", "abc"}
                                f.Controls("TextBox1").Text = typed
                                Click(f, "Button2")
                            Next
                            Assert.Equal("1", f.Controls("Label1").Text)
                            Assert.Equal("100", f.Controls("Label4").Text)
                        End Sub)
        Assert.Equal({"想打啊!仲吾輸入數字!", "想打啊!仲吾輸入數字!"}, said)
    End Sub

    <Fact>
    Public Sub MissesNarrowTheRangeAndTheRightGuessShakesTheWindowBackToWhereItWas()
        ' moves counts LocationChanged events. The shake must move the window at least once and
        ' still leave it exactly where it started.
        Dim before, after As Point, moves = 0
        Dim said = Play(Sub(f)
                            before = f.Location
                            AddHandler f.LocationChanged, Sub() moves += 1
                            Win(f)
                            after = f.Location
                            Assert.False(f.Controls("Button2").Visible)
                        End Sub)
        Assert.NotEqual(0, moves)
        Assert.Equal(before, after)
        Assert.Equal({"再玩一次吧!"}, said)
    End Sub

    <Fact>
    Public Sub EveryClipTheGuessCheckReadsIsAWaveStream()
        Dim clips As New Resources.ResourceManager("WindowsApplication1.Resources", GetType(Form1).Assembly)
        ' The clip names are _1 through _100, plus e and o.
        For Each clip In Enumerable.Range(1, 100).Select(Function(n) "_" & n).Concat({"e", "o"})
            ' In VB, head(3) declares four bytes, with indexes 0 to 3.
            Dim head(3) As Byte
            clips.GetStream(clip).Read(head, 0, 4)
            ' Every WAVE file begins with the four ASCII bytes RIFF.
            Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(head))
        Next
    End Sub

    <Fact>
    Public Sub PlayAgainClearsTheBoxAndResetsTheRange()
        Play(Sub(f)
                 Win(f)
                 Click(f, "Button3")
                 Assert.Equal("", f.Controls("TextBox1").Text)
                 Assert.Equal("1", f.Controls("Label1").Text)
                 Assert.Equal("100", f.Controls("Label4").Text)
                 Assert.True(f.Controls("Button1").Visible)
                 Assert.False(f.Controls("Button3").Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub PeekingOnlyScolds()
        Dim said = Play(Sub(f)
                            Click(f, "Button1")
                            Click(f, "Button4")
                            Assert.Equal("1", f.Controls("Label1").Text)
                            Assert.Equal("100", f.Controls("Label4").Text)
                            Assert.True(f.Controls("Button2").Visible)
                        End Sub)
        Assert.Equal({"作敝是不對的!慢慢估吧!"}, said)
    End Sub

    <Fact>
    Public Sub LeavingWarnsAndCountsDownOnEachTick()
        Play(Sub(f)
                 Click(f, "Button5")
                 Assert.Equal("警告!!自爆程序以啟動!!", f.Controls("Label7").Text)
                 Assert.Equal("10", f.Controls("Label8").Text)
                 Assert.False(f.Controls("PictureBox1").Visible)
                 For Each shown In {"9", "8"}
                     ' The countdown advances on the form's timer, which needs this thread's
                     ' message loop. So the test pumps messages with DoEvents and allows up to
                     ' five seconds for each step.
                     Dim until = Now.AddSeconds(5)
                     Do While f.Controls("Label8").Text <> shown AndAlso Now < until
                         Application.DoEvents()
                         Thread.Sleep(10)
                     Loop
                     Assert.Equal(shown, f.Controls("Label8").Text)
                 Next
                 Assert.True(f.Controls("PictureBox1").Visible)
             End Sub)
    End Sub

    Private Shared Function Xdotool(args As String) As String
        ' Standard output is read asynchronously before waiting for the process, so a full pipe
        ' cannot stop xdotool from exiting.
        Dim run = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output = run.StandardOutput.ReadToEndAsync()
        Assert.True(run.WaitForExit(20000), "xdotool " & args)
        Return output.Result
    End Function

    <Fact>
    Public Sub LeavingEndsTheProgramWhenTheCountdownReachesZero()
        ' The built program runs under mono as a separate process. This lets its exit be watched
        ' without ending the test host.
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe") & """") With {.UseShellExecute = False, .RedirectStandardError = True})
        Try
            ' --sync waits until a visible window whose title is exactly Form1 exists, and the
            ' first id in the output is used.
            Dim window = Xdotool("search --sync --onlyvisible --name ^Form1$").Split()(0)
            ' getwindowgeometry --shell prints KEY=VALUE lines, which are split into a dictionary
            ' of integers.
            Dim size = Xdotool("getwindowgeometry --shell " & window).Split().Where(Function(l) l.Contains("=")).ToDictionary(Function(l) l.Split("="c)(0), Function(l) CInt(l.Split("="c)(1)))
            ' The middle of 離開遊戲 (Button5) in the designer's 359 x 365 client area, scaled to the
            ' window as Mono lays it out with the fonts it has.
            Xdotool(String.Format("mousemove --window {0} {1} {2} click 1", window, size("WIDTH") * 309 \ 359, size("HEIGHT") * 320 \ 365))
            Assert.True(program.WaitForExit(15000), "the program did not end")
            ' A nonzero exit code fails the test and shows whatever the program wrote to standard
            ' error.
            Assert.True(program.ExitCode = 0, program.StandardError.ReadToEnd())
        Finally
            ' Kill runs only if the program is still running after an assertion has failed.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub
End Class
