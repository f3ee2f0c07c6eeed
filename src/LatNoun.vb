Imports System.IO

Module LatNoun

        Public nw As Int16 'no. of words in current file
    Public prevqcount As Int16
    Public voclo As Int16
    Public vochi As Int16
    Public vocabselec As String

        'So P = no. of items in line sel except if PARADIGM has been selected, in which case the 8 paradigmatic items
        'are (in all cases) 1-8 in the last 8 slots in the array and so are been put in
        'slots 1-8 in wordsel() to be fed into PQ, CQ etc (all initialized to 1-8).
        'N.B! Case 0 of file is ignored & file position 0 is not used.

    Public P As Int16
    Public fileP As String  'current noun verb file with path
    Public fileN As String  'current noun verb file without path
    Public loaded As Boolean


    'USER MESSAGE STRINGS
    Public usererr As Boolean
    Public selerr As String
    Public answered As Boolean 'whether current question has been answered or not in practice

    Public prevscore As String
    Public prevtotalscore As String
    Public prevfile As String

    Public highf1 As String  'file for score table Top 10
    Public highf2 As String  'file for score table Top 250
    Public highheader As String
    Public password As String  'unlocks all EXCEPT password form

    Public userstatus As Int16 = -1  'techer (2) / learner (<2)
    Public password1 As String
    Public password2 As String
    Public passwordok As Boolean
    Public pwinstruct As String

    Public activateform As Boolean
    Public modalopen As Boolean
    Public querychoice As Short

    Public rtfheader As String
    Public rtffooter As String

    Public viewitemsrtf As String
    Public highlightendings As Boolean

    'Sets the calling Form to allow Forms of the same type to insert their headers
    Public callingform As Form
    Public crasherror As String
    'Used to make sure that the correct messages are shown on program crashes
    Public IsExiting As Boolean = False

    Public wronglicence As Boolean = False
    Public helpPath As String = My.Application.Info.DirectoryPath + "\Files\LatinNoun.chm"
    ''' <summary>
    ''' Columns are 0 first stem, 1 second stem (which may end in "+"), 2 declension code, and 3
    ''' list number. Row 0 is unused.
    ''' </summary>
    Public word(1000, 3) As String
    ''' <summary>
    ''' Rows are declensions 0-7 and columns are the case positions 0-11 used by StemEnd. endcode
    ''' holds the matching case-table codes.
    ''' </summary>
    Public ending(7, 11) As String
        Public endcode(7, 11) As Int16
        ''' <summary>
        ''' wordsel(0) is the count; slots 1 onward are row indices into word().
        ''' </summary>
        Public wordsel(1000) As Int16
        Public vocsize(100, 1) As Int16
        Public contents(100) As String
        Public score As Int16
        Public totalscore As Double

        'stack of past questions
        Public prevq(4) As String

        'encoded form:
        ' 1 - Nom Sing
        ' 2 - Voc Sing
        ' 4 - Acc Sing
        ' 8 - Gen Sing    (note these four are always singular)
        ' 16 - Dat Sing
        ' 32 - Abl Sing
        ' 64 - Nom Plur
        ' 128 - Voc Plur
        ' 256 - Acc Plur
        ' 512 - Gen Plur
        '1024 - Dat Plur
        '2048 - Abl Plur
    Public Cases(5) As String
    Public declensions(7) As String
    ''' <summary>
    ''' caseopt is a 12-bit mask in the encoded form above. declopt has one bit per entry of
    ''' declensions().
    ''' </summary>
    Public caseopt, declopt As Int16
    Public timeopt As Int16
    Public numqopt As Int16

    Public casecode As Int16
    Public testopt As Int16
    Public paraopt As Int16
    Public numbopt As Short
    Public numcasesel As Int16
    Public numdeclsel As Int16


    Public countdownon As Boolean
    Public seconds As Integer

    Public asked As Int16    '1 - number of questions asked so far
    Public toask As Int16 '2 - number of questions to be asked

    Public speed As Int16    '3
    Public scoredisp As String


    Public quest(4) As String
    Public answer(4) As String
    Public answercode(4) As Short

    Public rightans As Int16
    Public messages(10) As String

    Public top10(9, 5) As String
    Public top250(249) As String

    Public formname(5) As Form

    Public nomusic As Boolean
    Public nosound As Boolean
    Public midiplayed As String
    Public midistartpoint As String
    Public midiendpoint As String
    Public midiexists As Boolean
    Public midiplaying As Boolean

    Public nameofuser As String
    Public usernameformat As String

    Public Function FileExist(ByVal sFileName As String) As Boolean
        ' Dir returns "" when nothing matches. It also accepts wildcards, so a pattern tests for
        ' any match.
        FileExist = IIf(Dir(sFileName) <> "", True, False)
    End Function

    Public Sub SetQuest(ByVal N As Int16)
        'called by DisplayQuestion 2 sets up quest() and answer()
        'sets casecode 2, asks for answercode from array 1
        'if (N Mod 2) = 1 then the possibility of the same case being chosen again is
        'avoided, which can cause confusion & is confined to where answers are
        'typed.  Otherwise case may be the same case etc.

        Dim highlight, newfont, closefont As String
        Dim scode, w, j, ansnow As Int16
        Dim itsok As Boolean

        'moved from below 6.7.99
        Array.Clear(answer, 0, answer.Length) 'clear last answer/s

        'loop until new distinct question found 2 avoid repeats
        Do
            Do
                'select which word in array is to be used
                w = wordsel(Int(8 * Rnd()) + 1)
                If paraopt = 0 Then w = wordsel(Int(wordsel(0) * Rnd()) + 1)
                'select which declension code is to be used (encoded form) from array 2
                scode = Val(word(w, 2))

                'repeat until the declension is included in the options
            Loop While (2 ^ scode And declopt) = 0

            ' A form already held in prevq is rejected, so the chosen words and cases must yield
            ' more distinct forms than the ring length set below.
            StemEnd(scode, w, -1, 0, N)
            itsok = True
            For j = 0 To 4
                If quest(0) = prevq(j) Then itsok = False
            Next j

        Loop Until itsok = True

        prevq(prevqcount) = quest(0)
        ' The ring of recent questions is normally 5 long. VB True is -1, so paradigm mode
        ' shortens it to 3, and paradigm mode with testopt 1 shortens it to 2, since only 8 words
        ' are in play.
        prevqcount = (prevqcount + 1) Mod (5 + (2 * (paraopt = 1)) + (testopt = 1 And paraopt = 1))


        If N = 1 Then

            ' The \cf codes index the colour table in rtfheader. With highlighting off, only " of
            ' " and two spaces go between the case name and the stem.
            highlight = IIf(highlightendings, "\cf0 ", "")
            newfont = IIf(highlightendings, "\cf11 ", "")
            closefont = IIf(highlightendings, "\cf2 ", "  ")
            answer(0) = newfont + answer(0) + highlight + " of " + closefont + word(w, 0)
            ' An empty second stem means word(w,0) is the bare stem, so the nominative singular
            ' ending is added to show the full dictionary form.
            If word(w, 1) = "" Then answer(0) = answer(0) + ending(scode, 0)

        Else
            If N = 0 Then
                'given answer/field order changes in multiple choice
                '   need to find the right answer as to what field
                For ansnow = 1 To 4
                    Do
                        ' The word must have at least five distinct forms among the cases in
                        ' caseopt, or this loop does not end.
                        StemEnd(scode, w, -1, ansnow, N)
                        itsok = True
                        For j = 0 To ansnow - 1
                            If StripRTFcodes(quest(ansnow)) = StripRTFcodes(quest(j)) Then
                                itsok = False
                                Exit For
                            End If
                        Next j
                    Loop Until itsok = True
                Next ansnow
            End If


        End If

    End Sub

    Public Sub ShowScore(ByVal N As Int16, ByVal S As Int16, ByVal A As Int16, ByRef D As Form)
        'N = 0: full score display with colour rating
        'N = 1: only the LastScore label is updated
        'N = 2: only scoredisp is set

        'speed is calculated from no. of words, cases, declensions, time and score
        Dim stb As String    'just for the textbox sub2 whereas scoredisp is for the label
        Dim statColour As Color
        Dim c As Int16

        stb = ""
        totalscore = 0

        ' The total is computed only when time has passed and questions were asked, so neither
        ' ratio below divides by zero.
        If (seconds > 0) And (A > 0) Then
            totalscore = nw + 8
            If paraopt = 1 Then totalscore = 8
            ' VB True converts to -1, so this multiplies by 3 when testopt is 2. The next line
            ' multiplies by 10 when testopt is 1, and the line after that by 2 when numbopt is 2.
            totalscore = totalscore * (1 - (2 * (testopt = 2)))
            totalscore = totalscore * (1 - (9 * (testopt = 1)))
            totalscore = totalscore * numdeclsel * numcasesel
            totalscore = totalscore * (1 - (numbopt = 2))
            ' Worked example: nw 20, testopt 0, 2 declensions, 3 cases, numbopt 0, and 8 right out
            ' of 10 in 120 s. That gives 28 * 6 = 168, then 168 * 8 * (480 / 120) = 5376, then
            ' 5376 * 64 / 100 = 3440 after Int.
            totalscore = totalscore * S * (S * 60 / seconds)
            totalscore = totalscore * (S ^ 2) / (A ^ 2)
            totalscore = Int(totalscore)
        End If

        scoredisp = "Score :  " + Trim(Str(S)) + " out of " + Trim(Str(A))

        c = 0
        If A > 0 Then
            ' For example, 7 out of 9 gives Int(77.7) = 77, shown as "77%" and rated green.
            c = Int(S / A * 100)
            stb = Trim(Str(c)) + "%"
        End If

        If N >= 1 Then scoredisp = scoredisp + "  (" + stb + ")"
        ' When N = 2, D is never used.
        If N = 2 Then
            Exit Sub
        End If
        If N = 1 Then
            D.Controls.Find("LastScore", True)(0).Text = "Last " + scoredisp
        Else


            ' The bands cover 0 to 100 without gaps. A value of 0 also covers A = 0.
            If c = 0 Then statColour = Color.Black
            If 1 <= c And c <= 24 Then statColour = Color.Red
            If 25 <= c And c <= 49 Then statColour = Color.Orange
            If 50 <= c And c <= 64 Then statColour = Color.Yellow
            If 65 <= c And c <= 84 Then statColour = Color.Green
            If 85 <= c And c <= 94 Then statColour = Color.Cyan
            If 95 <= c And c <= 99 Then statColour = Color.Magenta
            If c = 100 Then statColour = Color.White

            D.Controls.Find("Score2", True)(0).Text = Trim(S)
            D.Controls.Find("Score2a", True)(0).Text = Trim(A)
            D.Controls.Find("Percent", True)(0).Text = stb
            D.Controls.Find("Percent", True)(0).BackColor = statColour
            D.Controls.Find("Total2", True)(0).Text = Trim(CStr(totalscore))

            'automatically importing Form name gives error because it is an internally
            'created Form name -- So have to check for each Form separately.

            If D Is Test Then Test.Rating.FillColor = statColour
            If D Is TestMC Then TestMC.Rating.FillColor = statColour
            If D Is TestAll Then TestAll.Rating.FillColor = statColour

        End If
    End Sub

    Public Sub LoadedInfo(ByVal N As Int16)
        'give info on this test rather than the default info
        Dim str1 As String
        Dim A As String
        Dim i As Int16
        Dim Parent As Form
        Parent = Test
        If N = 1 Then Parent = TestMC
        If N = 2 Then Parent = TestAll
        ' Info is written only to a test form that is visible.
        If Parent.Visible = False Then Exit Sub

        'set up string for declensions
        str1 = "Declensions  :  "
        For i = 0 To 7
            If (declopt And (2 ^ i)) <> 0 Then str1 = str1 + declensions(i) + ", "
        Next i
        If Right(str1, 2) = ", " Then str1 = Left(str1, Len(str1) - 2)
        Parent.Controls.Find("TestInfo0", True)(0).Text = str1

        'set up string for cases
        str1 = "Cases" + New String(" "c, 12) + ":  "
        For i = 0 To 5
            ' Plural bits 6-11 are shifted down onto 0-5 and merged, so a case is listed if it is
            ' chosen in either number. For example, caseopt 256 (Acc Plur) gives Int(256/64) = 4,
            ' which is bit 2, shown as "Acc".
            If ((caseopt Or Int(caseopt / 64)) And 63 And (2 ^ i)) <> 0 Then str1 = str1 + Microsoft.VisualBasic.Left(Cases(i), 3) + ", "
        Next i
        If Right(str1, 2) = ", " Then str1 = Left(str1, Len(str1) - 2)
        If numbopt = 0 Then str1 = str1 + "   " + "S"
        If numbopt = 1 Then str1 = str1 + "   " + "P"
        If numbopt = 2 Then str1 = str1 + "   " + "S/P"

        Parent.Controls.Find("TestInfo1", True)(0).Text = str1

        'set up string for vocab
        A = vocabselec
        ' Long list strings are cut to 24 characters, then back to the last comma, before " etc."
        ' is added. This relies on a comma within those 24 characters.
        If Len(A) > 27 Then
            A = Microsoft.VisualBasic.Left(A, 24)
            Do While Right(A, 1) <> ","
                A = Microsoft.VisualBasic.Left(A, Len(A) - 1)
            Loop
            A = A + " " + "etc."
        End If
        Parent.Controls.Find("TestInfo2", True)(0).Text = "Noun lists      :  " + A + "  (" + Trim(Str(nw)) + " items)"
        If paraopt = 1 Then
            Parent.Controls.Find("TestInfo2", True)(0).Text = "Paradigmatic nouns only (8 items)"
        End If
    End Sub

    Public Sub Initialize()
        selerr = "You have not selected a sufficient number of distinct items" + Chr(13) + _
                "for a meaningful test to be made." + Chr(13) + Chr(13) + _
                        "The current noun list file will be unloaded and" + Chr(13) + _
                        "'Latin Noun Master' will return to the Setup Panel."

        declensions(0) = "1"
        declensions(1) = "2M"
        declensions(2) = "2N"
        declensions(3) = "3MF"
        declensions(4) = "3N"
        declensions(5) = "4MF"
        declensions(6) = "4N"
        declensions(7) = "5"

        Cases(0) = "Nominative"
        Cases(1) = "Vocative"
        Cases(2) = "Accusative"
        Cases(3) = "Genitive"
        Cases(4) = "Dative"
        Cases(5) = "Ablative"
        usererr = False

        'Initialize the forms array to allow us to swap the calling form
        formname(0) = SetUp
        formname(1) = Test
        formname(2) = TestMC
        formname(3) = TestAll
        formname(4) = HighScore
        activateform = True
        modalopen = False

        ' Seeds Rnd once for SetQuest, StemEnd and LoadPlayMidi.
        Randomize()

        'The following is the RTF heading for each window
        rtfheader = "{\rtf1\ansi\ansicpg1252\deff0\deflang2057\deflangfe2057"
        rtfheader = rtfheader + "{\fonttbl{\f0\fswiss\fprq2\fcharset0 Arial;}{\f1\fswiss\fprq2\fcharset0 Arial Narrow;}{\f2\fswiss\fprq2\fcharset0 Arial Unicode MS;}{\f3\froman\fprq2\fcharset0 Times New Roman;}{\f4\fdecor\fprq2\fcharset0 Comic Sans MS;}{\f5\fmodern\fprq1\fcharset0 Courier New;}{\f6\ftech\fprq2\fcharset2 Symbol;}}"
        rtfheader = rtfheader + "{\colortbl;\red0\green0\blue0;\red0\green0\blue255;\red0\green255\blue255;\red0\green255\blue0;\red255\green0\blue255;\red255\green0\blue0;\red255\green255\blue0;\red255\green255\blue255;\red0\green0\blue192;\red0\green192\blue192;\red0\green128\blue0;\red192\green0\blue192;\red192\green0\blue0;\red192\green192\blue0;\red128\green128\blue128;\red192\green192\blue192;\red255\green192\blue192;}"
        rtfheader = rtfheader + "\viewkind4\uc1\pard\qc\b\cf0\f1\fs36 "

        rtffooter = "\par}"
        passwordok = True

        ' Only userstatus 2 loads the password and name files. For any other status, passwordok
        ' stays True and Setup stays unlocked.
        If userstatus = 2 Then
            Dim temp As StreamReader
            Dim pwfile As String

            '++++++++++++++++++++++++++
            'Load PASSWORD if there is one
            '++++++++++++++++++++++++++
            pwfile = My.Application.Info.DirectoryPath + "\Files\Password.txt"

            password = ""
            'if there is no current password file then
            ' they can create one from any Form, including password.
            ' the check is on passwordok
            password1 = "password"
            password2 = "password"

            If FileExist(pwfile) Then
                Try
                    temp = New StreamReader(pwfile)
                    password1 = temp.ReadLine()
                    password2 = temp.ReadLine()
                    temp.Close()

                Catch Ex As Exception
                    MessageE.UserMInfo.Text = Ex.Message
                    MessageE.ShowDialog()
                End Try

            End If

            '++++++++++++++++++++++++++++++++++++
            ' NAME FORMAT File
            '++++++++++++++++++++++++++++++++++++

            pwfile = My.Application.Info.DirectoryPath + "\Files\NameFormat.txt"

            If FileExist(pwfile) Then
                Try
                    temp = New StreamReader(pwfile)
                    usernameformat = temp.ReadLine()
                    temp.Close()

                Catch Ex As Exception
                    MessageE.UserMInfo.Text = Ex.Message
                    MessageE.ShowDialog()
                End Try

            End If

            ' Default The Name Format
            If Not (usernameformat = "ULU" Or usernameformat = "UL" Or usernameformat = "L") Then
                usernameformat = "U"
            End If

            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            'Get User's name in order to put at top of score tables
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            Get_User_Name()

            '++++++++++++++++++++++++++++++++++++++++++++
            'Lock the Setup Screen unless a password is entered
            '++++++++++++++++++++++++++++++++++++++++++++

            passwordok = False
        End If

    End Sub

    Public Function QuitApp(ByVal N As Int16) As Boolean
        'N gives the calling form: 0 Test, 1 TestMC, 2 TestAll, 4 SetUp

        Dim Parent As Object

        Parent = Test
        If N = 1 Then Parent = TestMC
        If N = 2 Then Parent = TestAll
        If N = 4 Then Parent = SetUp
        QuitApp = False

        MessageQs.UserMInfo.Text = "Do you really want to quit?"
        MessageQs.ShowDialog(Parent)
        If querychoice = DialogResult.Yes Then
            SoundPlayer.StopMidi()
            QuitApp = True
        End If
    End Function

    Public Function EndTest(ByVal N As Int16) As Boolean
        'Default result is True, if N = 0 and not answered, remains True - show message

        Dim Parent As Object
        Dim A, B, C As String
        Parent = Test
        If N = 1 Then Parent = TestMC
        If N = 2 Then Parent = TestAll
        ' The result is always True.
        EndTest = True   'if the query = Yes then go to SetUp Form

        ' For Test, the OK button reads "Next" only once the current question is answered. TestAll
        ' (N = 2) is never held back here.
        If (N = 0 And Test.OK.Text <> "Next") Or (N = 1 And Not answered) Then
            A = "You must answer the current question before you can end this test."
            If N = 0 Then A = A + vbCr + vbCr + _
            "Type your answer in the white box and press 'Return' or 'Enter' or click on 'OK'."
            If N = 1 Then A = A + vbCr + vbCr + _
            "Click on one of the five blue panels (and then click on the yellow panel " + _
                    "if you wish to continue with another question)."

            If nosound = False Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZNEGATIVE, AudioPlayMode.Background)
            End If

            MessageW.UserMInfo.Text = A
            MessageW.ShowDialog(Parent)

            If N = 0 Then Test.AnswerBox.Focus()
        Else
            If nosound = False Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
            End If

            A = "Click 'Continue' to go on with this test." + vbCr
            B = "Click 'Setup' to return to the Setup panel." + vbCr
            C = "Click 'Quit' to close down 'Latin Noun Master'."

            MessageQc.UserMInfo.Text = A + B + C
            MessageQc.ShowDialog(Parent)
            ' Continue (Cancel) goes on with the test. Any other choice saves the high scores first;
            ' then Quit (No) ends the program and Setup (Yes) returns to SetUp.
            If querychoice = DialogResult.Cancel Then
                If N = 0 Then Test.OK.Focus()
            Else
                'End the test and update high scores table
                UpdateHighScores(N)
                SoundPlayer.StopMidi()
                If querychoice = DialogResult.No Then End
                If querychoice = DialogResult.Yes Then
                    '1. Parent screen to initial setting (scores = 0)
                    '2. Close parent Form
                    '3. Show SetUp Form
                    ShowScore(0, score, asked, Parent)
                    Parent.Hide()
                    SetUp.Show()
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Arrays are reference types, so the caller's array is shuffled in place and the same array is
    ''' returned.
    ''' </summary>
    Public Function ShuffleNumArray(ByVal items As Short(), ByVal X As Boolean)
        'Obviously can only take one dimensioned arrays
        'If X = True then item 0 remains at 0 but the rest are rearranged.
        If items.Rank > 1 Or items.Length < 3 Then Return items
        Dim arrayLen As Short
        Dim tmpIndex As Short
        Dim tmp As Short
        Dim V0 As Short

        Dim rnd As Random = New Random()

        arrayLen = items.Length
        ' With X, items(0) is the count of used slots, as in wordsel(0). Slot V0 is parked in slot
        ' 0 while the loop runs and is swapped back afterwards.
        If X = True Then
            V0 = items(0)
            items(0) = items(V0)
            items(V0) = V0
            arrayLen = V0
        End If
        Do While arrayLen > 1
            arrayLen = arrayLen - 1
            ' Random.Next(n) returns 0 to n-1, so tmpIndex runs from 0 to arrayLen itself.
            tmpIndex = rnd.Next(arrayLen + 1)
            tmp = items(tmpIndex)
            items(tmpIndex) = items(arrayLen)
            items(arrayLen) = tmp
        Loop

        If X = True Then
            items(V0) = items(0)
            items(0) = V0
        End If
        Return items

    End Function

    Public Sub WordSelInit()
        'set up wordsel containing words to be chosen from, item 0 containing no. of items

        'wordsel(0) is actually no. of items in wordsel()
        'wordsel(1-n) are those words in the array that are going to be used

        Dim J, W, count As Int16

        ' Clearing leaves unused slots at 0, so entries from an earlier, longer selection cannot
        ' remain.
        Array.Clear(wordsel, 0, wordsel.Length)
        count = 0
        For W = 1 To P
            J = Val(word(W, 3))
            ' vocsize(J, 1) = 1 marks list J, read from word column 3, as selected. For example, P
            ' = 5 with only words 2 and 4 in selected lists gives wordsel = {2, 2, 4, 0, ...}.
            If vocsize(J, 1) = 1 Then
                count = count + 1
                wordsel(count) = W
            End If
        Next W
        wordsel(0) = count   'no of items in wordsel()

    End Sub

    Public Function ConvertDecl(ByVal D As String)
        'Change decl.bin code 0-7 to quest 1-col 2 for answer code.
        Dim ans As String

        ans = ""
        ' Codes not listed return an empty string.
        Select Case D
            Case "0"
                ans = "1F"
            Case "0M"
                ans = "1M"
            Case "1"
                ans = "2M"
            Case "1F"
                ans = "2F"
            Case "2"
                ans = "2N"
            Case "3"
                ans = "3MF"
            Case "3M"
                ans = "3M"
            Case "3F"
                ans = "3F"
            Case "3C"
                ans = "3C"
            Case "4"
                ans = "3N"
            Case "5"
                ans = "4M"
            Case "5F"
                ans = "4F"
            Case "6"
                ans = "4N"
            Case "7"
                ans = "5F"
            Case "7M"
                ans = "5M"

        End Select
        Return ans
    End Function

    Public Sub StemEnd(ByVal D As Int16, ByVal W As Int16, ByVal X As Int16, ByVal A As Int16, ByVal N As Int16)
        'Take word() & elements from decl stem ending
        'quest() should contain string with replacements for stem
        'Answer() should contain matching answer.
        'Answercode() should contain the case code corresponding to answer.
        'If X = -1 then choose random nth part
        'If X = n then choose that nth
        'N = 0 also sets answercode

        Dim Nth As Int16
        Dim special As Boolean
        Dim ans2, stem As String
        Dim highlight As String = ""
        Dim newfont As String = ""

        If highlightendings Then
            highlight = "\cf6 "
            newfont = "\cf12 "
        End If

        '*D* - Declension No. (wordfile)
        '*W* - Which word is it (wordfile)
        '*X* - Which case is it
        '*A* - Answer Number
        '*N* - This is an alternative option to quest and answer.


        '0-5 = singular, 6-11 = plural format

        If X = -1 Then
            Do
                ' Nth 0-11 is the bit position in the case table, so 2^Nth tests caseopt. Not of a
                ' True condition is 0 and masks every bit, which is how nominative singular is
                ' skipped when N = 1. caseopt must contain at least one allowed bit.
                Nth = Int(12 * Rnd())
                'nominative singular is not asked if N = 1
            Loop While (2 ^ Nth And caseopt And (Not (Nth = 0 And N = 1))) = 0
        Else
            Nth = X
        End If

        ' Nth 6-11 are the plurals of the same six cases, hence Cases(Nth - 6).
        If Nth >= 6 Then
            answer(A) = Cases(Nth - 6) + " Plural"
        Else
            answer(A) = Cases(Nth) + " Singular"
        End If

        'form stem of word - NOUN
        stem = word(W, 0)
        'oblique cases use the second stem (accusative too except for neuters)
        If (Nth >= 3 Or (Nth = 2 And Not (D = 2 Or D = 4 Or D = 6))) And word(W, 1) <> "" Then stem = word(W, 1)

        'remove "+" from 3rd declension stems and add "i" where needed
        If (D = 3 Or D = 4) And Right(stem, 1) = "+" Then
            stem = Microsoft.VisualBasic.Left(stem, Len(stem) - 1)
            If Nth = 9 Or (D = 4 And (Nth = 6 Or Nth = 7 Or Nth = 8)) Then stem = stem + newfont + "i"
        End If

        ' Each special form below sets special, so the regular ending is not added. casecode sums
        ' the table bits: 3072 = 1024 + 2048, dative and ablative plural sharing one form.
        If (D = 0 And (Nth = 10 Or Nth = 11)) _
        And (stem = "de" Or stem = "fili") Then
            stem = stem + highlight + "abus"
            casecode = 3072
            special = True
        End If
        If D = 1 And (Nth = 6 Or Nth = 7) And stem = "de" Then
            stem = "d" + highlight + "i"
            ' 192 = 64 + 128, nominative and vocative plural.
            casecode = 192
            special = True
        End If

        If D = 1 And (Nth = 10 Or Nth = 11) And stem = "de" Then
            stem = "d" + highlight + "is"
            casecode = 3072
            special = True
        End If

        If D = 1 And Nth = 1 And stem = "de" Then
            stem = "de" + highlight + "us"
            ' 3 = 1 + 2, meaning nominative and vocative singular are the same form.
            casecode = 3
            special = True
        End If
        ' With a second stem in this declension, nominative and vocative singular are word(W, 0)
        ' itself, with no ending added.
        If D = 1 And (Nth = 0 Or Nth = 1) And word(W, 1) <> "" Then
            casecode = 3
            special = True
        End If

        'vocative forms for -ius nouns
        If D = 1 And Nth = 1 And Microsoft.VisualBasic.Right(word(W, 0), 1) = "i" Then
            casecode = 2
            special = True
        End If


        If D = 3 And Nth = 5 And stem = "ign" Then
            stem = "ign" + highlight + "i"
            ' 48 = 16 + 32, dative and ablative singular.
            casecode = 48
            special = True

        End If
        'dom words have unique endings - these are handled by the array "ending" too
        If D = 5 And (Nth = 5 Or Nth = 8 Or Nth = 9) And stem = "dom" Then
            ' Endings for these forms are taken from row 1 of ending(), not row 5.
            stem = stem + highlight + ending(1, Nth)
            special = True
        End If


        ' Every path that did not set special gets the regular ending, with its code from endcode().
        If Not special Then
            stem = stem + highlight + ending(D, Nth)
            casecode = endcode(D, Nth)
        End If
        If (D = 5) And word(W, 0) = "dom" Then
            casecode = endcode(D, Nth)

            ' 203 = 1 + 2 + 8 + 64 + 128.
            If Nth = 0 Or Nth = 1 Or Nth = 3 Or Nth = 6 Or Nth = 7 Then casecode = 203
            If Nth = 8 Then casecode = 256
        End If

        ' ans2 is the second stem without its "+". The checks below compare the first stem with
        ' ans2 + "is" (code 11 = 1 + 2 + 8) and with ans2 + "es" (code 451 = 1 + 2 + 64 + 128 +
        ' 256).
        ans2 = word(W, 1)
        If Microsoft.VisualBasic.Right(ans2, 1) = "+" Then ans2 = Microsoft.VisualBasic.Left(ans2, Len(ans2) - 1)

        'gen sing/nom sing/voc sing
        If D = 3 And word(W, 0) = ans2 + "is" And (Nth = 0 Or Nth = 1 Or Nth = 3) Then casecode = 11
        'nom plur/voc plur/acc plur/dat plur/abl plur
        If D = 3 And word(W, 0) = ans2 + "es" And (Nth = 0 Or Nth = 1 Or Nth = 6 Or Nth = 7 Or Nth = 8) Then casecode = 451

        ' quest(A) keeps any RTF colour codes. answercode is filled only for multiple choice (N =
        ' 0).
        quest(A) = stem
        If N = 0 Then answercode(A) = casecode

    End Sub


    Public Sub TestOver(ByVal N As Int16, ByVal A As Int16)
        'N = mode no., A = 1 if the time has run out

        Dim Parent As Form
        Parent = Test
        If N = 1 Then Parent = TestMC
        If N = 2 Then Parent = TestAll

        SoundPlayer.StopMidi()
        SoundPlayer.StopMidi()
        Select Case N
            Case 0
                Test.Timer1.Enabled = False
                Test.Timer2.Enabled = False
            Case 1
                TestMC.Timer1.Enabled = False
                TestMC.Timer2.Enabled = False
            Case 2
                TestAll.Timer1.Enabled = False
                TestAll.Timer2.Enabled = False
        End Select
        countdownon = False

        If A = 1 Then
            If nosound = False Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_DOWNTONE02, AudioPlayMode.Background)
            End If

            MessageIs.UserMInfo.Text = "You have run out of time on this test."
            MessageIs.ShowDialog(Parent)
        Else
            MessageIs.UserMInfo.Text = "You have completed this test."
            ' Releases any mouse capture held in this thread before the modal dialog opens.
            ReleaseCapture()
            MessageIs.ShowDialog(Parent)
        End If
        ' High scores are saved before score and asked are reset below.
        UpdateHighScores(N)
        score = 0
        asked = 0
        ShowScore(0, score, asked, Parent)
        Parent.Hide()
        SetUp.Show()

    End Sub

    Public Sub TestInitialize(ByVal N As Int16, ByVal A As Int16)
        'N = modeno
        Dim Parent As Form
        Parent = Test
        If N = 1 Then Parent = TestMC
        If N = 2 Then Parent = TestAll

        'set to 0 with default settings
        score = 0
        asked = 0
        ' -1 stands for an open number of questions (numqopt 2 or more).
        toask = -1

        System.Array.Clear(prevq, 0, prevq.Length)
        ' prevq and its index restart, so forms from the last test do not block new questions.
        prevqcount = 0

        'Note that timing always starts at the same point but ends
        'on Next click

        Select Case N
            Case 0
                Test.Timer1.Enabled = False
                Test.Timer1.Interval = 1000
                Test.Timer2.Enabled = True
                Test.Timer2.Interval = 500
            Case 1
                TestMC.Timer1.Enabled = False
                TestMC.Timer1.Interval = 1000
                TestMC.Timer2.Enabled = True
                TestMC.Timer2.Interval = 500
            Case 2
                TestAll.Timer1.Enabled = False
                TestAll.Timer1.Interval = 1000
                TestAll.Timer2.Enabled = True
                TestAll.Timer2.Interval = 500

        End Select

        countdownon = False

        If numqopt = 0 Then
            toask = 10
        ElseIf numqopt = 1 Then
            toask = 20
        End If

        Parent.Controls.Find("Score2", True)(0).Text = "0"
        Parent.Controls.Find("Score2a", True)(0).Text = "0"
        Parent.Controls.Find("Total2", True)(0).Text = "0"

        ' The last score is shown only when the same noun file is used again.
        If fileN = prevfile Then
            Parent.Controls.Find("LastScore", True)(0).Text = prevscore
            Parent.Controls.Find("LastTotal", True)(0).Text = prevtotalscore
        Else
            prevfile = fileN
            Parent.Controls.Find("LastScore", True)(0).Text = ""
            Parent.Controls.Find("LastTotal", True)(0).Text = ""
        End If

        Parent.Controls.Find("Percent", True)(0).Text = "100%"
        Parent.Controls.Find("Percent", True)(0).BackColor = Color.White
        If N = 0 Then Test.Rating.FillColor = Color.White
        If N = 1 Then TestMC.Rating.FillColor = Color.White
        If N = 2 Then TestAll.Rating.FillColor = Color.White


        CType(Parent.Controls.Find("Question", True)(0), RichTextBox).Rtf = ""

        Parent.Controls.Find("QNum1", True)(0).Text = ""
        Parent.Controls.Find("QNum2", True)(0).Text = ""

        If numqopt < 2 Then
            Parent.Controls.Find("QNum1", True)(0).Text = "Question"
            Parent.Controls.Find("QNum2", True)(0).Text = Trim(asked + 1)
        End If
        Select Case numqopt
            Case 0
                Parent.Controls.Find("QNum1a", True)(0).Text = "of 10"
            Case 1
                Parent.Controls.Find("QNum1a", True)(0).Text = "of 20"
            Case Else
                Parent.Controls.Find("QNum1a", True)(0).Text = ""
        End Select


        If timeopt > 0 Then
            Parent.Controls.Find("TimeLeft1", True)(0).Text = "Time left :"
            Parent.Controls.Find("TimeLeft1a", True)(0).Text = "secs"
            ' Seconds per question, with VB True as -1, are 8, 20, 14 and 24 for testopt 0-3. For
            ' example, 10 questions at testopt 0 give 80.
            Parent.Controls.Find("TimeLeft2", True)(0).Text = _
                    Trim(toask * _
                          (8 - 12 * (testopt = 1) - 6 * (testopt = 2) - 16 * (testopt = 3)))

            ' Time option 2 halves the allowance to 4, 10, 7 and 12 seconds per question.
            If timeopt = 2 Then Parent.Controls.Find("TimeLeft2", True)(0).Text = _
                Trim(toask * _
                 (4 - 6 * (testopt = 1) - 3 * (testopt = 2) - 8 * (testopt = 3)))

            countdownon = True
        Else
            Parent.Controls.Find("TimeLeft1", True)(0).Text = ""
            Parent.Controls.Find("TimeLeft1a", True)(0).Text = ""
            Parent.Controls.Find("TimeLeft2", True)(0).Text = ""

            countdownon = False
        End If
        'the timer keeps count of the seconds
        'regardless of time option
        seconds = 0
        ' Timer1 (1000 ms) is enabled only after seconds is reset, so counting starts at zero in
        ' every mode.
        Select Case N
            Case 0
                Test.Timer1.Enabled = True
            Case 1
                TestMC.Timer1.Enabled = True
            Case 2
                TestAll.Timer1.Enabled = True
        End Select

    End Sub

    Public Sub LoadScores()
        ' A missing file is first written with default rows, then loaded.
        If FileExist(highf1) = False Then ZeroTopTen()
        LoadTop10()
        If FileExist(highf2) = False Then ZeroTop250()
        LoadTop250()
    End Sub

    Public Sub LoadTop10()
        If FileExist(highf1) = False Then ZeroTopTen()
        Dim A As Int16
        Dim inputstring As String
        Dim temp As StreamReader
        ' Retries the open while the file is in use elsewhere (error 57, a sharing violation);
        ' DoEvents keeps the window responsive. Any other error, such as a missing HiScores folder
        ' (76), shows the message and ends the program.
        Do
            On Error Resume Next
            Application.DoEvents()
            Cursor.Current = Cursors.AppStarting
            temp = New StreamReader(highf1)
        Loop While Err.Number = 57
        Cursor.Current = Cursors.Default
        If Err.Number <> 0 Then
            MessageE.UserMInfo.Text = "Error " + CStr(Err.Number) + " : " + ErrorToString(Err.Number) + crasherror
            MessageE.Show()
            End
        End If
        Err.Clear()

        ' Four header lines: the title, the update time and two blanks.
        For A = 1 To 4
            inputstring = temp.ReadLine()
        Next A

        For A = 0 To 9
            inputstring = temp.ReadLine()
            ' The fixed columns match the writer: name 5-26, time and date 27-41, score ending at
            ' 54, result ending at 66, and the comment from 70.
            top10(A, 0) = Trim(Mid(inputstring, 5, 20))   'name
            HighScore.Controls("_UserName_" + CStr(A)).Text = top10(A, 0)
            top10(A, 1) = Trim(Mid(inputstring, 27, 15))   'date & time
            ' Skips "HH:mm  " to show only the date.
            HighScore.Controls("_UserScoreDate_" + CStr(A)).Text = Mid(top10(A, 1), 8)
            top10(A, 2) = Trim(Mid(inputstring, 43, 12))   'score
            HighScore.Controls("_UserScore_" + CStr(A)).Text = top10(A, 2)
            top10(A, 3) = Trim(Mid(inputstring, 58, 9))   'score/asked
            HighScore.Controls("_UserResult_" + CStr(A)).Text = top10(A, 3)
            ' Column 5 is not read from the file. The in-memory flag set by UpdateHighScores keeps
            ' the newest entry red after reloading.
            top10(A, 4) = Trim(Mid(inputstring, 70, 39))   'comment
            'highlight the latest entry
            If top10(A, 5) = "1" Then HighScore.Controls("_UserName_" + CStr(A)).ForeColor = Color.Red
        Next A
        temp.Close()

    End Sub

    Public Sub LoadTop250()
        If FileExist(highf2) = False Then ZeroTop250()
        Dim A As Int16
        Dim inputstring, entrystring As String
        Dim temp As StreamReader
        Do
            On Error Resume Next
            Application.DoEvents()
            Cursor.Current = Cursors.AppStarting
            temp = New StreamReader(highf2)
        Loop While Err.Number = 57
        Cursor.Current = Cursors.Default
        If Err.Number <> 0 Then
            MessageE.UserMInfo.Text = "Error " + CStr(Err.Number) + " : " + ErrorToString(Err.Number) + crasherror
            MessageE.Show()
            End
        End If
        Err.Clear()

        For A = 1 To 4
            inputstring = temp.ReadLine()
        Next A

        inputstring = "Overall Top 250 Scores" + vbCrLf + vbCrLf
        For A = 0 To 249
            top250(A) = temp.ReadLine()
            ' Keeps the rank and name (columns 1-27) and the date, score and result (35-68),
            ' dropping the time.
            entrystring = Left(top250(A), 27) + Mid(top250(A), 35, 34)
            inputstring = inputstring + entrystring + vbCrLf
        Next A
        'access is fast as only need one string to store it
        HighScore.TopTotals.Text = inputstring

        temp.Close()
    End Sub

    Public Sub ZeroTopTen()
        Dim X As Long
        Dim inputstring As String
        Dim temp As StreamWriter

        For X = 0 To 9
            HighScore.Controls("_UserName_" + CStr(X)).Text = "Latin Noun Master"
            HighScore.Controls("_UserName_" + CStr(X)).ForeColor = Color.Blue
            HighScore.Controls("_UserScoreDate_" + CStr(X)).Text = String.Format("{0:dd-MM-yy}", Today)
            HighScore.Controls("_UserScore_" + CStr(X)).Text = "0"
            HighScore.Controls("_UserResult_" + CStr(X)).Text = "0/0"

            top10(X, 0) = ""
            top10(X, 1) = ""
            top10(X, 2) = "0"
            top10(X, 3) = "0/0"
            top10(X, 4) = ""
            top10(X, 5) = "0"
        Next X

        Dim j As Int16
        Dim charheader As String
        Do
            On Error Resume Next
            Application.DoEvents()
            Cursor.Current = Cursors.AppStarting
            temp = New StreamWriter(highf1)
        Loop While Err.Number = 57
        Cursor.Current = Cursors.Default
        If Err.Number <> 0 Then
            MessageE.UserMInfo.Text = "Error " + CStr(Err.Number) + " : " + ErrorToString(Err.Number) + crasherror
            MessageE.Show()
            End
        End If
        Err.Clear()

        temp.WriteLine("LATIN NOUN MASTER TOP 10 SCORES ON   " + highheader)
        temp.WriteLine("Updated at " + String.Format("{0:HH:mm}", TimeOfDay) + _
                                    " on " + String.Format("{0:dd-MM-yy}", Today))
        temp.WriteLine("")
        temp.WriteLine("")

        For j = 1 To 10
            charheader = Trim(Str(j))
            ' Gives the rank, "Latin Noun Master" padded to 22, time and date, then "0" at column
            ' 54 and "0/0" ending at 66. These are the same columns UpdateHighScores writes.
            inputstring = Space(2 - Len(charheader)) + charheader + _
                        "  " + "Latin Noun Master" + Space(5) + _
                        String.Format("{0:HH:mm}", TimeOfDay) + "  " + _
               String.Format("{0:dd-MM-yy}", Today) + Space(12) + "0" + Space(9) + "0/0"

            temp.WriteLine(inputstring)
        Next j
        temp.Close()
    End Sub

    Public Sub ZeroTop250()
        Dim inputstring, charheader As String
        Dim temp As StreamWriter
        Dim j As Int16
        Do
            On Error Resume Next
            Application.DoEvents()
            Cursor.Current = Cursors.AppStarting
            temp = New StreamWriter(highf2)
        Loop While Err.Number = 57
        Cursor.Current = Cursors.Default
        If Err.Number <> 0 Then
            MessageE.UserMInfo.Text = "Error " + CStr(Err.Number) + " : " + ErrorToString(Err.Number) + crasherror
            MessageE.Show()
            End
        End If
        Err.Clear()

        temp.WriteLine("LATIN NOUN MASTER TOP 250 SCORES ON   " + highheader)
        temp.WriteLine("Updated at " + String.Format("{0:HH:mm}", TimeOfDay) + _
                                    " on " + String.Format("{0:dd-MM-yy}", Today))
        temp.WriteLine("")
        temp.WriteLine("")

        For j = 1 To 250
            charheader = Trim(Str(j))
            inputstring = Space(3 - Len(charheader)) + charheader + _
                        Space(2) + "Latin Noun Master" + Space(5) + _
                        String.Format("{0:HH:mm}", TimeOfDay) + "  " + _
               String.Format("{0:dd-MM-yy}", Today) + Space(2) + "            0" + Space(2) + _
               "      0/0"

            temp.WriteLine(inputstring)
        Next j
        temp.Close()
    End Sub

    Public Sub UpdateHighScores(ByVal N As Int16)
        'put next best (if amongst Top10 (or Top250))
        Dim i As Int16
        Dim j, k As Int16
        Dim inputstring, number, score2, comment, levelabbrev, options, chosen, timeabbrev As String
        Dim temp As StreamWriter
        Dim higher, move, itsok As Boolean

        Dim place As Int16

        Dim Parent As Form
        Parent = Test
        If N = 1 Then Parent = TestMC
        If N = 2 Then Parent = TestAll

        ' Kept for TestInitialize to show when the same file is run again.
        prevscore = "Last " + scoredisp
        prevtotalscore = "Last Score  : " + Trim(Str(totalscore))

        comment = "Your score would make the high score table but will not" + _
                  " be added because you must answer at least 10 questions" + _
                  " and get at least two thirds (67%) of your answers right."

        higher = False
        move = False
        score2 = Trim(Str(score)) + "/" + Trim(Str(asked))

        'test type: "l", "t" or "p"
        levelabbrev = "l"
        ' The comment field holds the level and time letters, a space, 8 characters for cases, 10
        ' for declensions, and the item count right-aligned in 5.
        If testopt >= 1 Then
            levelabbrev = "t"
            If testopt = 2 Then levelabbrev = "p"
        End If

        'time option: "u", "e" or "h"
        timeabbrev = "u"
        If timeopt >= 1 Then
            timeabbrev = "e"
            If timeopt = 2 Then timeabbrev = "h"
        End If

        'format num items, cases & declensions in same col
        number = Trim(Str(nw))
        chosen = caseschosen() + " " + declschosen()
        If paraopt = 1 Then
            ' In paradigm mode, the count is the number of declension letters before the first
            ' padding space. For example, "13" gives 2.
            j = InStr(declschosen(), " ")
            If j = 0 Then
                number = "8"
            Else
                number = CStr(j - 1)
            End If

        End If
        options = levelabbrev + timeabbrev + " " + chosen + Space(5 - Len(number)) + number

        itsok = False
        'reset the highlighting of the previous latest entry
        For i = 0 To 9
            ' Clears the previous newest-entry flag before reloading.
            If top10(i, 5) = "1" Then
                top10(i, 5) = "0"
                HighScore.Controls.Find("_UserName_" & i, True)(0).ForeColor = Color.Blue
            End If
        Next i
        ' Reloads both tables from file, so the comparison uses the stored scores.
        LoadScores()
        For i = 0 To 9
            ' Rows are in descending order, and the first row beaten is the insertion point. A
            ' place needs at least 10 questions and two thirds right; otherwise the message is
            ' shown and nothing is inserted.
            If totalscore > Val(top10(i, 2)) Then
                If score < (asked * 2 / 3) Or asked < 10 Then
                    move = True
                    If nosound = False Then
                        My.Computer.Audio.Stop()
                        My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
                    End If
                    MessageHs.UserMInfo.Text = comment
                    MessageHs.ShowDialog(Parent)
                Else
                    place = i
                    higher = True
                    itsok = True
                End If
                Exit For
            End If
        Next i

        If higher = True Then
            'shift down from place
            For k = 9 To (place - CInt((place = 0))) Step -1
                For j = 0 To 4
                    top10(k, j) = top10(k - 1, j)
                Next j
            Next k
            top10(place, 0) = Trim(nameofuser)
            top10(place, 1) = String.Format("{0:HH:mm}", TimeOfDay) + "  " + _
                                        String.Format("{0:dd-MM-yy}", Today)
            top10(place, 2) = Trim(Str(totalscore))
            top10(place, 3) = score2
            top10(place, 4) = options
            top10(place, 5) = "1"

            'now write top10 to file (basically same as routine above)
            Do
                On Error Resume Next
                Application.DoEvents()
                Cursor.Current = Cursors.AppStarting
                temp = New StreamWriter(highf1)
            Loop While Err.Number = 57
            Cursor.Current = Cursors.Default
            If Err.Number <> 0 Then
                MessageE.UserMInfo.Text = "Error " + CStr(Err.Number) + " : " + ErrorToString(Err.Number) + crasherror
                MessageE.Show()
                End
            End If
            Err.Clear()

            temp.WriteLine("LATIN NOUN MASTER TOP 10 SCORES ON   " + highheader)
            temp.WriteLine("Updated at " + String.Format("{0:HH:mm}", TimeOfDay) + _
                                    " on " + String.Format("{0:dd-MM-yy}", Today))
            temp.WriteLine("")
            temp.WriteLine("")

            For i = 0 To 9
                number = Trim(Str(i + 1))
                ' Names are padded to 22 characters, so the layout relies on names that fit.
                inputstring = Space(2 - Len(number)) + number + "  " + _
                top10(i, 0) + Space(22 - Len(top10(i, 0))) + top10(i, 1) + _
                Space(13 - Len(top10(i, 2))) + top10(i, 2) + Space(12 - Len(top10(i, 3))) + _
                top10(i, 3) + "   " + top10(i, 4)
                temp.WriteLine(inputstring)
            Next i
            temp.Close()

        End If

        higher = False
        For i = 0 To 249
            ' The score field is columns 47-57 of a top-250 row.
            If totalscore > Val(Mid(top250(i), 47, 11)) Then
                If score < (asked * 2 / 3) Or asked < 10 Then
                    ' move is set when the top-10 check already showed the message, so it is not
                    ' shown twice.
                    If move = False Then
                        If nosound = False Then
                            My.Computer.Audio.Stop()
                            My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
                        End If

                        MessageHs.UserMInfo.Text = comment
                        MessageHs.ShowDialog(Parent)
                    End If
                Else
                    place = i
                    higher = True
                End If
                Exit For
            End If
        Next i

        If higher = True Then
            'shift down from place
            For j = 249 To (place - CInt((place = 0))) Step -1
                ' Each row keeps its own rank prefix and takes the rest from the row above.
                number = Trim(Str(Val(Left(top250(j), 3))))
                top250(j) = Space(3 - Len(number)) + number + Mid(top250(j - 1), 4)
            Next j
            number = Trim(Str(place + 1))
            top250(place) = Space(3 - Len(number)) + number + "  " + nameofuser + _
                        Space(22 - Len(nameofuser)) + String.Format("{0:HH:mm}", TimeOfDay) + _
                     "  " + String.Format("{0:dd-MM-yy}", Today) + _
                    Space(15 - Len(Trim(Str(totalscore)))) + Trim(Str(totalscore)) + _
                    Space(11 - Len(score2)) + score2 + "   " + options

            'then write to file
            Do
                On Error Resume Next
                Application.DoEvents()
                Cursor.Current = Cursors.AppStarting
                temp = New StreamWriter(highf2)
            Loop While Err.Number = 57
            Cursor.Current = Cursors.Default
            If Err.Number <> 0 Then
                MessageE.UserMInfo.Text = "Error " + CStr(Err.Number) + " : " + ErrorToString(Err.Number) + crasherror
                MessageE.Show()
                End
            End If
            Err.Clear()

            temp.WriteLine("LATIN NOUN MASTER TOP 250 SCORES ON   " + highheader)
            temp.WriteLine("Updated at " + String.Format("{0:HH:mm}", TimeOfDay) + _
                                    " on " + String.Format("{0:dd-MM-yy}", Today))
            temp.WriteLine("")
            temp.WriteLine("")

            For j = 0 To 249
                temp.WriteLine(top250(j))
            Next j

            temp.Close()
        End If


        ' itsok is set only for a top-10 place, so a top-250-only place gets no greeting.
        ' WaitToComplete lets the applause finish before the dialog opens.
        If itsok = True Then
            'should only display greeting after it's been decided
            If nosound = False Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_APPLAUSE01, AudioPlayMode.WaitToComplete)
            End If


            ' Messages 0 and 2, and then 1 and 3, are filled as pairs.
            For j = 0 To 2 Step 2
                WellDone.Controls.Find("_Message_" & j, True)(0).Text = "Well done!" + vbCr + "You're in the top 10."
            Next j
            For j = 1 To 3 Step 2
                WellDone.Controls.Find("_Message_" & j, True)(0).Text = "View high scores from the Setup panel."
                WellDone.Controls.Find("_Message_" & j, True)(0).Visible = True
            Next j
            WellDone.ShowDialog()

        ElseIf (score = asked) And (score >= 10) Then
            'a big "well done!" which stays on screen until
            'the user has clicked OK
            If nosound = False Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_APPLAUSE01, AudioPlayMode.WaitToComplete)
            End If

            For j = 0 To 2 Step 2
                WellDone.Controls.Find("_Message_" & j, True)(0).Text = "Well done!" + vbCr + _
                       "You got everything right" + vbCr + "(though you didn't make it into the top 10)."
            Next j
            For j = 1 To 3 Step 2
                WellDone.Controls.Find("_Message_" & j, True)(0).Visible = False
            Next j
            WellDone.ShowDialog()

        End If
    End Sub


    Public Function caseschosen() As String
        Dim i As Int16
        Dim str As String
        str = ""
        For i = 0 To 5
            ' Letters cover only bits 0-5, the singular cases. For example, nominative and
            ' accusative with numbopt 0 give "na     s" (8 characters).
            If (2 ^ i And caseopt) <> 0 Then str = str + Mid("nvagdb", i + 1, 1)
        Next i
        str = str + Space(7 - Len(str))
        If numbopt = 0 Then str = str + "s"
        If numbopt = 1 Then str = str + "p"
        If numbopt = 2 Then str = str + "a"
        Return str + Space(8 - Len(str))
    End Function

    Public Function declschosen() As String
        Dim i As Int16
        Dim str As String
        str = ""

        For i = 0 To 7
            ' For example, declensions 1 and 3MF give "13" padded to 9, then "P" in paradigm mode,
            ' padded to 10.
            If (2 ^ i And declopt) <> 0 Then str = str + Mid("12b3n4c5", i + 1, 1)
        Next i
        str = str + Space(9 - Len(str))   '8 for decl, 1 for gap
        If paraopt = 1 Then str = str + "P"
        Return str + Space(10 - Len(str))
    End Function


    Public Sub Get_User_Name()
        ' *Retrieve user name using Windows API.
        Dim buffer As New String(" "c, 25)
        Dim bufferSize As Integer = buffer.Length
        Dim result As Integer = GetUserName(buffer, bufferSize)
        ' GetUsername - i.e. the Windows login name

        nameofuser = Microsoft.VisualBasic.Left(buffer, InStr(buffer, vbNullChar) - 1)

        '++++++++++++++++++++++++++++++
        'PC can have no name so default
        '++++++++++++++++++++++++++++++
        If Trim(nameofuser) = "" Then nameofuser = "Anonymous"

        'Modify the users name according to format.
        'Default = usernameformat = "U"
        If (usernameformat = "ULU") Then
            'First letter upper, remainder lower except for last letter upper, e.g. smiTH -> SmitH
            nameofuser = UCase(Microsoft.VisualBasic.Left(nameofuser, 1)) + _
                                    LCase(Mid(nameofuser, 2, Len(nameofuser) - 2)) + _
                                    UCase(Microsoft.VisualBasic.Right(nameofuser, 1))
        ElseIf (usernameformat = "UL") Then
            'First letter upper, remainder lower, e.g. smiTH -> Smith
            nameofuser = UCase(Microsoft.VisualBasic.Left(nameofuser, 1)) + _
                                    LCase(Mid(nameofuser, 2))
        ElseIf (usernameformat = "L") Then
            'All lower case, e.g John -> john
            nameofuser = LCase(nameofuser)
        Else
            'Default to all upper case.
            nameofuser = UCase(nameofuser)
        End If

    End Sub

    Public Sub LoadPlayMidi()
        Dim TolMidi As Short
        Dim FullMidiFileS, FullMidiFileT, LoadFile, MidiPos As String
        Dim IsMidiFile As Boolean
        Dim TimePointFileInput As StreamReader
        Dim vi As Int16
        ' The midi file to be played is chosen randomly from
        ' midi files named starting with "midi" e.g. midi00, midi01,........

        IsMidiFile = False
        If nomusic Then Exit Sub
        SoundPlayer.StopMidi()

        ' Look for all music files existing of the form "LoadFile"
        LoadFile = My.Application.Info.DirectoryPath + "\Files\Midi\" + "midi"
        TolMidi = 0
        If FileExist(LoadFile + "00.mid") Then
            IsMidiFile = True
        Else
            GoTo exitnow
        End If

        ' Counts consecutive files from midi00, and the first gap ends the count; for example,
        ' midi00 to midi02 give TolMidi 3. Only two-digit names are built.
        Do
            Application.DoEvents()

            TolMidi = TolMidi + 1
            MidiPos = New String("0"c, 2 - Len(Trim(Str(TolMidi)))) + Trim(Str(TolMidi))
            FullMidiFileS = LoadFile + MidiPos + ".mid"
        Loop While FileExist(FullMidiFileS)

        vi = Int(Rnd() * TolMidi)   ' A random no. between 0 & TolMidi - 1
        MidiPos = New String("0"c, 2 - Len(Trim(Str(vi)))) + Trim(Str(vi))
        FullMidiFileS = LoadFile + MidiPos + ".mid"
        FullMidiFileT = LoadFile + MidiPos + ".txt"
        midiplayed = FullMidiFileS
        midistartpoint = ""
        midiendpoint = ""

        If FileExist(FullMidiFileT) Then
            TimePointFileInput = New StreamReader(FullMidiFileT)
            If Not TimePointFileInput.EndOfStream Then
                midistartpoint = TimePointFileInput.ReadLine
            End If
            If Not TimePointFileInput.EndOfStream Then
                midiendpoint = TimePointFileInput.ReadLine
            End If
            TimePointFileInput.Close()
        End If
        ' A start point below 1, or an end point not after the start, is dropped, so play uses the
        ' piece's own start or end.
        If Val(midistartpoint) < 1 Then midistartpoint = ""
        If Val(midiendpoint) <= Val(midistartpoint) Then _
            midiendpoint = ""

        SoundPlayer.PlayMidi(midiplayed, midistartpoint, midiendpoint)

exitnow:

    End Sub

    'Enable the user to specify an RTF string and remove any tags. This can be expanded to include more if needed.
    Public Function StripRTFcodes(ByVal T As String) As String
        'easier (& thus probably more accurate) to (a) replace all
        ' known single variable codes and (b) to replace all unicode
        ' character codes using single scans.
        T = Replace(T, "\par ", vbCrLf)

        T = Replace(T, "\b0 ", "")
        T = Replace(T, "\b ", "")

        T = Replace(T, "\i0 ", "")
        T = Replace(T, "\i ", "")

        T = Replace(T, "\ul0 ", "")
        T = Replace(T, "\ul ", "")

        T = Replace(T, "\uld ", "")
        T = Replace(T, "\uldash ", "")

        T = Replace(T, "\uldashd ", "")
        T = Replace(T, "\uldashdd ", "")

        T = Replace(T, "\ulwave ", "")
        T = Replace(T, "\super ", "")
        T = Replace(T, "\sub ", "")
        T = Replace(T, "\nosupersub ", "")

        T = Replace(T, "\strike ", "")
        T = Replace(T, "\strike0 ", "")

        ' "\fs" must go before "\f"; removing "\f" first would leave an extra "s" before the size
        ' digits.
        T = Replace(T, "\fs", "")
        T = Replace(T, "\f", "")
        T = Replace(T, "\ql ", "")
        T = Replace(T, "\qr ", "")
        T = Replace(T, "\qc ", "")
        T = Replace(T, "\qj ", "")

        T = Replace(T, "\cf16 ", "")
        T = Replace(T, "\cf15 ", "")
        T = Replace(T, "\cf14 ", "")
        T = Replace(T, "\cf13 ", "")
        T = Replace(T, "\cf12 ", "")
        T = Replace(T, "\cf11 ", "")
        T = Replace(T, "\cf10 ", "")
        T = Replace(T, "\cf9 ", "")
        T = Replace(T, "\cf8 ", "")
        T = Replace(T, "\cf7 ", "")
        T = Replace(T, "\cf6 ", "")
        T = Replace(T, "\cf5 ", "")
        T = Replace(T, "\cf4 ", "")
        T = Replace(T, "\cf3 ", "")
        T = Replace(T, "\cf2 ", "")
        T = Replace(T, "\cf1 ", "")
        T = Replace(T, "\cf0 ", "")

        Dim pos1, pos2 As Int16
        Dim ForCode As String

        'If a Unicode character is to be displayed then replace the '{\u0###}
        'with a single + (I hope this is unambiguous).
        Do
            pos1 = InStr(T, "{\u")
            If pos1 > 0 Then
                pos2 = InStr(pos1, T, "}")

                ForCode = Mid$(T, pos1 + 2, pos2 - pos1 - 2)
                T = Microsoft.VisualBasic.Left$(T, pos1 - 1) + "+" + Microsoft.VisualBasic.Mid$(T, pos2 + 1)
            End If
        Loop While pos1 <> 0

        Return T


    End Function

    Public Sub About()
        Dim Parent As Object

        Parent = SetUp

        If nosound = False Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If

        messages(0) = "Latin Noun Master ®"
        messages(1) = "Copyright © 30.03.00  T.R.Holloway"
        AboutDetails._AboutInfo_0.Text = messages(0)
        AboutDetails._AboutInfo_1.Text = messages(1)

        AboutDetails._AboutInfo_2.Text = "Time limit for use :  " + CheckLicence.timelimitdate

        AboutDetails.ShowDialog(Parent)
    End Sub

    Public Sub Buy()
        Dim I As Int16
        If nosound = False Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If

        messages(0) = "The full version of 'Latin Noun Master' is similar to the demo but permits" + _
                " use of verb files of up to 1000 items each (example included)." + vbCr + _
                "Please contact me via my website, www.latinprograms.example, if you would like me to email " + _
                "you the additional files it requires in return for a small (UK £5) contribution" + _
                " to my operating costs via PayPal."
        messages(1) = "For further information on Latin Noun Master," + vbCr + _
                 "please see the 'Windows programs' page at" + vbCr + "www.latinprograms.example."

        For I = 0 To 8
            Purchase.Controls.Item("_PurchaseInfo_" & CStr(I)).Text = messages(I)
        Next I
        Purchase.ShowDialog()

    End Sub

    ''' <summary>
    ''' Turning music on restarts it with a newly chosen random piece.
    ''' </summary>
    Public Sub ToggleMidi()
        If nomusic Then
            nomusic = False
            LoadPlayMidi()
        Else
            nomusic = True
            SoundPlayer.StopMidi()
        End If
    End Sub

    Public Sub ToggleWave()
        If nosound Then
            nosound = False
        Else
            nosound = True
            My.Computer.Audio.Stop()
        End If
    End Sub
End Module
