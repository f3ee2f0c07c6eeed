''' <summary>The rules that the jobs rest on, related cases grouped.</summary>
Public Class Rules

    ''' <summary>The endings tables loaded by a noun file, with highlighting off.</summary>
    Private Sub LoadTables()
        Start()
        Press(Forms.SetUp, "LoadFile")
        highlightendings = False
    End Sub

    ''' <summary>
    ''' Each row gives a declension index D, the noun's two stems, a slot X from 0 to 11, the form
    ''' expected there and its code. In every row the code has bit X set, plus one bit for each
    ''' other slot that gives the same form: agrum in slot 2 gives 4, which is bit 2 alone, while
    ''' puellae in slot 3 gives 216 = 8+16+64+128, which is bits 3, 4, 6 and 7.
    ''' </summary>
    <Theory>
    <InlineData(0, "puell", "", 3, "puellae", 216)>
    <InlineData(0, "de", "", 10, "deabus", 3072)>
    <InlineData(0, "fili", "", 11, "filiabus", 3072)>
    <InlineData(1, "domin", "", 1, "domine", 2)>
    <InlineData(1, "de", "", 6, "di", 192)>
    <InlineData(1, "de", "", 11, "dis", 3072)>
    <InlineData(1, "de", "", 1, "deus", 3)>
    <InlineData(1, "fili", "", 1, "fili", 2)>
    <InlineData(1, "ager", "agr", 0, "ager", 3)>
    <InlineData(1, "ager", "agr", 2, "agrum", 4)>
    <InlineData(2, "bell", "", 6, "bella", 448)>
    <InlineData(3, "rex", "reg", 3, "regis", 8)>
    <InlineData(3, "civis", "civ+", 9, "civium", 512)>
    <InlineData(3, "civis", "civ+", 0, "civis", 11)>
    <InlineData(3, "nubes", "nub+", 7, "nubes", 451)>
    <InlineData(3, "ignis", "ign+", 5, "igni", 48)>
    <InlineData(4, "nomen", "nomin", 2, "nomen", 7)>
    <InlineData(4, "mare", "mar+", 6, "maria", 448)>
    <InlineData(4, "mare", "mar+", 9, "marium", 512)>
    <InlineData(5, "grad", "", 4, "gradui", 16)>
    <InlineData(5, "dom", "", 5, "domo", 32)>
    <InlineData(5, "dom", "", 8, "domos", 256)>
    <InlineData(5, "dom", "", 0, "domus", 203)>
    <InlineData(6, "corn", "", 0, "cornu", 55)>
    <InlineData(7, "r", "", 3, "rei", 24)>
    Public Sub StemEndGivesEachFormWithEveryCaseItCanBe(ByVal D As Short, ByVal first As String, ByVal second As String, ByVal X As Short, ByVal form As String, ByVal code As Short)
        ' Run performs the body on the forms' own thread, so the globals and forms it touches are
        ' only ever changed from that one thread.
        Run(Sub()
                LoadTables()
                ' Row 999 of word is filled here only to hold this case's two stems, which StemEnd
                ' reads through the 999 passed to it.
                word(999, 0) = first
                word(999, 1) = second
                StemEnd(D, 999, X, 0, 0)
                ' LoadTables turned highlighting off. It is turned back on before the asserts, so
                ' a failing assert does not leave it off for the next test.
                highlightendings = True
                Assert.Equal(form, quest(0))
                Assert.Equal(code, answercode(0))
            End Sub)
    End Sub

    ''' <summary>
    ''' The list file loaded below holds lists 1, 2, 3 and 5 only. So "1-5" is rewritten as "1-3,5",
    ''' a trailing comma or space is accepted and the numbers are sorted. A reversed range, an empty
    ''' item, a leading comma, a semicolon or the missing list 6 is refused.
    ''' </summary>
    <Theory>
    <InlineData("1-3,5", "1-3,5")>
    <InlineData("1-5", "1-3,5")>
    <InlineData("5, 2,1,3,", "1-3,5")>
    <InlineData("2", "2")>
    <InlineData("5-3", "")>
    <InlineData("1,,2", "")>
    <InlineData(",1", "")>
    <InlineData("1;2", "")>
    <InlineData("6", "")>
    Public Sub NounListRangesAreCheckedAndRewrittenCompactly(ByVal typed As String, ByVal rewritten As String)
        Run(Sub()
                Start()
                userstatus = 1
                ' Each line after the header reads stem, second stem, declension index (as D
                ' above) and list number.
                LoadNouns("Five Lists.txt", "* Latin Noun Master Data File", "puell,,0,1", "domin,,1,2", "rex,reg,3,3", "bell,,2,5")
                userstatus = 0
                Forms.SetUp.VocabSel.Text = typed
                Dialogs.Clear()
                CallPrivate(Forms.SetUp, "CountTestWords")
                ' An empty expected rewrite marks a typed selection that must be refused with a
                ' message, not rewritten.
                If rewritten = "" Then
                    Assert.True(usererr)
                    Assert.Contains("does not make sense", Dialogs(0))
                Else
                    Assert.Equal(rewritten, Forms.SetUp.VocabSel.Text)
                    Assert.Empty(Dialogs)
                End If
            End Sub)
    End Sub

    ''' <summary>
    ''' Each row after the first changes one option from the first row's 0, 0, 0. Test type 1 raises
    ''' the total from 3440 to 34406, type 2 raises it to 10321, number choice 2 doubles it to 6881,
    ''' and paradigms lower it to 983.
    ''' </summary>
    <Theory>
    <InlineData(0, 0, 0, 3440)>
    <InlineData(1, 0, 0, 34406)>
    <InlineData(2, 0, 0, 10321)>
    <InlineData(0, 2, 0, 6881)>
    <InlineData(0, 0, 1, 983)>
    Public Sub ShowScoreWeighsTheTotalByTheTestsOptions(ByVal test As Short, ByVal number As Short, ByVal paradigms As Short, ByVal total As Double)
        Run(Sub()
                Start()
                ' The two selection counts are saved so that they can be restored after the fixed
                ' values below are used.
                Dim decls As Short = numdeclsel, cases As Short = numcasesel
                nw = 20 : testopt = test : numbopt = number : paraopt = paradigms
                ' Words, declensions, cases and seconds are held fixed, so only the three options
                ' vary the total.
                numdeclsel = 2 : numcasesel = 3 : seconds = 120
                ShowScore(0, 8, 10, Forms.TestMC)
                ' Options and counts go back to Start's defaults before the asserts, so a failed
                ' assert leaves no changed settings behind.
                testopt = 0 : numbopt = 2 : paraopt = 0 : numdeclsel = decls : numcasesel = cases
                Assert.Equal(total, totalscore)
                Assert.Equal(CStr(total), Forms.TestMC.Controls.Find("Total2", True)(0).Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' The rows sit on both sides of each band edge: 24 and 25 percent differ, as do 64 and 65. 99
    ''' is Magenta, 100 alone is White, and 0 right gives Black.
    ''' </summary>
    <Theory>
    <InlineData(0, 10, "Black")>
    <InlineData(24, 100, "Red")>
    <InlineData(25, 100, "Orange")>
    <InlineData(64, 100, "Yellow")>
    <InlineData(65, 100, "Green")>
    <InlineData(94, 100, "Cyan")>
    <InlineData(99, 100, "Magenta")>
    <InlineData(100, 100, "White")>
    Public Sub ShowScoreRatesThePercentageInColourBands(ByVal S As Short, ByVal A As Short, ByVal band As String)
        Run(Sub()
                Start()
                ShowScore(0, S, A, Forms.TestMC)
                Assert.Equal(Color.FromName(band), Forms.TestMC.Rating.FillColor)
                Assert.Equal(Color.FromName(band), Forms.TestMC.Percent.BackColor)
            End Sub)
    End Sub

    ''' <summary>Ends a test of the given score in the Top 10 of 900, 500 and 100 points.</summary>
    Private Sub EndTestScoring(ByVal right As Short, ByVal questions As Short, ByVal total As Double)
        ' The high score file is read only after LoadFile and the two zeroing calls. The three
        ' rows written into it are then the only scores to rank against.
        Start()
        Press(Forms.SetUp, "LoadFile")
        ZeroTopTen()
        ZeroTop250()
        ' The first three score entries sit at indexes 4 to 6 of the file, in its fixed-width
        ' columns.
        Dim rows() As String = File.ReadAllLines(highf1)
        rows(4) = " 1  First                 12:00  01-01-26          900     10/10   lu nvagdbsa 13        6"
        rows(5) = " 2  Second                12:00  01-01-26          500     10/10   lu nvagdbsa 13        6"
        rows(6) = " 3  Third                 12:00  01-01-26          100     10/10   lu nvagdbsa 13        6"
        File.WriteAllLines(highf1, rows)
        nameofuser = "New"
        score = right : asked = questions : totalscore = total
        Dialogs.Clear()
        UpdateHighScores(1)
    End Sub

    <Fact>
    Public Sub AHighScoreIsPlacedByItsTotalAndTheRowsBelowMoveDown()
        Run(Sub()
                ' A total of 600 falls between the rows of 900 and 500. It takes place 2, and
                ' Second and Third move down one.
                EndTestScoring(7, 10, 600)
                Assert.Equal(New String() {"First", "New", "Second", "Third"}, New String() {top10(0, 0), top10(1, 0), top10(2, 0), top10(3, 0)})
                Assert.Equal("7/10", top10(1, 3))
                Assert.Contains(" 2  New ", File.ReadAllLines(highf1)(5))
                ' The second file was zeroed, so New takes its first row.
                Assert.Contains("  1  New ", File.ReadAllLines(highf2)(4))
                Assert.Contains("  2  Latin Noun Master ", File.ReadAllLines(highf2)(5))
                Assert.StartsWith("WellDone", Dialogs(0))
            End Sub)
    End Sub

    ''' <summary>
    ''' 9 of 9 fails for having fewer than 10 questions. 6 of 10 fails because 0.6 is under two
    ''' thirds, while 7 of 10 (0.7) passes.
    ''' </summary>
    <Theory>
    <InlineData(9, 9)>
    <InlineData(6, 10)>
    Public Sub AHighScoreNeedsTenQuestionsAndTwoThirdsRight(ByVal right As Short, ByVal questions As Short)
        Run(Sub()
                EndTestScoring(right, questions, 600)
                Assert.Equal("Second", top10(1, 0))
                Assert.Contains("must answer at least 10 questions and get at least two thirds", Dialogs(0))
                Assert.Single(Dialogs)
                Assert.DoesNotContain("New", File.ReadAllText(highf2))
            End Sub)
    End Sub

    <Theory>
    <InlineData("Not a noun file", "This is not a Latin Noun Master noun list file.")>
    <InlineData("puell,0", "You have omitted some part of an item.")>
    <InlineData("puell,,0,1,2", "You have too many comma separators in this line.")>
    <InlineData("puell,,0,101", "Noun list numbers must be in the range 1 to 100.")>
    <InlineData("#Nouns", "# indicates a noun list header line")>
    <InlineData("#101 Nouns", "# indicates a noun list header line")>
    Public Sub ANounFileWithAFaultIsRefusedWithItsReason(ByVal line As String, ByVal reason As String)
        Run(Sub()
                Start()
                Dialogs.Clear()
                ' A file without the master header line is refused outright, with no line number
                ' given.
                If line.StartsWith("Not") Then
                    LoadNouns("Faulty.txt", line)
                Else
                    ' The faulty line is third, after the header and one good noun. The first
                    ' message gives its reason and its line, and the second says the program
                    ' cannot start.
                    LoadNouns("Faulty.txt", "* Latin Noun Master Data File", "agricol,,0,1", line)
                    Assert.Contains("at line 3", Dialogs(0))
                    Assert.Contains("can not start without a valid noun list file", Dialogs(1))
                    Assert.True(usererr)
                End If
                Assert.Contains(reason, Dialogs(0))
                Assert.False(loaded)
            End Sub)
    End Sub

    <Theory>
    <InlineData(1, 2, 1)>
    <InlineData(2, 0, 3)>
    Public Sub StartTestRefusesTooFewCasesForTheTestType(ByVal test As Short, ByVal number As Short, ByVal cases As Integer)
        Run(Sub()
                Start()
                Press(Forms.SetUp, "LoadFile")
                ' Start leaves every case box checked. Clicking boxes cases to 5 unchecks them,
                ' which leaves one case for test type 1 and three cases for test type 2.
                CType(Forms.SetUp.Controls.Find("_TestSel_" & test, True)(0), RadioButton).Checked = True
                CType(Forms.SetUp.Controls.Find("_NumbSel_" & number, True)(0), RadioButton).Checked = True
                For N = cases To 5
                    Press(Forms.SetUp, "_CaseSel_" & N)
                Next
                Forms.SetUp.UserName3.Text = "Tester"
                Dialogs.Clear()
                Press(Forms.SetUp, "StartTest")
                ' Clicking the same boxes again checks them, and the radio buttons go back to
                ' Start's choices. The asserts come after this restore.
                For N = cases To 5
                    Press(Forms.SetUp, "_CaseSel_" & N)
                Next
                Forms.SetUp._TestSel_0.Checked = True
                Forms.SetUp._NumbSel_2.Checked = True
                Assert.Contains("not selected sufficient cases", Dialogs(0))
                Assert.True(Forms.SetUp.Visible)
            End Sub)
    End Sub

    <Theory>
    <InlineData("ULU", "RooT")>
    <InlineData("UL", "Root")>
    <InlineData("L", "root")>
    <InlineData("U", "ROOT")>
    Public Sub TheLoginNameIsShownInTheNameFormat(ByVal format As String, ByVal name As String)
        ' The expected names assume the tests run under the login "root".
        Assert.Equal("root", Environment.UserName)
        ' Each letter sets the case of one part of the name: U gives upper case, L gives lower
        ' case. "ULU" gives "RooT" and "U" gives "ROOT".
        usernameformat = format
        Get_User_Name()
        Assert.Equal(name, nameofuser)
    End Sub

    <Fact>
    Public Sub StripRTFcodesLeavesTheTextOnly()
        Assert.Equal("puellae" & vbCrLf & "x+y", StripRTFcodes("\b puell\cf6 ae\cf0 \b0 \par x{\u0257}y"))
    End Sub

    <Theory>
    <InlineData(30, False, "0 days")>
    <InlineData(29, False, "1 day")>
    <InlineData(31, True, "-1 days")>
    Public Sub TheTrialEndsAfterItsThirtiethDay(ByVal age As Integer, ByVal expired As Boolean, ByVal left As String)
        ' The check takes the executable's last write time as the start of the trial. Moving that
        ' time back by age days gives 30 days as "0 days" left and 31 days as expired with "-1
        ' days".
        Dim exe As String = GetType(CheckLicence).Assembly.Location
        Dim built As Date = File.GetLastWriteTime(exe)
        File.SetLastWriteTime(exe, Today.AddDays(-age))
        Try
            CheckLicence.Check()
            Assert.Equal(expired, wronglicence)
            Assert.Equal(left, daysleft)
        Finally
            ' The real time is put back, the flag is cleared and the check is run again, so later
            ' tests see the licence state as it was before.
            File.SetLastWriteTime(exe, built)
            wronglicence = False
            CheckLicence.Check()
        End Try
    End Sub

    <Fact>
    Public Sub ShuffleNumArrayCanGiveEveryOrder()
        Dim orders As New HashSet(Of String), kept As New HashSet(Of String)
        ' Three items have 3! = 6 orders, so 200 shuffles are expected to show all six.
        For i = 1 To 200
            orders.Add(String.Join(",", CType(ShuffleNumArray(New Short() {1, 2, 3}, False), Short())))
            ' With X, slot 0 holds the count of used slots, 1 to 3 here, and slot 4 is unused.
            kept.Add(String.Join(",", CType(ShuffleNumArray(New Short() {3, 7, 8, 9, 0}, True), Short())))
            Thread.Sleep(2)
        Next
        Assert.Equal(6, orders.Count)
        Assert.Equal(6, kept.Count)
        ' Only the used slots 1 to 3 change places; slot 0 and the unused slot 4 keep their
        ' values.
        Assert.All(kept, Sub(order) Assert.Matches("^3,[789],[789],[789],0$", order))
    End Sub

    <Fact>
    Public Sub MusicPointsBeforeTheStartOrNotAfterItAreDropped()
        ' Both points in this file are 0, which the loader must drop, leaving the start and end
        ' points empty while the music still plays.
        Dim points As String = Path.Combine(ProgramDir, "Files", "Midi", "midi00.txt")
        File.WriteAllLines(points, New String() {"0", "0"})
        Try
            Run(Sub()
                    ' Music is enabled only for this check and turned off again after StopMidi.
                    nomusic = False
                    LoadPlayMidi()
                    Assert.Equal("", midistartpoint)
                    Assert.Equal("", midiendpoint)
                    Assert.True(midiplaying)
                    StopMidi()
                    Assert.False(midiplaying)
                    nomusic = True
                End Sub)
        Finally
            File.Delete(points)
        End Try
    End Sub
End Class
