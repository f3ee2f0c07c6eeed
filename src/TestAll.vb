' A multiple-answer quiz form in which each of twelve checkboxes, _Cases_0 to _Cases_11, stands
' for one bit of an answer mask. The user's ticks build that mask in usercase, and OK compares it
' with casecode limited to the bits enabled in caseopt. Activation resets the boxes and shows only
' the enabled ones, then asks a question through SetQuestion. OK alternates between grading and
' moving on, counting toask down to TestOver. Timer1 keeps elapsed seconds and an optional
' countdown, while Timer2 polls MIDI playback, using state such as score, asked and nosound that
' is shared with the test routines it calls.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms

Friend Class TestAll
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Bit mask of ticked boxes: box k adds 2^k, so ticking boxes 0 and 3 gives 1 + 8 = 9.
	''' </summary>
	Dim usercase As Short ' the answer the user thinks it is

    ''' <summary>
    ''' Stays False until Load finishes, so CheckedChanged events raised while the form is being
    ''' built do not touch usercase or play sounds.
    ''' </summary>
    Dim IsInitialized As Boolean = False
    ''' <summary>
    ''' Set once QuitApp(2) has confirmed, so a second FormClosing does not ask again.
    ''' </summary>
    Dim IsClosing As Boolean = False

    Private Sub TestAll_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        IsClosing = False

        ' activate help provider
        HelpProvider1.HelpNamespace = helpPath
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.SetHelpNavigator(Me, HelpNavigator.Topic)
        HelpProvider1.SetHelpKeyword(Me, "/html/Test.htm#ptest")

        IsInitialized = True

    End Sub

    Private Sub TestAll_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Dim i As Short
        ' avoid problems with self-raised events
        If activateform = False Then
            activateform = True
            Exit Sub
        End If

        ' Covers the controls while boxes and the question are rebuilt; it is hidden again at the
        ' end of this handler.
        CoverFrame.Visible = True
        CoverFrame.Enabled = True

        ' activate midis
        If Not midiplaying Then LoadPlayMidi()

        LoadedInfo(2)

        Call TestInitialize(2, 0)

        For i = 0 To 11
            ' Find searches child containers, and the (0) index requires every _Cases_ name from 0
            ' to 11 to exist.
            CType(Me.Controls.Find("_Cases_" & CStr(i), True)(0), CheckBox).CheckState = System.Windows.Forms.CheckState.Unchecked
            Me.Controls.Find("_Cases_" & CStr(i), True)(0).ForeColor = Drawing.Color.FromArgb(0, 192, 0)
            ' Math.Pow gives a Double that Option Strict Off converts for the bitwise And, and a
            ' nonzero result counts as True: caseopt = 5 shows only boxes 0 and 2.
            If caseopt And Math.Pow(2, i) Then
                ' if used
                Me.Controls.Find("_Cases_" & CStr(i), True)(0).Visible = True
            Else
                ' if not
                Me.Controls.Find("_Cases_" & CStr(i), True)(0).Visible = False
            End If
        Next

        ' Unchecking above may already have changed usercase through CheckedChanged, so it is
        ' zeroed to start from a clean mask.
        usercase = 0

        '  Randomize timer with the time
        Randomize()
        SetQuestion()
        CoverFrame.Visible = False
        CoverFrame.Enabled = False
    End Sub
	
	''' <summary>
	''' Stops music and the seconds timer while the form is in the background, and clears
	''' activateform so the next Activated skips re-initialising.
	''' </summary>
	Private Sub TestAll_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Deactivate
        StopMidi()
        ' stop seconds timer
        Timer1.Enabled = False
        activateform = False
    End Sub
	
	Private Sub TestAll_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        StopMidi()

        ' Once an exit is under way, the form closes without asking again.
        If IsExiting Then
            Exit Sub
        End If

        If Not IsClosing Then
            ' QuitApp(2) returning False keeps the form open by cancelling the close.
            If QuitApp(2) Then
                IsClosing = True
            Else
                eventArgs.Cancel = True
            End If
        End If

        If IsClosing Then
            ' avoid a calling-back by midi pulses
            IsExiting = True
            'End the application
            If Application.MessageLoop Then
                ' WinForms app
                Application.Exit()
            Else
                ' Console app
                End
            End If
        End If

    End Sub

    Private Sub TestAll_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize
        ' centre the form
        MainFrame.Left = (Me.Width - MainFrame.Width) \ 2
        ' Integer division keeps the position whole, and the extra 24 is taken off the height
        ' before centring.
        MainFrame.Top = (Me.Height - MainFrame.Height - 24) \ 2
    End Sub
	
	Private Sub SetQuestion()
		Dim i As Short
		Dim j As Short
        ' select a question

        SetQuest(2)

        ' The RTF codes centre the question (\qc), make it bold (\b) and set it to 18 points,
        ' because \fs36 counts half-points.
        Question.Rtf = rtfheader & "\qc\b\f0\fs36\cf0 " & quest(0) & rtffooter

        ' solve nosound issue
        j = 0
        ' nosound is forced on while the boxes are unchecked, so CheckedChanged plays no click for
        ' each box; j records whether to switch sound back on afterwards.
        If Not nosound Then
            j = 1
            nosound = True
        End If

        For i = 0 To 11
            Me.Controls.Find("_Cases_" & CStr(i), True)(0).ForeColor = Drawing.Color.White
            CType(Me.Controls.Find("_Cases_" & CStr(i), True)(0), CheckBox).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next
        If j = 1 Then
            nosound = False
        End If

        OK.Text = "OK"
		Answer1.Text = ""
		' Cleared after the unchecking loop so the new question starts with an empty mask.
		usercase = 0
	End Sub
	
	Private Sub Cases_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Cases_11.CheckedChanged, _Cases_10.CheckedChanged, _Cases_9.CheckedChanged, _Cases_8.CheckedChanged, _Cases_7.CheckedChanged, _Cases_6.CheckedChanged, _Cases_5.CheckedChanged, _Cases_4.CheckedChanged, _Cases_3.CheckedChanged, _Cases_2.CheckedChanged, _Cases_1.CheckedChanged, _Cases_0.CheckedChanged
        ' toggle case tickers.
        Dim s As String
        Dim k As Short

        If Not IsInitialized Then Exit Sub

        s = CType(eventSender, Control).Name
        ' The box index is the text after the last underscore, so "_Cases_11" gives 11.
        k = CShort(Mid(s, InStrRev(s, "_") + 1))
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.WaitToComplete)
        End If

        ' CheckedChanged fires only on a real change, so each untick subtracts exactly the 2^k
        ' that the matching tick added.
        If CType(Me.Controls.Find("_Cases_" & CStr(k), True)(0), CheckBox).CheckState = System.Windows.Forms.CheckState.Unchecked Then
            usercase -= Math.Pow(2, k)
        Else
            usercase += Math.Pow(2, k)
        End If
    End Sub
	
	Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK.Click
        Dim i As Short

        ' Tick-box
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_BIP06, AudioPlayMode.WaitToComplete)
        End If

        OK.Focus()

        ' select question if appropriate
        If OK.Text = "OK" Then
            asked = asked + 1
            ' Bits for hidden boxes are masked out: casecode 13 with caseopt 7 needs 5, so ticking
            ' boxes 0 and 2 is correct.
            If usercase = (casecode And caseopt) Then
                ' get it right !
                If Not nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BEEPUP, AudioPlayMode.WaitToComplete)
                End If
                Answer1.ForeColor = Drawing.Color.FromArgb(0, 192, 0)
                Answer1.Text = "Correct"
                score = score + 1
            Else
                ' wrong
                If Not nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZ02, AudioPlayMode.WaitToComplete)
                End If
                Answer1.ForeColor = Drawing.Color.Red
                Answer1.Text = "Wrong - correct answer in green above"
                ' show the correct answers
                For i = 0 To 11
                    ' Every bit of casecode is turned green; boxes hidden by caseopt stay
                    ' invisible anyway.
                    If (2 ^ i And casecode) Then
                        Me.Controls.Find("_Cases_" & CStr(i), True)(0).ForeColor = Drawing.Color.FromArgb(0, 192, 0)
                    End If
                Next
            End If

            ShowScore(0, score, asked, Me)

            ' activate Next button
            OK.Text = "Next"
            ' Each graded question uses one of the remaining questions, and the test ends through
            ' TestOver(2, 0) when none are left.
            toask = toask - 1
            If toask = 0 Then
                Call TestOver(2, 0)
            End If
        Else
            ' In "Next" mode, the click loads a new question and sets the button back to "OK".
            SetQuestion()
            If toask > 0 Then
                QNum2.Text = Trim(Str(asked + 1))
            End If
        End If
    End Sub
	
	Private Sub Question_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Question.Enter
        ' Focus is moved away from the question box so it never shows a caret.
        CaretHider.Text = ""
        CaretHider.Focus()
    End Sub

    Private Sub Quit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Quit.Click
        ' If EndTest(2) does not end the test, the quiz carries on with a fresh question.
        If Not EndTest(2) Then
            SetQuestion()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Dim q As Short
        ' time elapsed
        seconds = seconds + 1
        ' Score per minute: 10 correct after 120 seconds gives 5.
        speed = Int(score * 60 / seconds)
        ' is count-down active ?
        If Not countdownon Then
            Exit Sub
        End If
        ' The countdown is kept only in the label text; text that Val cannot read becomes 0, which
        ' counts as a time-out.
        q = CShort(Val(TimeLeft2.Text))
        If q > 0 Then
            ' not timed out, keep decrementing
            q = q - 1
            TimeLeft2.Text = Trim(Str(q))
        Else
            ' timed out
            If Not modalopen Then
                Call TestOver(2, 1)
            End If
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
        ' Polled on every tick while a MIDI file exists and music is on, passing the current track
        ' and its start and end points.
        If midiexists And Not nomusic Then
            ' It will tell you when you need to re-open the file or sound it will play
            Call CheckMidi(midiplayed, midistartpoint, midiendpoint)
        End If
    End Sub

    Private Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        ' The End statement stops the program at once, without running FormClosing.
        If QuitApp(2) Then
            'End the application
            End
        End If
    End Sub

    Private Sub mnuSearch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSearch.Click
        ' emulates pressing the F1 function of the app
        SendKeys.SendWait("{F1}")
    End Sub

    Private Sub mnuMidi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMidi.Click
        Call ToggleMidi()
    End Sub

    Private Sub mnuWave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWave.Click
        Call ToggleWave()
    End Sub

    Private Sub TestAll_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 is picked up by HelpProvider object

        Select Case eventArgs.KeyCode
            Case System.Windows.Forms.Keys.Enter
                ' Enter acts like clicking OK, and SuppressKeyPress stops the key from also
                ' reaching the focused control.
                Call OK_Click(OK, New System.EventArgs)
                eventArgs.SuppressKeyPress = True
            Case System.Windows.Forms.Keys.F3 ' Toggle Midis
                ToggleMidi()
            Case System.Windows.Forms.Keys.F4 ' Toggle Sound effects
                ToggleWave()
        End Select
    End Sub
End Class
