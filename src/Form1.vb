''' <summary>
''' One form holds the whole game. The range bounds have no variables of their own. Label1 is the
''' lower bound and Label4 the upper, and their Text is both shown and read back as a number, so
''' anything written to them must stay numeric text.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Keeps the window position from just before the win shake, so the last step can put the form
    ''' back exactly. It is written and read only in the hit branch of Button2_Click. Point is a
    ''' structure, so origin holds its own X and Y, and the moves that follow, which replace
    ''' Me.Location, leave it unchanged.
    ''' </summary>
    Dim origin As Point
    ''' <summary>
    ''' secret is the number to guess, 1 to 100 once Button1 has been clicked, and 0 before that.
    ''' countdown is the exit countdown. It starts at 10, only Timer1 lowers it, and nothing sets it
    ''' back.
    ''' </summary>
    Dim secret As Integer, countdown As Integer = 10

    ''' <summary>
    ''' The game starts with only Button1 offered. Button2 and Button3 stay hidden until a round
    ''' begins or ends. The countdown label, whose designer text is "10", and the warning text stay
    ''' blank until Button5 is clicked.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The picture stays hidden from load onward. Timer1_Tick is the one handler here that
        ' reveals it, so it first appears on the first countdown tick after Button5 is clicked.
        PictureBox1.Visible = False
        Label8.Text = ""
        Label7.Text = ""
        ' Button1_Click is the one handler here that shows this button, so no guess can be checked
        ' until Button1 has been clicked.
        Button2.Visible = False
        ' Button3 is shown only at the end of Button2's hit branch. Hiding it at load keeps the
        ' reset from being offered before any round has been won.
        Button3.Visible = False

    End Sub
    ''' <summary>
    ''' Starts a round. It sets secret and swaps Button1 for Button2, but it leaves Label1 and
    ''' Label4 alone, so the round uses whatever bounds are already there: the designer text at
    ''' first launch, or "1" and "100" once Button3_Click has run. Randomize is called on each
    ''' click, so every round reseeds Rnd from the timer.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Randomize seeds Rnd from the system timer. Without it Rnd gives the same sequence on
        ' every launch, so the first secret would repeat each run.
        Randomize()
        ' Rnd returns a value in [0, 1). Times 100 and truncated by Int gives 0 to 99, and adding
        ' 1 gives 1 to 100. Example: Rnd = 0.4237 gives 42.37, Int gives 42, so secret is 43.
        secret = Int(Rnd() * 100) + 1

        ' The check button appears only after secret is drawn, so a guess is never compared against
        ' the initial 0. Hiding Button1 keeps secret fixed for the rest of the round.
        Button2.Visible = True
        ' While Button1 is hidden, secret can change only if Button1 is clicked again after
        ' Button3_Click shows it, so a round's target holds from the first guess to the hit.
        Button1.Visible = False
    End Sub

    ''' <summary>
    ''' Handles one guess per click along one of three paths. Non-numeric text gets a message and
    ''' changes nothing. A hit plays the shake and the win sound and ends the round. Any other
    ''' number may narrow one bound and then reads out both bounds. Each path runs wholly on the UI
    ''' thread, so the form does not respond until its sleeps, clips and message boxes are done.
    ''' Button2 is visible only from Button1_Click until a hit.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' IsNumeric must run first. The comparisons below turn TextBox1.Text into a number, and
        ' text such as "abc" would throw InvalidCastException there. Because the text is converted
        ' rather than matched as a string, "42.0" counts as a hit when secret is 42.
        If Not IsNumeric(TextBox1.Text) Then
            ' The message box has an empty caption. secret and both bounds are left untouched, so
            ' the player just retypes. An empty box also fails IsNumeric, so clicking with nothing
            ' typed lands here rather than in the conversions below.
            MsgBox("想打啊!仲吾輸入數字!", , "")
        ElseIf secret = TextBox1.Text Then
            ' The position is taken before the first move. Taking it after even one move would
            ' make the restore land off by that move, for example by (40, 20) after the first.
            origin.X = Me.Location.X
            origin.Y = Me.Location.Y
            ' The moves do not cancel out. The first four sum to (-4, -12) and the next three to
            ' (-44, -32), so after the shake the window is put back at origin, where it started.
            Me.Location = New Point(Me.Location.X + 40, Me.Location.Y + 20)
            ' Each Sleep blocks the UI thread. The eight 50 ms pauses freeze the form for about
            ' 400 ms, and the sound played afterwards blocks it further until it ends.
            System.Threading.Thread.Sleep(50)
            ' Trace from a window at (300, 200): the first move put it at (340, 220), and this one
            ' takes it to (320, 240).
            Me.Location = New Point(Me.Location.X - 20, Me.Location.Y + 20)
            System.Threading.Thread.Sleep(50)
            ' Continuing the trace, (320, 240) becomes (280, 180), the largest single jump of the
            ' shake.
            Me.Location = New Point(Me.Location.X - 40, Me.Location.Y - 60)
            System.Threading.Thread.Sleep(50)
            ' This ends the first burst at (296, 188), which is the (-4, -12) net offset from
            ' (300, 200).
            Me.Location = New Point(Me.Location.X + 16, Me.Location.Y + 8)

            ' The two pauses back to back hold the window at (296, 188) for about 100 ms, twice as
            ' long as any other step, which separates the two bursts.
            System.Threading.Thread.Sleep(50)
            System.Threading.Thread.Sleep(50)
            ' The second burst repeats the last three moves of the first without its opening (+40,
            ' +20), so from (296, 188) this gives (276, 208).
            Me.Location = New Point(Me.Location.X - 20, Me.Location.Y + 20)
            System.Threading.Thread.Sleep(50)
            ' From (276, 208) to (236, 148), the highest point of the trace.
            Me.Location = New Point(Me.Location.X - 40, Me.Location.Y - 60)
            System.Threading.Thread.Sleep(50)
            ' From (236, 148) to (252, 156), which is the (-48, -44) total offset from the start
            ' before the restore.
            Me.Location = New Point(Me.Location.X + 16, Me.Location.Y + 8)
            ' This last pause leaves the final offset position on screen for about 50 ms before
            ' the jump back.
            System.Threading.Thread.Sleep(50)
            ' Restoring from origin, rather than undoing the moves one by one, makes the end
            ' position independent of the move list, so changing or adding a move cannot leave the
            ' window displaced. In the trace, (252, 156) goes back to (300, 200).
            Me.Location = origin
            ' Blocks until the sound finishes, so the message box appears only after it.
            My.Computer.Audio.Play(My.Resources.o, AudioPlayMode.WaitToComplete)
            ' MsgBox is modal, so the button changes below happen only after the player closes the
            ' box. Until then Button2 is still visible, but the form takes no clicks.
            MsgBox("再玩一次吧!", , "")
            ' The round is over. No more guesses are taken until Button3 resets the range and
            ' Button1 draws a new secret.
            Button3.Visible = True
            ' TextBox1 still shows the winning number after this. Button3_Click is what clears it.
            Button2.Visible = False
        Else
            ' The guess is above secret and below the upper bound, so it becomes the new upper bound.
            ' A guess outside the range leaves it. The equal case was handled earlier.
            If secret < TextBox1.Text AndAlso CDbl(TextBox1.Text) < Label4.Text Then

                ' Example: secret 43, bounds "1" and "100", guess "60". 43 < 60 and 60 < 100, so
                ' Label4 becomes "60". A guess must be below the current upper bound to replace
                ' it, so Label4 only ever moves down within a round. Only guesses above secret
                ' reach it, so it also stays above secret.
                Label4.Text = TextBox1.Text

            End If
            ' The guess is below secret and above the lower bound, so it becomes the new lower bound.
            ' The text is stored as typed. For example, "12.5" becomes the bound and later matches no clip.
            If secret > TextBox1.Text AndAlso CDbl(TextBox1.Text) > Label1.Text Then

                ' Example: secret 43, bounds "1" and "60", guess "20". 43 > 20 and 20 > 1, so
                ' Label1 becomes "20". Mirroring the upper bound, Label1 only moves up within a
                ' round and only takes guesses below secret. Starting from 1 and 100 this keeps
                ' Label1 at or below secret and Label4 above it.
                Label1.Text = TextBox1.Text

            End If
            ' Lower bound readout. Label1.Text is compared as a number, so "7" and "07" both pick
            ' clip _7. Only one test can match, because the values differ. A whole number from 1
            ' to 100 plays its clip. Anything else, such as 0, 150 or 2.5, plays nothing, and that
            ' bound goes unspoken. Both bounds are read out on every miss, including the one that
            ' did not change.
            If Label1.Text = 1 Then
                ' The bound that did not move is still read out. With secret 43 and a first guess
                ' of 60, Label1 still reads "1", so this clip plays, then e, then _60.
                My.Computer.Audio.Play(My.Resources._1, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 2 Then
                My.Computer.Audio.Play(My.Resources._2, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 3 Then
                My.Computer.Audio.Play(My.Resources._3, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 4 Then
                My.Computer.Audio.Play(My.Resources._4, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 5 Then
                My.Computer.Audio.Play(My.Resources._5, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 6 Then
                My.Computer.Audio.Play(My.Resources._6, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 7 Then
                My.Computer.Audio.Play(My.Resources._7, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 8 Then
                My.Computer.Audio.Play(My.Resources._8, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 9 Then
                My.Computer.Audio.Play(My.Resources._9, AudioPlayMode.WaitToComplete)
            End If
            ' Example: a guess of 10 below a secret of 43, with the lower bound at "1", sets
            ' Label1 to "10", and this is the test in the chain that matches it.
            If Label1.Text = 10 Then
                My.Computer.Audio.Play(My.Resources._10, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 11 Then
                My.Computer.Audio.Play(My.Resources._11, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 12 Then
                My.Computer.Audio.Play(My.Resources._12, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 13 Then
                My.Computer.Audio.Play(My.Resources._13, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 14 Then
                My.Computer.Audio.Play(My.Resources._14, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 15 Then
                My.Computer.Audio.Play(My.Resources._15, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 16 Then
                My.Computer.Audio.Play(My.Resources._16, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 17 Then
                My.Computer.Audio.Play(My.Resources._17, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 18 Then
                My.Computer.Audio.Play(My.Resources._18, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 19 Then
                My.Computer.Audio.Play(My.Resources._19, AudioPlayMode.WaitToComplete)
            End If
            ' A guess outside the range still triggers the readout. With bounds "20" and "60" and
            ' secret 43, a guess of 150 changes neither bound, and this clip plays, followed by e
            ' and _60.
            If Label1.Text = 20 Then
                My.Computer.Audio.Play(My.Resources._20, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 21 Then
                My.Computer.Audio.Play(My.Resources._21, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 22 Then
                My.Computer.Audio.Play(My.Resources._22, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 23 Then
                My.Computer.Audio.Play(My.Resources._23, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 24 Then
                My.Computer.Audio.Play(My.Resources._24, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 25 Then
                My.Computer.Audio.Play(My.Resources._25, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 26 Then
                My.Computer.Audio.Play(My.Resources._26, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 27 Then
                My.Computer.Audio.Play(My.Resources._27, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 28 Then
                My.Computer.Audio.Play(My.Resources._28, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 29 Then
                My.Computer.Audio.Play(My.Resources._29, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 30 Then
                My.Computer.Audio.Play(My.Resources._30, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 31 Then
                My.Computer.Audio.Play(My.Resources._31, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 32 Then
                My.Computer.Audio.Play(My.Resources._32, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 33 Then
                My.Computer.Audio.Play(My.Resources._33, AudioPlayMode.WaitToComplete)
            End If
            ' A lower bound of 34 can come only from a guess of 34 below secret, so secret is at
            ' least 35 whenever this clip plays.
            If Label1.Text = 34 Then
                My.Computer.Audio.Play(My.Resources._34, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 35 Then
                My.Computer.Audio.Play(My.Resources._35, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 36 Then
                My.Computer.Audio.Play(My.Resources._36, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 37 Then
                My.Computer.Audio.Play(My.Resources._37, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 38 Then
                My.Computer.Audio.Play(My.Resources._38, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 39 Then
                My.Computer.Audio.Play(My.Resources._39, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 40 Then
                My.Computer.Audio.Play(My.Resources._40, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 41 Then
                My.Computer.Audio.Play(My.Resources._41, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 42 Then
                My.Computer.Audio.Play(My.Resources._42, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 43 Then
                My.Computer.Audio.Play(My.Resources._43, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 44 Then
                My.Computer.Audio.Play(My.Resources._44, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 45 Then
                My.Computer.Audio.Play(My.Resources._45, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 46 Then
                My.Computer.Audio.Play(My.Resources._46, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 47 Then
                My.Computer.Audio.Play(My.Resources._47, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 48 Then
                My.Computer.Audio.Play(My.Resources._48, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 49 Then
                My.Computer.Audio.Play(My.Resources._49, AudioPlayMode.WaitToComplete)
            End If
            ' Bounds typed with extra digits still match by value. A lower bound of "50.0",
            ' accepted by IsNumeric and stored as typed, compares equal to 50 and plays this clip.
            If Label1.Text = 50 Then
                My.Computer.Audio.Play(My.Resources._50, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 51 Then
                My.Computer.Audio.Play(My.Resources._51, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 52 Then
                My.Computer.Audio.Play(My.Resources._52, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 53 Then
                My.Computer.Audio.Play(My.Resources._53, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 54 Then
                My.Computer.Audio.Play(My.Resources._54, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 55 Then
                My.Computer.Audio.Play(My.Resources._55, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 56 Then
                My.Computer.Audio.Play(My.Resources._56, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 57 Then
                My.Computer.Audio.Play(My.Resources._57, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 58 Then
                My.Computer.Audio.Play(My.Resources._58, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 59 Then
                My.Computer.Audio.Play(My.Resources._59, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 60 Then
                My.Computer.Audio.Play(My.Resources._60, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 61 Then
                My.Computer.Audio.Play(My.Resources._61, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 62 Then
                My.Computer.Audio.Play(My.Resources._62, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 63 Then
                My.Computer.Audio.Play(My.Resources._63, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 64 Then
                My.Computer.Audio.Play(My.Resources._64, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 65 Then
                My.Computer.Audio.Play(My.Resources._65, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 66 Then
                My.Computer.Audio.Play(My.Resources._66, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 67 Then
                My.Computer.Audio.Play(My.Resources._67, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 68 Then
                My.Computer.Audio.Play(My.Resources._68, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 69 Then
                My.Computer.Audio.Play(My.Resources._69, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 70 Then
                My.Computer.Audio.Play(My.Resources._70, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 71 Then
                My.Computer.Audio.Play(My.Resources._71, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 72 Then
                My.Computer.Audio.Play(My.Resources._72, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 73 Then
                My.Computer.Audio.Play(My.Resources._73, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 74 Then
                My.Computer.Audio.Play(My.Resources._74, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 75 Then
                My.Computer.Audio.Play(My.Resources._75, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 76 Then
                My.Computer.Audio.Play(My.Resources._76, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 77 Then
                My.Computer.Audio.Play(My.Resources._77, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 78 Then
                My.Computer.Audio.Play(My.Resources._78, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 79 Then
                My.Computer.Audio.Play(My.Resources._79, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 80 Then
                My.Computer.Audio.Play(My.Resources._80, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 81 Then
                My.Computer.Audio.Play(My.Resources._81, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 82 Then
                My.Computer.Audio.Play(My.Resources._82, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 83 Then
                My.Computer.Audio.Play(My.Resources._83, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 84 Then
                My.Computer.Audio.Play(My.Resources._84, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 85 Then
                My.Computer.Audio.Play(My.Resources._85, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 86 Then
                My.Computer.Audio.Play(My.Resources._86, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 87 Then
                My.Computer.Audio.Play(My.Resources._87, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 88 Then
                My.Computer.Audio.Play(My.Resources._88, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 89 Then
                My.Computer.Audio.Play(My.Resources._89, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 90 Then
                My.Computer.Audio.Play(My.Resources._90, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 91 Then
                My.Computer.Audio.Play(My.Resources._91, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 92 Then
                My.Computer.Audio.Play(My.Resources._92, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 93 Then
                My.Computer.Audio.Play(My.Resources._93, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 94 Then
                My.Computer.Audio.Play(My.Resources._94, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 95 Then
                My.Computer.Audio.Play(My.Resources._95, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 96 Then
                My.Computer.Audio.Play(My.Resources._96, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 97 Then
                My.Computer.Audio.Play(My.Resources._97, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 98 Then
                My.Computer.Audio.Play(My.Resources._98, AudioPlayMode.WaitToComplete)
            End If
            If Label1.Text = 99 Then
                My.Computer.Audio.Play(My.Resources._99, AudioPlayMode.WaitToComplete)
            End If
            ' The tests are separate If blocks rather than ElseIf, so every one of them runs on
            ' every miss, even after an earlier one has matched.
            If Label1.Text = 100 Then
                My.Computer.Audio.Play(My.Resources._100, AudioPlayMode.WaitToComplete)
            End If

            ' WaitToComplete on every call keeps the clips in strict order: lower bound, then e,
            ' then upper bound. In Background mode each Play would cut off the clip before it.
            My.Computer.Audio.Play(My.Resources.e, AudioPlayMode.WaitToComplete)
            ' Same lookup for the upper bound held in Label4, with the same silence for values
            ' outside 1 to 100.
            If Label4.Text = 1 Then
                ' Example: secret 43, guesses 60 then 50. After the second, Label4 reads "50" and
                ' the readout is _1, e, _50. In this chain every test but the one for 50 fails.
                My.Computer.Audio.Play(My.Resources._1, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 2 Then
                My.Computer.Audio.Play(My.Resources._2, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 3 Then
                My.Computer.Audio.Play(My.Resources._3, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 4 Then
                My.Computer.Audio.Play(My.Resources._4, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 5 Then
                My.Computer.Audio.Play(My.Resources._5, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 6 Then
                My.Computer.Audio.Play(My.Resources._6, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 7 Then
                My.Computer.Audio.Play(My.Resources._7, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 8 Then
                My.Computer.Audio.Play(My.Resources._8, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 9 Then
                My.Computer.Audio.Play(My.Resources._9, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 10 Then
                My.Computer.Audio.Play(My.Resources._10, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 11 Then
                My.Computer.Audio.Play(My.Resources._11, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 12 Then
                My.Computer.Audio.Play(My.Resources._12, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 13 Then
                My.Computer.Audio.Play(My.Resources._13, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 14 Then
                My.Computer.Audio.Play(My.Resources._14, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 15 Then
                My.Computer.Audio.Play(My.Resources._15, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 16 Then
                My.Computer.Audio.Play(My.Resources._16, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 17 Then
                My.Computer.Audio.Play(My.Resources._17, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 18 Then
                My.Computer.Audio.Play(My.Resources._18, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 19 Then
                My.Computer.Audio.Play(My.Resources._19, AudioPlayMode.WaitToComplete)
            End If
            ' An upper bound of "20" can come only from a guess of 20 above secret. Secret is then
            ' below 20, and so is the lower bound read out just before this clip.
            If Label4.Text = 20 Then
                My.Computer.Audio.Play(My.Resources._20, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 21 Then
                My.Computer.Audio.Play(My.Resources._21, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 22 Then
                My.Computer.Audio.Play(My.Resources._22, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 23 Then
                My.Computer.Audio.Play(My.Resources._23, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 24 Then
                My.Computer.Audio.Play(My.Resources._24, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 25 Then
                My.Computer.Audio.Play(My.Resources._25, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 26 Then
                My.Computer.Audio.Play(My.Resources._26, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 27 Then
                My.Computer.Audio.Play(My.Resources._27, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 28 Then
                My.Computer.Audio.Play(My.Resources._28, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 29 Then
                My.Computer.Audio.Play(My.Resources._29, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 30 Then
                My.Computer.Audio.Play(My.Resources._30, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 31 Then
                My.Computer.Audio.Play(My.Resources._31, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 32 Then
                My.Computer.Audio.Play(My.Resources._32, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 33 Then
                My.Computer.Audio.Play(My.Resources._33, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 34 Then
                My.Computer.Audio.Play(My.Resources._34, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 35 Then
                My.Computer.Audio.Play(My.Resources._35, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 36 Then
                My.Computer.Audio.Play(My.Resources._36, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 37 Then
                My.Computer.Audio.Play(My.Resources._37, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 38 Then
                My.Computer.Audio.Play(My.Resources._38, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 39 Then
                My.Computer.Audio.Play(My.Resources._39, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 40 Then
                My.Computer.Audio.Play(My.Resources._40, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 41 Then
                My.Computer.Audio.Play(My.Resources._41, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 42 Then
                My.Computer.Audio.Play(My.Resources._42, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 43 Then
                My.Computer.Audio.Play(My.Resources._43, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 44 Then
                My.Computer.Audio.Play(My.Resources._44, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 45 Then
                My.Computer.Audio.Play(My.Resources._45, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 46 Then
                My.Computer.Audio.Play(My.Resources._46, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 47 Then
                My.Computer.Audio.Play(My.Resources._47, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 48 Then
                My.Computer.Audio.Play(My.Resources._48, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 49 Then
                My.Computer.Audio.Play(My.Resources._49, AudioPlayMode.WaitToComplete)
            End If
            ' Example: secret 43 with bounds "40" and "50" reads out _40, e and this clip. A next
            ' guess of 45 would pass 43 < 45 and 45 < 50 and take Label4 to "45".
            If Label4.Text = 50 Then
                My.Computer.Audio.Play(My.Resources._50, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 51 Then
                My.Computer.Audio.Play(My.Resources._51, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 52 Then
                My.Computer.Audio.Play(My.Resources._52, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 53 Then
                My.Computer.Audio.Play(My.Resources._53, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 54 Then
                My.Computer.Audio.Play(My.Resources._54, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 55 Then
                My.Computer.Audio.Play(My.Resources._55, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 56 Then
                My.Computer.Audio.Play(My.Resources._56, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 57 Then
                My.Computer.Audio.Play(My.Resources._57, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 58 Then
                My.Computer.Audio.Play(My.Resources._58, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 59 Then
                My.Computer.Audio.Play(My.Resources._59, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 60 Then
                My.Computer.Audio.Play(My.Resources._60, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 61 Then
                My.Computer.Audio.Play(My.Resources._61, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 62 Then
                My.Computer.Audio.Play(My.Resources._62, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 63 Then
                My.Computer.Audio.Play(My.Resources._63, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 64 Then
                My.Computer.Audio.Play(My.Resources._64, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 65 Then
                ' An upper bound of 65 comes only from a guess of 65 above secret, so secret is at
                ' most 64 whenever this clip plays.
                My.Computer.Audio.Play(My.Resources._65, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 66 Then
                My.Computer.Audio.Play(My.Resources._66, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 67 Then
                My.Computer.Audio.Play(My.Resources._67, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 68 Then
                My.Computer.Audio.Play(My.Resources._68, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 69 Then
                My.Computer.Audio.Play(My.Resources._69, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 70 Then
                My.Computer.Audio.Play(My.Resources._70, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 71 Then
                My.Computer.Audio.Play(My.Resources._71, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 72 Then
                My.Computer.Audio.Play(My.Resources._72, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 73 Then
                My.Computer.Audio.Play(My.Resources._73, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 74 Then
                My.Computer.Audio.Play(My.Resources._74, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 75 Then
                My.Computer.Audio.Play(My.Resources._75, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 76 Then
                My.Computer.Audio.Play(My.Resources._76, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 77 Then
                My.Computer.Audio.Play(My.Resources._77, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 78 Then
                My.Computer.Audio.Play(My.Resources._78, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 79 Then
                My.Computer.Audio.Play(My.Resources._79, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 80 Then
                My.Computer.Audio.Play(My.Resources._80, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 81 Then
                My.Computer.Audio.Play(My.Resources._81, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 82 Then
                My.Computer.Audio.Play(My.Resources._82, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 83 Then
                My.Computer.Audio.Play(My.Resources._83, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 84 Then
                My.Computer.Audio.Play(My.Resources._84, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 85 Then
                My.Computer.Audio.Play(My.Resources._85, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 86 Then
                My.Computer.Audio.Play(My.Resources._86, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 87 Then
                My.Computer.Audio.Play(My.Resources._87, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 88 Then
                My.Computer.Audio.Play(My.Resources._88, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 89 Then
                My.Computer.Audio.Play(My.Resources._89, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 90 Then
                My.Computer.Audio.Play(My.Resources._90, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 91 Then
                My.Computer.Audio.Play(My.Resources._91, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 92 Then
                My.Computer.Audio.Play(My.Resources._92, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 93 Then
                My.Computer.Audio.Play(My.Resources._93, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 94 Then
                My.Computer.Audio.Play(My.Resources._94, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 95 Then
                My.Computer.Audio.Play(My.Resources._95, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 96 Then
                My.Computer.Audio.Play(My.Resources._96, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 97 Then
                My.Computer.Audio.Play(My.Resources._97, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 98 Then
                My.Computer.Audio.Play(My.Resources._98, AudioPlayMode.WaitToComplete)
            End If
            If Label4.Text = 99 Then
                My.Computer.Audio.Play(My.Resources._99, AudioPlayMode.WaitToComplete)
            End If
            ' On a first miss below secret, the upper bound is still "100" from the reset, so the
            ' readout ends with this clip. For example, a first guess of 20 with secret 43 gives
            ' _20, e, _100.
            If Label4.Text = 100 Then
                My.Computer.Audio.Play(My.Resources._100, AudioPlayMode.WaitToComplete)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Returns to the start of a round. The bounds go back to 1 and 100, assigned as integers and
    ''' stored as the text "1" and "100". The box is cleared and Button1 is shown so the next click
    ''' draws a new secret. countdown and Timer1 are left as they are.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' With the box cleared, the first click on Button2 in the next round shows the IsNumeric
        ' message until a new number is typed, instead of checking the old winning guess.
        TextBox1.Text = ""
        ' Without this reset, the narrowed bounds of the last round would carry over. With bounds
        ' "37" and "52" left behind and a new secret of 80, a guess of 60 passes the lower-bound
        ' test (80 > 60 and 60 > 37), and Label1 becomes "60", above the upper bound of 52.
        Label1.Text = 1
        Label4.Text = 100
        ' secret keeps the last round's value until Button1 is clicked. Button2 stays hidden until
        ' then, so that old value is never checked against a new guess.
        Button1.Visible = True
        ' Hiding the reset button again lets it be used once per win. It next appears after the
        ' next hit.
        Button3.Visible = False

    End Sub

    ''' <summary>
    ''' Only shows a message. Neither secret nor the bounds are read or changed.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Like the other message boxes here, the empty third argument gives the box a blank
        ' caption, and the box blocks the form until it is closed.
        MsgBox("作敝是不對的!慢慢估吧!", , "")
    End Sub

    ''' <summary>
    ''' Starts the countdown. Label8 shows 10 to match the starting value of countdown. With
    ''' Timer1's interval of 430 ms, the ten ticks take about 4.3 s from click to exit.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Once set, this text and Label8 stay on screen until the process ends. No handler here
        ' clears them.
        Label7.Text = "警告!!自爆程序以啟動!!"
        ' The literal 10 is written, not countdown. A second click of Button5 mid-count shows 10
        ' again while countdown carries on, so the next tick jumps back to the running count, for
        ' example from 10 to 6 if countdown was 7.
        Label8.Text = 10
        ' countdown is not reset here, so the ticks that reach 0 total ten from launch, however
        ' many times Button5 is clicked or Button3 resets the game.
        Timer1.Start()
    End Sub
    ''' <summary>
    ''' Each tick is one countdown step: lower countdown, show it, reveal the picture, and end the
    ''' process when the shown value reaches 0. Tick n shows 10 - n, so the tenth tick is the last
    ''' one.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' countdown is lowered before it is shown, so the first tick displays 9 and the tenth
        ' displays 0.
        countdown = countdown - 1
        ' The Integer is stored as text, for example "9" on the first tick. The exit test below
        ' reads this text, not countdown, so it fires when countdown reaches 0 and the text
        ' becomes "0".
        Label8.Text = countdown
        ' Only the first tick changes anything here, making the picture appear together with the
        ' 9. Later ticks set a value it already has.
        PictureBox1.Visible = True
        ' Label8.Text is compared as a number. End stops the process at once, without raising
        ' FormClosing or FormClosed. With ControlBox off the title bar shows no close button, so
        ' this countdown is the form's own way out.
        If Label8.Text = 0 Then
            End
        End If
    End Sub
End Class
