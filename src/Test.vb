' A WinForms quiz form that asks one question at a time, reading word data and test state from
' LatNoun and checking the typed reply. OK_Click drives each round: it switches between checking
' ("OK") and moving on ("Next"), and updates the shared score, asked and toask counters until
' TestOver is called. Timer1 keeps the elapsed seconds, the speed and an optional countdown, and
' Timer2 keeps the background MIDI going. The closing, menu and key handlers pass through LatNoun
' for quit confirmation and sound toggles.
Option Strict Off
Option Explicit On

Friend Class Test
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set once QuitApp confirms the quit, so the closing handler goes on to shut the application
    ''' instead of cancelling.
    ''' </summary>
    Dim IsClosing As Boolean = False

    Private Sub Test_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsClosing = False
        ' Points F1 help at the Test topic of the shared help file, which mnuSearch_Click also
        ' uses by sending F1.
        HelpProvider1.HelpNamespace = LatNoun.helpPath
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.SetHelpNavigator(Me, HelpNavigator.Topic)
        HelpProvider1.SetHelpKeyword(Me, "/html/Test.htm#titest")
    End Sub

    Private Sub Test_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' When activateform is False on entry, the handler only sets it and skips setup. The test
        ' is built only when the flag was already True.
        If Not LatNoun.activateform Then
            LatNoun.activateform = True
        Else
            ' CoverFrame hides the question area while word data loads and the first question is
            ' built, and it is hidden again afterwards.
            CoverFrame.Visible = True
            CoverFrame.Enabled = True

            ' Start playing a random midi file
            If Not LatNoun.midiplaying Then
                LatNoun.LoadPlayMidi()
            End If

            ' Load the information about the words 
            LatNoun.LoadedInfo(0)

            ' Initialize variables available to all testing types
            LatNoun.TestInitialize(0, 0)

            ' Set the random number generator so that the result is always different
            Randomize()

            ' Set the next question
            SetQuestion()

            CoverFrame.Visible = False
            CoverFrame.Enabled = False

            ' Unlock the question area
            AnswerBox.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' Clearing activateform means the next activation only re-arms the flag instead of rebuilding
    ''' the test.
    ''' </summary>
    Private Sub Test_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        SoundPlayer.StopMidi()
        Timer1.Enabled = False
        LatNoun.activateform = False
    End Sub

    Private Sub Test_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        SoundPlayer.StopMidi()
        ' Once exiting has begun, later FormClosing calls, such as those raised by
        ' Application.Exit, return at once without asking again.
        If LatNoun.IsExiting Then Exit Sub
        '
        If Not IsClosing Then
            ' A False result from QuitApp cancels the close and the form stays open.
            If LatNoun.QuitApp(0) Then
                IsClosing = True
            Else
                e.Cancel = True
            End If
        End If
        If IsClosing Then
            LatNoun.IsExiting = True
            If Application.MessageLoop Then
                ' WinForms app
                Application.Exit()
            Else
                ' Console app
                End
            End If
        End If
    End Sub

    Private Sub Test_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Integer centring. For example, an 800-wide form with a 600-wide frame gives Left = 100.
        MainFrame.Left = (Me.Width - MainFrame.Width) \ 2
        MainFrame.Top = (Me.Height - MainFrame.Height - 24) \ 2
    End Sub

    Private Sub AnswerBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AnswerBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Enter (ASCII 13) submits as if OK were clicked. Other keys reach the box unchanged.
        If KeyAscii = 13 Then
            OK_Click(OK, New System.EventArgs())
        End If
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' toask counts the questions left. At 0 the test is over and the button does nothing.
        If LatNoun.toask = 0 Then Exit Sub

        ' Play sound (button pressed)
        If Not LatNoun.nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_BIP06, AudioPlayMode.WaitToComplete)
        End If

        OK.Focus() '(takes focus off answerbox and closes any remaining situations)
        ' The button caption selects the mode: "OK" checks the answer, and any other caption sets
        ' up the next question.
        If OK.Text = "OK" Then
            ' Check answer
            AnswerBox.ReadOnly = True 'make it read only when checking the answer

            ' Bump up the counters
            Dim answer As String = LCase(Trim(AnswerBox.Text))
            LatNoun.asked = LatNoun.asked + 1

            ' Both sides are lower-cased, and the expected answer is stripped of RTF codes. A
            ' reply typed as " Rosa " therefore matches a stored "rosa".
            If answer = LatNoun.StripRTFcodes(LCase(LatNoun.answer(0))) Then

                If Not LatNoun.nosound Then 'play 'wahoo' sound
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BEEPUP, AudioPlayMode.WaitToComplete)
                End If
                Answer1.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
                Answer1.Text = "Correct"
                LatNoun.score = LatNoun.score + 1
            Else

                If Not LatNoun.nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZ02, AudioPlayMode.WaitToComplete)
                End If
                Answer1.ForeColor = System.Drawing.Color.Red
                Answer1.Text = "Wrong - the correct answer is :"
                ' The correct answer is shown bold and centred, using colour entry 12 of the RTF
                ' colour table.
                Answer1b.Rtf = LatNoun.rtfheader & "\qc\b\f0\fs36\cf12 " & LatNoun.answer(0) & LatNoun.rtffooter
            End If

            'Update result
            LatNoun.ShowScore(0, LatNoun.score, LatNoun.asked, Me)

            Me.OK.Text = "Next"
            ' When this reaches 0, TestOver(0, 0) ends the test. Later clicks then stop at the
            ' toask check.
            LatNoun.toask = LatNoun.toask - 1
            If LatNoun.toask = 0 Then LatNoun.TestOver(0, 0)
        Else
            ' Setup a new question
            AnswerBox.ReadOnly = False
            SetQuestion()
            ' The displayed number is asked + 1. For example, after 3 answers QNum2 reads "4".
            If LatNoun.toask > 0 Then QNum2.Text = Trim(Str(LatNoun.asked + 1))
        End If
    End Sub

    Private Sub Question_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question.Enter
        ' Focus moves to CaretHider so that no caret shows in the question box.
        CaretHider.Text = ""
        CaretHider.Focus()
    End Sub

    Private Sub Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quit.Click
        ' A False result from EndTest means the test continues, so a fresh question replaces the
        ' current one.
        If Not LatNoun.EndTest(0) Then SetQuestion()
    End Sub

    Private Sub SetQuestion()
        Dim hold As String

        ' Get a new question and answer
        LatNoun.SetQuest(1)
        hold = LatNoun.quest(0)
        ' The question and answer from SetQuest are swapped, so the user types the original
        ' question text. OK_Click compares the reply with answer(0) after this swap.
        LatNoun.quest(0) = LatNoun.answer(0) 'reverse question and answer
        LatNoun.answer(0) = hold 'so that it's easier to find the answer to type

        ' Display the question
        Question.Rtf = LatNoun.rtfheader & "\qc\b\f0\fs36\cf0 " + LatNoun.quest(0) + LatNoun.rtffooter

        ' Clear the show ok/next button information
        AnswerBox.Text = ""
        OK.Text = "OK"
        Answer1.Text = ""
        Answer1b.Rtf = ""
        AnswerBox.Focus()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Bump up the time
        LatNoun.seconds = LatNoun.seconds + 1
        ' Work out current speed
        LatNoun.speed = Int((LatNoun.score * 60) / LatNoun.seconds)
        If Not LatNoun.countdownon Then Exit Sub
        ' Reduce the time
        Dim x As Short = Val(TimeLeft2.Text)
        If x > 0 Then
            x = x - 1
            TimeLeft2.Text = Trim(Str(x))
        Else
            If LatNoun.modalopen Then Exit Sub
            LatNoun.TestOver(0, 1)
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If LatNoun.midiexists And Not LatNoun.nomusic Then
            ' Passes the current track and its start and end points to CheckMidi on each tick, but
            ' only while a MIDI file exists and music is on.
            SoundPlayer.CheckMidi(LatNoun.midiplayed, LatNoun.midistartpoint, LatNoun.midiendpoint)
        End If
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        ' End stops the program at once without raising FormClosing.
        If LatNoun.QuitApp(3) Then End
    End Sub
    Private Sub mnuSearch_Click(sender As Object, e As EventArgs) Handles mnuSearch.Click
        ' Sending F1 opens the help topic set up in Test_Load.
        SendKeys.SendWait("{F1}")
    End Sub
    Private Sub mnuMidi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMidi.Click
        LatNoun.ToggleMidi()
    End Sub

    Private Sub mnuWave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWave.Click
        LatNoun.ToggleWave()
    End Sub

    Private Sub Test_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = e.KeyCode

        If KeyCode = System.Windows.Forms.Keys.Enter Then
            OK_Click(OK, New System.EventArgs())
            ' Stops Enter from also reaching the focused control after the answer has been
            ' submitted here.
            e.SuppressKeyPress = True
        End If
        ' F3 and F4 do the same as the mnuMidi and mnuWave menu items.
        If KeyCode = System.Windows.Forms.Keys.F3 Then LatNoun.ToggleMidi()
        If KeyCode = System.Windows.Forms.Keys.F4 Then LatNoun.ToggleWave()
    End Sub

End Class
