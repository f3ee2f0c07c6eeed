''' <summary>One test for each job of the program, run as the program joins its parts.</summary>
Public Class Jobs

    <Fact>
    Public Sub StartShowsSetUpAsTheDemoWithTheDaysLeft()
        Run(Sub()
                Start()
                Assert.Equal(0, userstatus)
                Assert.True(Forms.SetUp.DemoInfo.Visible)
                Assert.False(Forms.SetUp._NumQSel_1.Enabled)
                Assert.Equal("The time limit for use of this program expires in " & daysleft & ".", Forms.SetUp.LicenceExpiry.Text)
                Assert.Equal("30 days", daysleft)
            End Sub)
    End Sub

    <Fact>
    Public Sub LoadNounFileLoadsTheDemoListUpToItsLimit()
        Run(Sub()
                Start()
                Dialogs.Clear()
                Press(Forms.SetUp, "LoadFile")
                Assert.Equal("Demo List 1", Forms.SetUp.FileVLoaded2.Text)
                Assert.Equal(6, P)
                Assert.Equal("rex", word(6, 0))
                Assert.Contains("maximum number of items (6) for a demo noun list", Dialogs(0))
                Assert.Equal("1", Forms.SetUp.VocabSel.Text)
                Assert.Contains("Demo nouns", Forms.SetUp.ContentList.Items(0).ToString())
            End Sub)
    End Sub

    <Fact>
    Public Sub BehindTheLicenceAFilePickedInTheDialogLoadsWithItsOwnScoreFiles()
        Dim picked As String = Path.Combine(ProgramDir, "Vocabs", "Picked.txt")
        File.WriteAllLines(picked, New String() {"* Latin Noun Master Data File", "#4 Four", "puell,,0,4", "domin,,1,4", "rex,reg,3,4", "bell,,2,4", "grad,,5,4", "corn,,6,4", "r,,7,4"})
        Try
            Run(Sub()
                    Start()
                    userstatus = 1
                    Dialogs.Clear()
                    Answers.Enqueue(picked & "|Open")
                    Press(Forms.SetUp, "LoadFile")
                    userstatus = 0
                    Assert.Equal("Picked", Forms.SetUp.FileVLoaded2.Text)
                    Assert.Equal(7, P)
                    Assert.EndsWith("\HiScores\H1_Picked.txt", highf1)
                End Sub)
        Finally
            File.Delete(picked)
        End Try
    End Sub

    <Fact>
    Public Sub NounListsAreCheckedRewrittenAndPicked()
        Run(Sub()
                Start()
                userstatus = 1
                LoadNouns("Three Lists.txt", "* Latin Noun Master Data File", "#1 One", "puell,,0,1", "#2 Two", "domin,,1,2", "#3 Three", "rex,reg,3,3")
                userstatus = 0
                Dim keys As Form = Forms.SetUp
                Forms.SetUp.VocabSel.Text = "3, 1-2"
                CallPrivate(keys, "VocabSel_KeyPress", Forms.SetUp.VocabSel, New KeyPressEventArgs(Chr(13)))
                Assert.Equal("1-3", Forms.SetUp.VocabSel.Text)
                Dialogs.Clear()
                Forms.SetUp.VocabSel.Text = "3-1"
                CallPrivate(keys, "VocabSel_KeyPress", Forms.SetUp.VocabSel, New KeyPressEventArgs(Chr(13)))
                Assert.Contains("does not make sense", Dialogs(0))
                Forms.SetUp.VocabSel.Text = "1"
                Forms.SetUp.ContentList.SelectedIndex = 2
                Assert.Equal("1,3", Forms.SetUp.VocabSel.Text)
                ' Another file's range of lists replaces this one's, so list 1 is refused in it.
                LoadNouns("Two Lists.txt", "* Latin Noun Master Data File", "#2 Two", "domin,,1,2", "#3 Three", "rex,reg,3,3")
                Dialogs.Clear()
                Forms.SetUp.VocabSel.Text = "1"
                CallPrivate(keys, "VocabSel_KeyPress", Forms.SetUp.VocabSel, New KeyPressEventArgs(Chr(13)))
                Assert.Contains("does not make sense", Dialogs(0))
                userstatus = 1
                Forms.SetUp.ParaSel.Enabled = True
                Press(Forms.SetUp, "ParaSel")
                Assert.Equal(1, paraopt)
                Press(Forms.SetUp, "ParaSel")
                Assert.Equal(0, paraopt)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartTestRefusesWhatCannotBeTested()
        Run(Sub()
                Start()
                Dim refusal = Function(setting As Action) As String
                                  setting()
                                  Dialogs.Clear()
                                  Press(Forms.SetUp, "StartTest")
                                  Return Dialogs(0)
                              End Function
                loaded = False
                Assert.Contains("not loaded a noun list file", refusal(Sub() Forms.SetUp.UserName3.Text = ""))
                Press(Forms.SetUp, "LoadFile")
                For Each N In New Integer() {0, 1, 3}
                    Press(Forms.SetUp, "_DeclSel_" & N)
                Next
                Assert.Contains("not selected any declensions", refusal(Sub()
                                                                         End Sub))
                For Each N In New Integer() {0, 1, 3}
                    Press(Forms.SetUp, "_DeclSel_" & N)
                Next
                For N = 1 To 5
                    Press(Forms.SetUp, "_CaseSel_" & N)
                Next
                Assert.Contains("not selected sufficient cases", refusal(Sub() Forms.SetUp._NumbSel_0.Checked = True))
                For N = 1 To 5
                    Press(Forms.SetUp, "_CaseSel_" & N)
                Next
                Assert.Contains("'Identify case from list' test you must select 'Both'", refusal(Sub()
                                                                                                  End Sub))
                Forms.SetUp._NumbSel_2.Checked = True
                userstatus = 1
                Forms.SetUp._NumQSel_2.Enabled = True
                Assert.Contains("timed test with an unlimited number", refusal(Sub()
                                                                                Forms.SetUp._TimeSel_1.Checked = True
                                                                                Forms.SetUp._NumQSel_2.Checked = True
                                                                            End Sub))
                userstatus = 0
                Forms.SetUp._TimeSel_0.Checked = True
                Forms.SetUp._NumQSel_0.Checked = True
                Assert.Contains("not entered your name", refusal(Sub() Forms.SetUp.UserName3.Text = ""))
                Assert.True(Forms.SetUp.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ViewSelectionListsTheItemsOfTheChosenLists()
        Run(Sub()
                Start()
                userstatus = 1
                LoadNouns("Two Lists.txt", "* Latin Noun Master Data File", "#1 One", "puell,,0,1", "domin,,1,1", "puer,puer,1,1",
                          "#2 Two", "rex,reg,3,2", "agricol,,0,2", "civis,civ+,3,2")
                userstatus = 0
                Forms.SetUp.VocabSel.Text = "2"
                Dialogs.Clear()
                Press(Forms.SetUp, "ViewSelection")
                Assert.StartsWith("ViewSelect", Dialogs(0))
                For Each shown In New String() {"rex", "regis", "agricola", "agricolae", "civis", "3MF", "1F"}
                    Assert.Contains(shown, Dialogs(0))
                Next
                Assert.DoesNotContain("puell", Dialogs(0))
                Assert.DoesNotContain("domin", Dialogs(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub ReviewSelectionShowsEveryFormOfEachItem()
        Run(Sub()
                Start()
                Press(Forms.SetUp, "LoadFile")
                Dialogs.Clear()
                Press(Forms.SetUp, "ReviewSelection")
                Assert.StartsWith("ReviewSelect", Dialogs(0))
                For Each shown In New String() {"puellarum", "puellis", "agricolam", "dominorum", "puero", "agrum", "regibus", "Ablative"}
                    Assert.Contains(shown, Dialogs(0))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub TheHelpButtonsOpenAndCloseTheirWindows()
        Run(Sub()
                Start()
                Press(Forms.SetUp, "HelpCase")
                Assert.True(Forms.HelpCases.Visible)
                Assert.Contains("Ablative", AllText(Forms.HelpCases))
                Press(Forms.SetUp, "HelpCase")
                Assert.False(Forms.HelpCases.Visible)
                Press(Forms.SetUp, "HelpDecl")
                Assert.True(Forms.HelpDecls.Visible)
                Assert.Contains("3MF", AllText(Forms.HelpDecls))
                Press(Forms.SetUp, "HelpDecl")
                Assert.False(Forms.HelpDecls.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub IdentifyCaseFromListScoresRightAndWrong()
        Run(Sub()
                Dim mc As Form = BeginTest(0)
                Assert.Equal("None of these", AllText(mc.Controls.Find("_AnsMC_4", True)(0)).Trim())
                Press(mc, "_AnsMC_" & rightans)
                Assert.Equal(Color.FromArgb(0, 192, 0), mc.Controls.Find("_AnsMC_" & rightans, True)(0).BackColor)
                Press(mc, "Question")
                Dim wrong As Integer = (rightans + 1) Mod 5
                Press(mc, "_AnsMC_" & wrong)
                Assert.Equal(Color.FromArgb(255, 159, 159), mc.Controls.Find("_AnsMC_" & wrong, True)(0).BackColor)
                Assert.Equal("1", mc.Controls.Find("Score2", True)(0).Text)
                Assert.Equal("2", mc.Controls.Find("Score2a", True)(0).Text)
                Assert.Equal("50%", mc.Controls.Find("Percent", True)(0).Text)
                Assert.Equal(Color.Yellow, Forms.TestMC.Rating.FillColor)
                Answers.Enqueue("Setup")
                Press(mc, "Quit")
            End Sub)
    End Sub

    <Fact>
    Public Sub TypeCaseChecksTheTypedForm()
        Run(Sub()
                Dim t As LatinNoun.Test = BeginTest(1)
                Dim right As String = StripRTFcodes(answer(0))
                t.AnswerBox.Text = " " & UCase(right)
                Press(t, "OK")
                Assert.Equal("Correct", t.Answer1.Text)
                Press(t, "OK")
                right = StripRTFcodes(answer(0))
                t.AnswerBox.Text = right & "x"
                Press(t, "OK")
                Assert.Equal("Wrong - the correct answer is :", t.Answer1.Text)
                Assert.Equal(right, t.Answer1b.Text.Trim())
                Assert.Equal("1", t.Controls.Find("Score2", True)(0).Text)
                Answers.Enqueue("Setup")
                Press(t, "Quit")
            End Sub)
    End Sub

    <Fact>
    Public Sub IdentifyPossibleCaseWantsEveryCaseTicked()
        Run(Sub()
                Dim t As LatinNoun.TestAll = BeginTest(2)
                For i = 0 To 11
                    If (casecode And caseopt And (2 ^ i)) <> 0 Then CType(t.Controls.Find("_Cases_" & i, True)(0), CheckBox).Checked = True
                Next
                Press(t, "OK")
                Assert.Equal("Correct", t.Answer1.Text)
                Press(t, "OK")
                Press(t, "OK")
                Assert.Equal("Wrong - correct answer in green above", t.Answer1.Text)
                Assert.Equal("50%", t.Percent.Text)
                Answers.Enqueue("Setup")
                Press(t, "Quit")
            End Sub)
    End Sub

    <Fact>
    Public Sub ATimedTestEndsWhenTheTimeRunsOut()
        Run(Sub()
                Dim mc As LatinNoun.TestMC = BeginTest(0, "_TimeSel_1")
                Assert.Equal("80", mc.TimeLeft2.Text)
                CallPrivate(mc, "Timer1_Tick", Nothing, EventArgs.Empty)
                Assert.Equal("79", mc.TimeLeft2.Text)
                mc.TimeLeft2.Text = "0"
                Dialogs.Clear()
                CallPrivate(mc, "Timer1_Tick", Nothing, EventArgs.Empty)
                Assert.Contains("You have run out of time on this test.", Dialogs(0))
                Assert.False(mc.Visible)
                Assert.True(Forms.SetUp.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub EndOffersContinueSetupAndQuit()
        Run(Sub()
                Dim mc As Form = BeginTest(0)
                Press(mc, "_AnsMC_0")
                Dialogs.Clear()
                Answers.Enqueue("Continue")
                Press(mc, "Quit")
                Assert.Contains("Click 'Quit' to close down", Dialogs(0))
                Assert.True(mc.Visible)
                Answers.Enqueue("Setup")
                Press(mc, "Quit")
                Assert.False(mc.Visible)
                Assert.True(Forms.SetUp.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AGoodFinishedTestEntersBothScoreTables()
        Run(Sub()
                Start()
                File.Delete(Path.Combine(ProgramDir, "HiScores", "H1_Demo List 1.txt"))
                File.Delete(Path.Combine(ProgramDir, "HiScores", "H2_Demo List 1.txt"))
                Dim mc As Form = BeginTest(0)
                seconds = 60
                Dialogs.Clear()
                For Q = 1 To 10
                    Press(mc, "_AnsMC_" & rightans)
                    If Q < 10 Then Press(mc, "Question")
                Next
                Assert.Contains("You have completed this test.", Dialogs(0))
                Assert.StartsWith("WellDone", Dialogs(1))
                Assert.Contains("You're in the top 10.", Dialogs(1))
                Assert.Contains(" 1  Tester ", File.ReadAllText(Path.Combine(ProgramDir, "HiScores", "H1_Demo List 1.txt")))
                Assert.Contains("  1  Tester ", File.ReadAllText(Path.Combine(ProgramDir, "HiScores", "H2_Demo List 1.txt")))
                Press(Forms.SetUp, "ViewScores")
                Activate(Forms.HighScore)
                Assert.Equal("Tester", Forms.HighScore._UserName_0.Text)
                Assert.Contains("  1  Tester ", Forms.HighScore.TopTotals.Text)
                Press(Forms.SetUp, "ViewScores")
            End Sub)
    End Sub

    <Fact>
    Public Sub ClearingAScoreTableAsksFirst()
        Run(Sub()
                Start()
                Press(Forms.SetUp, "LoadFile")
                UpdateTop10WithTester()
                Dialogs.Clear()
                Answers.Enqueue("No")
                Press(Forms.HighScore, "Clear10")
                Assert.Contains("Are you sure you wish to clear the Top 10", Dialogs(0))
                Assert.Equal("Tester", Forms.HighScore._UserName_0.Text)
                Answers.Enqueue("Yes")
                Press(Forms.HighScore, "Clear10")
                Assert.Equal("Latin Noun Master", Forms.HighScore._UserName_0.Text)
                Assert.DoesNotContain("Tester", File.ReadAllText(highf1))
            End Sub)
    End Sub

    ''' <summary>Puts a row for Tester at the top of the Top 10 file, as a good test does.</summary>
    Private Sub UpdateTop10WithTester()
        ZeroTopTen()
        Dim rows() As String = File.ReadAllLines(highf1)
        rows(4) = " 1  Tester                12:00  01-01-26       999999     10/10   lu nvagdbsa 12b3n4c5      6"
        File.WriteAllLines(highf1, rows)
        LoadTop10()
    End Sub

    <Fact>
    Public Sub PrintingAScoreTableDrawsItsPages()
        Run(Sub()
                Start()
                Press(Forms.SetUp, "LoadFile")
                Dim preview As New Printing.PreviewPrintController()
                Forms.HighScore.PrintDocument1.PrintController = preview
                UpdateTop10WithTester()
                Dialogs.Clear()
                Press(Forms.HighScore, "Print10")
                Assert.Equal(2, Dialogs.Count)
                Dim pages = preview.GetPreviewPageInfo()
                Assert.Single(pages)
                Assert.Equal(18, TextRows(CType(pages(0).Image, Bitmap)))
            End Sub)
    End Sub

    ''' <summary>Counts the rows of text drawn on a page: the bands of lines holding dark pixels.</summary>
    Private Function TextRows(ByVal page As Bitmap) As Integer
        Dim inrow As Boolean = False
        TextRows = 0
        For y = 0 To page.Height - 1
            Dim dark As Boolean = False
            For x = 0 To page.Width - 1
                If page.GetPixel(x, y).GetBrightness() < 0.5 And page.GetPixel(x, y).A > 127 Then dark = True : Exit For
            Next
            If dark And Not inrow Then TextRows += 1
            inrow = dark
        Next
    End Function

    <Fact>
    Public Sub MusicPlaysWithTheTestsAndAgainAfterItsEndPoint()
        Dim points As String = Path.Combine(ProgramDir, "Files", "Midi", "midi00.txt")
        File.WriteAllLines(points, New String() {"100", "400"})
        Try
            Run(Sub()
                    Dim mc As Form = BeginTest(0, "MusicOn")
                    Assert.True(midiplaying)
                    Assert.EndsWith("midi00.mid", midiplayed)
                    Assert.Equal("400", midiendpoint)
                    CallPrivate(mc, "TestMC_KeyDown", mc, New KeyEventArgs(Keys.F3))
                    Assert.False(midiplaying)
                    CallPrivate(mc, "TestMC_KeyDown", mc, New KeyEventArgs(Keys.F3))
                    Assert.True(midiplaying)
                    ' The test ticks the half-second timer itself below; no test form's timer may do it first.
                    Forms.TestMC.Timer2.Enabled = False
                    Forms.Test.Timer2.Enabled = False
                    Forms.TestAll.Timer2.Enabled = False
                End Sub)
            Thread.Sleep(400)
            Run(Sub()
                    Dim player As Object = GetType(SoundPlayer).GetField("device", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
                    Assert.False(player.IsPlaying)
                    CallPrivate(Forms.TestMC, "Timer2_Tick", Nothing, EventArgs.Empty)
                    player = GetType(SoundPlayer).GetField("device", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
                    Assert.True(player.IsPlaying)
                    Answers.Enqueue("Setup")
                    Press(Forms.TestMC, "Quit")
                    Activate(Forms.SetUp)
                    Assert.False(midiplaying)
                End Sub)
        Finally
            File.Delete(points)
        End Try
    End Sub

    <Fact>
    Public Sub HighlightEndingsColoursTheEndings()
        Run(Sub()
                Start()
                Press(Forms.SetUp, "LoadFile")
                Press(Forms.SetUp, "HighlightOn")
                StemEnd(0, 1, 3, 0, 0)
                Assert.Equal("puellae", quest(0))
                Press(Forms.SetUp, "HighlightOn")
                StemEnd(0, 1, 3, 0, 0)
                Assert.Equal("puell\cf6 ae", quest(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheTimeLimit()
        Run(Sub()
                Start()
                Dialogs.Clear()
                Forms.SetUp.mnuAbout_Click(Nothing, EventArgs.Empty)
                Assert.StartsWith("AboutDetails", Dialogs(0))
                Assert.Contains("Time limit for use :  " & timelimitdate, Dialogs(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub FullVersionInformationIsShown()
        Run(Sub()
                Start()
                Dialogs.Clear()
                Forms.SetUp.mnuPurchase_Click(Nothing, EventArgs.Empty)
                Assert.StartsWith("Purchase", Dialogs(0))
                Assert.Contains("The full version of 'Latin Noun Master'", Dialogs(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub EachWindowsHelpTopicIsInTheHelpFileBesideTheProgram()
        Run(Sub()
                For n As Short = -1 To 2
                    Dim f As Form = Forms.SetUp
                    If n < 0 Then Start() Else f = BeginTest(n)
                    Dim help As HelpProvider = f.GetType().GetProperty("HelpProvider1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                    Dim page As String = help.GetHelpKeyword(f).Split("#"c)(0)
                    Assert.Equal(ProgramDir & "\Files\LatinNoun.chm", help.HelpNamespace)
                    Assert.Contains(page, Text.Encoding.ASCII.GetString(File.ReadAllBytes(help.HelpNamespace)))
                    If n < 0 Then Continue For
                    Press(f, If(n = 0, "_AnsMC_0", "OK"))
                    Answers.Enqueue("Setup")
                    Press(f, "Quit")
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub QuitAsksAndQuitsOnlyOnYes()
        Run(Sub()
                Start()
                Dialogs.Clear()
                Answers.Enqueue("No")
                Forms.SetUp.mnuExit_Click(Nothing, EventArgs.Empty)
                Assert.Contains("Do you really want to quit?", Dialogs(0))
                Assert.True(Forms.SetUp.Visible)
                Answers.Enqueue("Yes")
                Assert.True(QuitApp(4))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheNetworkVersionReadsItsFilesAndAsksForThePassword()
        Dim files As String = Path.Combine(ProgramDir, "Files")
        File.WriteAllLines(Path.Combine(files, "Password.txt"), New String() {"ten", "twofifty"})
        File.WriteAllLines(Path.Combine(files, "NameFormat.txt"), New String() {"L"})
        Try
            Run(Sub()
                    Start()
                    Press(Forms.SetUp, "LoadFile")
                    userstatus = 2
                    Initialize()
                    Assert.Equal("ten", password1)
                    Assert.Equal(LCase(Environment.UserName), nameofuser)
                    Assert.False(passwordok)
                    UpdateTop10WithTester()
                    Dialogs.Clear()
                    Answers.Enqueue("twofifty|OK")
                    Press(Forms.HighScore, "Clear10")
                    Assert.StartsWith("PasswordEntry", Dialogs(0))
                    Assert.Contains("to clear Top 10", Dialogs(0))
                    Assert.Equal("Tester", Forms.HighScore._UserName_0.Text)
                    Answers.Enqueue("ten|OK")
                    Press(Forms.HighScore, "Clear10")
                    Assert.Equal("Latin Noun Master", Forms.HighScore._UserName_0.Text)
                End Sub)
        Finally
            userstatus = 0
            passwordok = True
            File.Delete(Path.Combine(files, "Password.txt"))
            File.Delete(Path.Combine(files, "NameFormat.txt"))
        End Try
    End Sub
End Class
