''' <summary>
''' Runs a five-choice multiple-choice quiz window. Each time the form is activated again it reloads
''' test data, clears the answer panels and deals a new question. A click on a panel scores it,
''' colours the right and wrong choices and counts down the questions left. Shared state such as
''' answered, rightans, asked, score, toask and the answer arrays links SetQuestion, the click
''' handlers and the timers, so SetQuestion must run before any click is judged. Timer1 tracks
''' elapsed seconds and an optional countdown, Timer2 polls the MIDI player, and closing the form
''' exits the whole application once the user confirms.
''' </summary>
Friend Class TestMC
    Inherits System.Windows.Forms.Form

    Dim IsInitialized As Boolean = False
    ''' <summary>
    ''' Set once the user has confirmed quitting, so the closing handler goes straight to shutting
    ''' down without asking again.
    ''' </summary>
    Dim IsClosing As Boolean = False

#Region " Form and Menu Handlers "

    Private Sub TestMC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsClosing = False
        ' Points F1 help at the help file and at this form's multiple-choice topic anchor.
        HelpProvider1.HelpNamespace = helpPath

        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.SetHelpNavigator(Me, HelpNavigator.Topic)
        HelpProvider1.SetHelpKeyword(Me, "/html/Test.htm#mctest")

        IsInitialized = True
    End Sub

    Private Sub TestMC_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        '
        ' we only want to load up answers/questions etc. when the app becomes active again,
        ' but not when we do it the first time.
        If Not activateform Then
            activateform = True
        Else
            ' set up the next question, etc.
            CoverFrame.Visible = True
            CoverFrame.Enabled = True
            If Not midiplaying Then
                LoadPlayMidi()
            End If
            LoadedInfo(1)
            TestInitialize(1, 0)
            ' clean out the old choices
            Dim t As Short
            For t = 0 To 4
                ' Find searches nested containers by name, and index (0) takes the single panel of
                ' that name.
                CType(Me.Controls.Find("_AnsMC_" & t, True)(0), RichTextBox).Rtf = ""
            Next
            ' seed the random number generator
            Randomize()
            SetQuestion()
            CoverFrame.Visible = False
            CoverFrame.Enabled = False
        End If
    End Sub

    Private Sub TestMC_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' Stopping music and Timer1 pauses the clock while the form is inactive, and clearing
        ' activateform makes the next activation rebuild the question.
        StopMidi()
        Timer1.Enabled = False
        ' set the flag to false so the Activate procedure will run again when we return.
        activateform = False
    End Sub

    Private Sub TestMC_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        StopMidi()
        ' IsExiting is set once a shutdown has begun, so a close event raised during
        ' Application.Exit skips the confirmation.
        If IsExiting Then
            Return
        End If
        ' A false result from QuitApp(1) cancels the close and keeps the quiz open.
        If Not IsClosing Then
            If QuitApp(1) Then
                IsClosing = True
            Else
                e.Cancel = True
            End If
        End If
        If IsClosing Then
            IsExiting = True
            ' Application.Exit needs a running message loop; without one, End stops the process
            ' directly.
            If Application.MessageLoop Then
                Application.Exit()
            Else
                End
            End If
        End If
    End Sub

    Private Sub TestMC_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' The extra 24 is subtracted before halving, which lifts the frame 12 pixels. For example,
        ' Height 600 and a frame of 400 give Top (600-400-24)\2 = 88.
        MainFrame.Left = (Me.Width - MainFrame.Width) \ 2
        MainFrame.Top = (Me.Height - MainFrame.Height - 24) \ 2
    End Sub
#End Region

#Region " Form specific sub procedures "
    Private Sub SetQuestion()
        Dim t As Short
        ' Clearing answered lets the next panel click be scored.
        answered = False
        For t = 0 To 4
            ' Puts all five panels back to cyan, undoing the green and red left by the previous
            ' round.
            Me.Controls.Find("_AnsMC_" & t, True)(0).BackColor = Color.Cyan
        Next t
        '
        'now set up the question and answer.
        SetQuest(0)

        Question.Rtf = rtfheader & "\qc\b\f0\fs36\cf0 " & quest(0) & rtffooter

        ' Rnd returns a value in [0,1), so this gives 0 to 4. For example, 0.83 gives 4.
        rightans = Int(5 * Rnd())

        ' The entry in slot 0 is treated as correct. Swapping its text and code into slot rightans
        ' hides its position; rightans 2 swaps slots 0 and 2, while 0 leaves both unchanged.
        Dim swap4 As String = answer(0)
        Dim swap2 As Short = answercode(0)
        answer(0) = answer(rightans)
        answercode(0) = answercode(rightans)
        answer(rightans) = swap4
        answercode(rightans) = swap2
        '
        For t = 0 To 3
            ' Only slots 0–3 are shown. When rightans is 4, the correct answer stays behind "None
            ' of these" until after the click.
            CType(Me.Controls.Find("_AnsMC_" & t, True)(0), RichTextBox).Rtf = rtfheader & "\qc\b\f0\fs36\cf0 " & answer(t) & rtffooter
        Next t
        _AnsMC_4.Rtf = rtfheader & "\qc\b\f0\fs36\cf0 None of these" & rtffooter
    End Sub

    Private Sub AnsMC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _AnsMC_0.Click, _AnsMC_1.Click, _AnsMC_2.Click, _AnsMC_3.Click, _AnsMC_4.Click
        Dim t As Short
        Dim tmp As String
        Dim nameTemp As String
        '
        ' the code gets the element # of the sender from the 2nd namepart returned from the designer
        '
        nameTemp = CType(sender, System.Windows.Forms.Control).Name
        ' The index is the text after the last underscore of the control name, so "_AnsMC_3" gives
        ' 3.
        t = CShort(Mid(nameTemp, InStrRev(nameTemp, "_") + 1))
        '
        If answered Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZNEGATIVE, AudioPlayMode.WaitToComplete)
            End If
            MessageW.UserMInfo.Text = _
            "You have already answered this question." & vbCr & _
            "For a new question, click on the yellow panel above the 5 light blue answer panels."
            ReleaseCapture()
            MessageW.ShowDialog(Me)
        Else
            ' asked grows only on the first click of a question, because later clicks take the
            ' answered branch.
            asked = asked + 1
            '
            ' the right answer is always shown in green.
            '
            Me.Controls.Find("_AnsMC_" & rightans, True)(0).BackColor = Color.FromArgb(0, 192, 0)
            '
            ' a wrong choice is made red.
            '
            If t = rightans Then
                If Not nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BEEPUP, AudioPlayMode.WaitToComplete)
                End If
                score = score + 1
            Else
                If Not nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZ02, AudioPlayMode.WaitToComplete)
                End If
                Me.Controls.Find("_AnsMC_" & t, True)(0).BackColor = Color.FromArgb(255, 159, 159)
            End If
            ' When "None of these" was correct, answer(4) is rebuilt from the bit mask in
            ' answercode(4). Bits 0–5 are marked S and bits 6–11 P, each using Cases(t Mod 6) cut
            ' to three letters. A mask of 130 (bits 1 and 7) lists Cases(1) as S, then P.
            If rightans = 4 Then
                answer(4) = ""
                For t = 0 To 11
                    If answercode(4) And (2 ^ t) Then
                        tmp = "S"
                        If t \ 6 = 1 Then
                            tmp = "P"
                        End If
                        answer(4) = answer(4) & Strings.Left(Cases(t Mod 6), 3) & " " & tmp & ", "
                    End If
                Next
                ' Drops the trailing ", " left by the loop.
                answer(4) = Strings.Left(answer(4), Len(answer(4)) - 2)
                tmp = "36"
                ' RTF \fs counts half-points, so text longer than 35 characters drops from 18pt to
                ' 16pt to fit the panel.
                If Len(answer(4)) > 35 Then
                    tmp = "32"
                End If
                _AnsMC_4.Rtf = rtfheader & "\qc\b\i\f0\fs" & tmp & "\cf0 " & answer(4) & rtffooter
            End If
            ShowScore(0, score, asked, Me)
            answered = True
            ' When toask reaches zero, TestOver ends the test right after the last answer.
            toask = toask - 1
            If toask = 0 Then
                TestOver(1, 0)
            End If
        End If
    End Sub

    Private Sub AnsMC_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _AnsMC_0.Enter, _AnsMC_1.Enter, _AnsMC_2.Enter, _AnsMC_3.Enter, _AnsMC_4.Enter
        ' Moving focus to CaretHider keeps the text caret out of the clicked RichTextBox.
        CaretHider.Text = ""
        CaretHider.Focus()
    End Sub

    Private Sub Question_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question.Click
        ' A new question is allowed only after the current one has been answered.
        If Not answered Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZNEGATIVE, AudioPlayMode.WaitToComplete)
            End If
            MessageW.UserMInfo.Text = _
            "You may not select a new question until you have answered the current one." & vbCr & _
            "To answer, click on one of the 5 light blue panels below the yellow question panel."
            ReleaseCapture()
            MessageW.ShowDialog(Me)
        Else
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BIP06, AudioPlayMode.WaitToComplete)
            End If
            SetQuestion()
            ' QNum2 shows the next question number, asked+1, and stays unchanged once no questions
            ' remain.
            If toask > 0 Then
                QNum2.Text = Trim(Str(asked + 1))
            End If
        End If
    End Sub

    Private Sub Question_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question.Enter
        CaretHider.Text = ""
        CaretHider.Focus()
    End Sub

    Private Sub Quit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Quit.Click
        ' If EndTest(1) returns false, the test goes on with a fresh question.
        If Not EndTest(1) Then
            Call SetQuestion()
        End If
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        If QuitApp(1) Then
            End
        End If
    End Sub

    Private Sub mnuSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSearch.Click
        ' Sends F1 so the HelpProvider set up in Load opens the help topic.
        System.Windows.Forms.SendKeys.SendWait("{F1}")
    End Sub

    Private Sub mnuMidi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMidi.Click
        ToggleMidi()
    End Sub

    Private Sub mnuWave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWave.Click
        ToggleWave()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        seconds = seconds + 1
        ' speed is correct answers per minute; score 10 after 120 seconds gives 5. seconds is
        ' increased first, so the divisor is never zero.
        speed = Int((score * 60) / seconds)
        If Not countdownon Then
            Exit Sub
        End If
        ' The countdown lives in the TimeLeft2 text, and Val of blank text gives 0.
        Dim n As Short = CShort(Val(TimeLeft2.Text))
        If n > 0 Then
            n = n - 1
            TimeLeft2.Text = Trim(Str(n))
        Else
            ' At zero, TestOver runs only when no modal dialog is open. Otherwise n stays 0 and
            ' the check repeats on the next tick.
            If Not modalopen Then
                TestOver(1, 1)
            End If
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Timer2 ticks every .5 seconds.
        If midiexists And Not nomusic Then
            ' Passes the played flag and the start and end points to CheckMidi on each half-second
            ' tick.
            CheckMidi(midiplayed, midistartpoint, midiendpoint)
        End If
    End Sub

    Private Sub TestMC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F3 and F4 do the same as the MIDI and wave menu items.
        Dim KeyCode As Short = e.KeyCode

        If KeyCode = Keys.F3 Then
            ToggleMidi()
        End If

        If KeyCode = Keys.F4 Then
            ToggleWave()
        End If
    End Sub

#End Region

End Class
