<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one thread of their own, with its message loop, as the program
''' does; raises Activated as a window manager would, and answers the modal dialogs that open.
''' </summary>
Friend Module Ui
    Private host As Control
    ''' <summary>Each modal window closed so far: its name, a colon, then all its text.</summary>
    Friend Dialogs As New List(Of String)
    ''' <summary>
    ''' The buttons to press in the next modal windows, in order ("OK" when none is left); "text|OK"
    ''' first types the text into the window's text box (or the file dialog's file name box).
    ''' </summary>
    Friend Answers As New Queue(Of String)
    ''' <summary>The modal windows answered that have not closed yet.</summary>
    Private ReadOnly answered As New List(Of Form)

    Friend Sub Run(ByVal action As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    host = New Control()
                                    host.CreateControl()
                                    AddHandler Application.Idle, AddressOf CloseDialogs
                                    ready.Set()
                                    Application.Run()
                                End Sub)
            t.IsBackground = True
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If Not failure Is Nothing Then Throw New TargetInvocationException(failure.Message & vbLf & failure.StackTrace, failure)
    End Sub

    Private Sub CloseDialogs(ByVal sender As Object, ByVal e As EventArgs)
        Dim open As New List(Of Form)
        For Each f As Form In Application.OpenForms
            If f.Modal And f.Visible And Not answered.Contains(f) Then open.Add(f)
        Next
        For Each f As Form In open
            answered.Add(f)
            AddHandler f.VisibleChanged, AddressOf Hidden
            Dialogs.Add(f.Name & ": " & AllText(f))
            Dim answer() As String = Split(If(Answers.Count > 0, Answers.Dequeue(), "OK"), "|")
            Dim pressed As Boolean = False
            For Each c As Control In AllControls(f)
                If answer.Length = 2 And (TypeOf c Is TextBox Or (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)) Then c.Text = answer(0)
            Next
            For Each c As Control In AllControls(f)
                If TypeOf c Is Button And c.Text = answer(answer.Length - 1) And c.Visible And Not pressed Then
                    CType(c, Button).PerformClick()
                    pressed = True
                End If
            Next
            If Not pressed Then f.DialogResult = DialogResult.OK
        Next
    End Sub

    Private Sub Hidden(ByVal sender As Object, ByVal e As EventArgs)
        answered.Remove(sender)
        RemoveHandler CType(sender, Form).VisibleChanged, AddressOf Hidden
    End Sub

    Friend Function AllText(ByVal f As Control) As String
        AllText = f.Text
        For Each c As Control In AllControls(f)
            AllText &= vbLf & c.Text
        Next
    End Function

    Private Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(AllControls(c))
        Next
        Return found
    End Function

    ''' <summary>Raises the form's Activated event, which a window manager would bring.</summary>
    Friend Sub Activate(ByVal f As Form)
        GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {EventArgs.Empty})
    End Sub

    Friend ReadOnly Property Forms As LatinNoun.My.MyProject.MyForms
        Get
            Return LatinNoun.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The program's folder, where it looks for Vocabs, Files and HiScores.</summary>
    Friend ReadOnly Property ProgramDir As String
        Get
            Return LatinNoun.My.MyProject.Application.Info.DirectoryPath
        End Get
    End Property

    ''' <summary>What the start does: the licence check, then SetUp shown; and SetUp activated, as on a return to it.</summary>
    Friend Sub Start()
        If Not Forms.SetUp.Visible Then
            Directory.CreateDirectory(Path.Combine(ProgramDir, "HiScores"))
            CheckLicence.Check()
            Forms.SetUp.Show()
        End If
        userstatus = 0
        Activate(Forms.SetUp)
        ' The Setup choices as they start, so that no test depends on the one before it.
        For Each choice In New String() {"_TestSel_0", "_NumbSel_2", "_TimeSel_0", "_NumQSel_0"}
            CType(Forms.SetUp.Controls.Find(choice, True)(0), RadioButton).Checked = True
        Next
        For Each box In New String() {"_CaseSel_0", "_CaseSel_1", "_CaseSel_2", "_CaseSel_3", "_CaseSel_4", "_CaseSel_5", "_DeclSel_0", "_DeclSel_1", "_DeclSel_3", "SoundOn", "HighlightOn", "MusicOn"}
            If CType(Forms.SetUp.Controls.Find(box, True)(0), CheckBox).Checked = (box = "MusicOn") Then Press(Forms.SetUp, box)
        Next
    End Sub

    ''' <summary>Loads noun file lines as Load Noun File does once the file is read.</summary>
    Friend Sub LoadNouns(ByVal name As String, ParamArray lines() As String)
        fileP = ProgramDir & "\Vocabs\" & name
        fileN = name
        CallPrivate(Forms.SetUp, "ProcessVocab", New ArrayList(lines))
    End Sub

    ''' <summary>Clicks a control of a form, raising its Click event as a person's click does.</summary>
    Friend Sub Press(ByVal f As Form, ByVal name As String)
        Dim c As Control = f.Controls.Find(name, True)(0)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Loads the demo list, then starts a test of the given type (0 list, 1 type, 2 possible), with one more Setup choice clicked.</summary>
    Friend Function BeginTest(ByVal testtype As Short, Optional ByVal choice As String = "") As Form
        Start()
        If choice <> "" Then Press(Forms.SetUp, choice)
        Press(Forms.SetUp, "LoadFile")
        CType(Forms.SetUp.Controls.Find("_TestSel_" & testtype, True)(0), RadioButton).Checked = True
        Forms.SetUp.UserName3.Text = "Tester"
        Dialogs.Clear()
        Press(Forms.SetUp, "StartTest")
        BeginTest = Choose(testtype + 1, Forms.TestMC, Forms.Test, Forms.TestAll)
        Assert.True(BeginTest.Visible, "The test did not start: " & String.Join(vbLf, Dialogs))
        Activate(BeginTest)
    End Function

    ''' <summary>Calls a private member of the program's forms, as its own handlers do.</summary>
    Friend Function CallPrivate(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
    End Function
End Module
