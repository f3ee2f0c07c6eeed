''' <summary>
''' Drives the settings screen of a noun-declension quiz. It loads a noun list file into the shared
''' tables, keeps bit-mask options for cases and declensions in step with their checkboxes, and
''' starts one of three test forms. Load resets every option with IsInitialized false so the change
''' handlers stay silent, and Activated later syncs the sound and music boxes and undoes the shift
''' that StartTest_Click applies to caseopt. LoadFile_Click reads the file into an ArrayList and
''' hands it to ProcessVocab, which fills word, vocsize and contents and sets voclo, vochi and
''' loaded. CountTestWords and ChkVocSel turn the typed list range into marks in vocsize(list, 1), a
''' word count and a rewritten range, and usererr is the shared failure flag that the loader, the
''' range check and their callers all test.
''' </summary>
Friend Class SetUp
    ''' <summary>
    ''' Index of the next line of the ArrayList that ProcessVocab reads; it is reset to 0 at the
    ''' start of each load.
    ''' </summary>
    Private L As Short
    ''' <summary>
    ''' Range text as rewritten by CountTestWords right after a load;
    ''' ContentList_SelectedIndexChanged compares against it to know whether the user has changed
    ''' the range yet.
    ''' </summary>
    Private initvocsel As String
    Private noclick As Boolean, rootfolder As String, rootdrive As String
    Private dirisset As Boolean, fullsearchon, messageshown As Boolean
    Private IsInitialized As Boolean 'control flag used in setup form loading

    Private IsClosing As Boolean = False 'flag to indicate closing is in progress

    Private Sub SetUp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' IsInitialized stays false while the defaults are set, so the checkbox and radio handlers
        ' return at once instead of adding bits to caseopt and declopt a second time; nosound
        ' keeps any click sounds quiet.
        IsInitialized = False

        nosound = True
        Initialize()
        InitializeSetUp()

        nosound = False
        IsInitialized = True
    End Sub
    Private Sub SetUp_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Returning to this form silences any sound or music left over from a test.
        My.Computer.Audio.Stop()
        StopMidi()
        ' Toggling TopMost on and off brings the form to the front when another window is active,
        ' without leaving it pinned above other windows.
        If GetActiveWindow() <> Handle Then
            TopMost = True
            TopMost = False
        End If
        ' Halts the three test forms' timers so no countdown runs while the settings are shown.
        Test.Timer1.Enabled = False
        TestAll.Timer1.Enabled = False
        TestMC.Timer1.Enabled = False
        noclick = True
        If nomusic Then MusicOn.CheckState = System.Windows.Forms.CheckState.Unchecked Else MusicOn.CheckState = System.Windows.Forms.CheckState.Checked
        If nosound Then SoundOn.CheckState = System.Windows.Forms.CheckState.Unchecked Else SoundOn.CheckState = System.Windows.Forms.CheckState.Checked
        noclick = False
        LoadVocabFrame.Text = "Load noun file"
        ' StartTest_Click multiplies caseopt by 64 for numbopt 1 and adds a copy shifted by 64 for
        ' numbopt 2; dividing by 64 undoes the first and drops the low copy in the second.
        ' Example: all six cases with numbopt 2 give 63 + 4032 = 4095, and Int(4095 / 64) = 63.
        If caseopt >= 64 Then caseopt = Int(caseopt / 64)
        If userstatus = 2 Then UserName2.Text = nameofuser 'Network version
        DemoInfo.Visible = False
        ' userstatus 0 has the demo limits re-applied each time the form is activated;
        ' DemoOptionsSet acts only once IsInitialized is true, which Load has already set by then.
        If userstatus = 0 Then 'Demo version
            DemoInfo.Visible = True
            LoadVocabFrame.Text = "Demo noun file selected (only file loadable)"
            DemoOptionsSet()
        End If
    End Sub
    Private Sub SetUp_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Do not ask again if the flag was already set (redundancy prevention)
        If IsExiting Then
            Exit Sub
        End If
        ' QuitApp(4) asks the user. A refusal cancels the close and leaves IsClosing false, so the
        ' next close asks again. Application.Exit raises FormClosing on the open forms, and the
        ' IsExiting flag set below makes those nested calls return at once.
        If Not IsClosing Then
            If QuitApp(4) Then IsClosing = True Else e.Cancel = True
        End If
        'User already confirmed quit, and handlers are finished with their business; proceed with the shutdown.
        If IsClosing Then
            'Mark the program as properly terminating (for future calls)
            IsExiting = True
            ' If the app we created was closed, then close all forms and kill app
            If Application.MessageLoop Then
                ' WinForms app
                Application.Exit()
            Else
                ' Console app
                End
            End If
        End If
    End Sub
    Private Sub SetUp_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Centres MainFrame in the form on each resize, with integer division: a width of 800 and
        ' a frame of 600 put the frame at left 100.
        MainFrame.Left = (Width - MainFrame.Width) \ 2
        MainFrame.Top = (Height - MainFrame.Height) \ 2
        Select Case WindowState
            Case FormWindowState.Minimized, FormWindowState.Normal
            ' Any state other than Minimized or Normal hides the high-score window and resets the
            ' toggle caption, so that ViewScores_Click stays in step.
            Case Else
                HighScore.Hide()
                ViewScores.Text = "View Scores"
        End Select
    End Sub

    Private Sub DemoOptionsSet()
        Dim N As Short
        If Not IsInitialized Then Exit Sub 'IsInitialized must be set true to run this code
        ' nosound is raised because unchecking the boxes below fires DeclSel_CheckStateChanged,
        ' which would otherwise play a click for each box. That handler also adjusts declopt and
        ' numdeclsel, and the fixed values below then overwrite both.
        nosound = True
        Controls.Find("_DeclSel_2", True)(0).Enabled = False
        DirectCast(Controls.Find("_DeclSel_2", True)(0), CheckBox).CheckState = CheckState.Unchecked
        For N = 4 To 7
            Controls.Find("_DeclSel_" & N, True)(0).Enabled = False
            DirectCast(Controls.Find("_DeclSel_" & N, True)(0), CheckBox).CheckState = CheckState.Unchecked
        Next
        ' 11 is bits 0, 1 and 3 (1 + 2 + 8), the three declension boxes this method leaves
        ' enabled, so numdeclsel is 3.
        declopt = 11
        numdeclsel = 3
        ParaSel.Enabled = False
        ' Only the first question-count button stays enabled, and numqopt 0 matches it.
        For N = 1 To 2
            Controls.Find("_NumQSel_" & N, True)(0).Enabled = False
        Next
        _NumQSel_0.Checked = True
        numqopt = 0
        nosound = False
    End Sub
    Private Sub InitializeSetUp()
        Dim N As Short
        ' Boxes 0 to 4 start checked and 5 to 7 unchecked, so declopt is 1 + 2 + 4 + 8 + 16 = 31
        ' with numdeclsel 5. All six case boxes checked give caseopt 63 with numcasesel 6. These
        ' totals are set by hand because IsInitialized still keeps the change handlers switched
        ' off.
        For N = 0 To 4
            DirectCast(Controls.Find("_DeclSel_" & N, True)(0), CheckBox).CheckState = CheckState.Checked
        Next
        For N = 5 To 7
            DirectCast(Controls.Find("_DeclSel_" & N, True)(0), CheckBox).CheckState = CheckState.Unchecked
        Next
        For N = 0 To 5
            DirectCast(Controls.Find("_CaseSel_" & N, True)(0), CheckBox).CheckState = CheckState.Checked
        Next
        _NumbSel_2.Checked = True
        _TestSel_0.Checked = True
        _TimeSel_0.Checked = True
        _NumQSel_0.Checked = True
        declopt = 31
        caseopt = 63
        numbopt = 2
        numcasesel = 6
        numdeclsel = 5
        testopt = 0
        timeopt = 0
        numqopt = 0
        paraopt = 0
        VocabSel.Text = ""
        voclo = 0
        vochi = 0
        vocabselec = ""

        ' Music starts off, and its box is disabled when the first MIDI file is missing from the
        ' Files\Midi folder.
        nomusic = True
        MusicOn.CheckState = CheckState.Unchecked
        If Not FileExist(My.Application.Info.DirectoryPath & "\Files\Midi\midi00.mid") Then MusicOn.Enabled = False
        nosound = False
        SoundOn.CheckState = CheckState.Checked
        highlightendings = True
        HighlightOn.CheckState = CheckState.Checked
        ' Users with userstatus below 2 type a name into UserName3; userstatus 2 shows UserName2
        ' instead.
        If userstatus < 2 Then UserName3.Text = ""
        UserName3.Visible = userstatus < 2
        UserName2.Visible = userstatus = 2
        ' check to see if demo version & adjust screen accordingly
        If daysleft <> "" Then
            Height = Height + 36
            MainFrame.Height = MainFrame.Height + 36
            MainFrame.Location = New Point(MainFrame.Location.X, 24)
            LicenceExpiry.Text = "The time limit for use of this program expires in " & daysleft & "."
        End If
        ' F1 on this form opens the Setup topic of the help file at helpPath; mnuSearch_Click
        ' relies on this by sending F1.
        HelpProvider1.HelpNamespace = helpPath
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.SetHelpNavigator(Me, HelpNavigator.Topic)
        HelpProvider1.SetHelpKeyword(Me, "/html/Setup.htm")
    End Sub

    Public Sub LoadFile_Click(sender As Object, e As EventArgs) Handles LoadFile.Click
        Dim initdir, Buff, Buff1 As String, SR As IO.StreamReader, dlg As New OpenFileDialog, vocArrLst As ArrayList

        initdir = My.Application.Info.DirectoryPath 'find the startup directory
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        End If
        ' Demo users always get the fixed demo list in the Vocabs folder, and a missing file ends
        ' the load with a message.
        fileP = initdir & "\Vocabs\" & "Demo List 1.txt"
        If userstatus = 0 And Not FileExist(fileP) Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            Buff = "This is a Demo version of 'Latin Noun Master'." & vbCr & vbCr & "The file 'Demo List 1.txt' must be present in the folder 'Vocabs'" & " " & vbCr & "for this version to work."
            MessageE.UserMInfo.Text = Buff
            MessageE.ShowDialog(Me)
            Exit Sub
        End If
        ' Full versions may pick any .txt file, starting in Vocabs; cancelling the dialog leaves
        ' fileP empty, so nothing is read.
        If userstatus > 0 Then 'Deal with file selection for full versions
            With dlg
                .Title = "Please Select a File"
                .InitialDirectory = initdir & "\Vocabs\"
                .Filter = "Text Files (*.txt)|*.txt"
            End With
            fileP = ""
            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then fileP = dlg.FileName
        End If
        If fileP <> "" Then
            ' The name is taken after the last separator, with forward slashes treated as
            ' backslashes, so "Vocabs/List 2.txt" gives "List 2.txt".
            fileN = Mid(fileP, InStrRev(Replace(fileP, "/", "\"), "\") + 1)

            'Read i/p file into ArrayList (a list that cannot have gaps in it)
            vocArrLst = New ArrayList
            Try
                'first open file for reading
                SR = New IO.StreamReader(fileP)
                'there are much better ways to do this, but keep it simple for now
                Do While SR.Peek >= 0
                    'read a line from the file to a string
                    Buff1 = SR.ReadLine()
                    ' Drops that exact eight-character prefix from the start of a line when it is
                    ' present, so that the header and items compare as plain text.
                    If Strings.Left(Buff1, 8) = "&#65279;" Then
                        Buff1 = Mid(Buff1, 9)
                    End If
                    'here we add a line to the ArrayList from the file
                    vocArrLst.Add(Buff1)
                Loop
                SR.Close()

            Catch Exp As Exception
                ' On a read error the message shows the VB error number and its text. The lines
                ' read before the failure are still passed to ProcessVocab, whose header and item
                ' checks then decide the result.
                Buff = "A load error has occurred;" & vbCr & "(" & Err().Number & " : " & ErrorToString(Err().Number) & ")" & vbCr & vbCr & "Please close this message box to continue."
                MessageE.UserMInfo.Text = Buff
                MessageE.ShowDialog(Me)
            End Try
            ProcessVocab(vocArrLst)
        End If
        ' After a failed load the label shows "(None)" and no file counts as loaded.
        If usererr Then fileN = "" : fileP = ""
        ' Strings.Left with Len - 4 drops a four-character extension such as ".txt" for the label.
        If fileN <> "" Then FileVLoaded2.Text = Strings.Left(fileN, Len(fileN) - 4) Else FileVLoaded2.Text = "(None)"
    End Sub
    ''' <summary>
    ''' Reads the ArrayList from index L onward. The first line must be the exact header text; after
    ''' it, blank lines and lines starting with "." are skipped, lines starting with "#" describe a
    ''' list, and every other line is an item. Any FileError code above 1 sets usererr, which ends
    ''' the loop and keeps the endings tables and loaded from being set.
    ''' </summary>
    Private Sub ProcessVocab(vocArrLst As ArrayList)
        Dim inline As String, line2, linemax As Short, listno As Short
        Dim position, decl, N As Short
        Dim M As String

        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        End If
        ' Clears the tables of any earlier file so its items, list names and range of lists do not
        ' carry into this one.
        Array.Clear(word, 0, word.Length)
        Array.Clear(vocsize, 0, vocsize.Length)
        Array.Clear(contents, 0, contents.Length)
        voclo = 0
        vochi = 0
        P = 0
        L = 0
        ' Caps the number of items at 1000 for full versions and 6 for the demo; the loop stops
        ' once P reaches the cap, and a warning follows.
        linemax = 1000
        If userstatus = 0 Then linemax = 6
        ContentList.Items.Clear()
        usererr = False
        loaded = False
        ' The first line is read only when the list has one, so an empty file fails the header
        ' test below.
        If L < vocArrLst.Count Then inline = vocArrLst(L) : L += 1 'Read first line of file (L updated)
        If inline <> "* Latin Noun Master Data File" Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            MessageEs.UserMInfo.Text = "This is not a Latin Noun Master noun list file."
            MessageEs.ShowDialog(Me)
            usererr = True
            Exit Sub
        End If
        Do Until L >= vocArrLst.Count Or usererr Or P >= linemax
            ' Lets the window keep handling events while a long file is parsed.
            Application.DoEvents()
            ' Skips blank lines and lines starting with "."; the check after the loop catches a
            ' file whose last lines are all skipped, so no empty item is added.
            Do
                inline = vocArrLst(L) : L += 1 'Read next line of file (L updated)
                inline = Trim(inline)
            Loop Until (inline <> "" And Strings.Left(inline, 1) <> ".") Or L >= vocArrLst.Count
            If L >= vocArrLst.Count And (inline = "" Or Strings.Left(inline, 1) = ".") Then Exit Do
            If Strings.Left(inline, 1) = "#" Then
                ' For "#12 Third declension", inline becomes "12 Third declension", the first
                ' space is at 3 and listno is 12. A header with no space, or with the space first,
                ' gives line2 below 2 and FileError code 7.
                inline = Mid(inline, 2) : line2 = InStr(inline, " ")
                If line2 < 2 Then FileError(word(P, 0), L, 7) : Exit Do
                listno = Val(Strings.Left(inline, line2 - 1))
                If listno < 1 Or listno > 100 Then
                    FileError(word(P, 0), L, 7)
                    Exit Do
                End If
                ' Right-aligns the list number in a five-character column: 7 gets four spaces, 12
                ' gets two spaces plus the first of the three that follow, and 100 gets none.
                ' ContentList_SelectedIndexChanged reads the number back by trimming the first
                ' five characters.
                contents(listno) = New String(" ", 2 * (3 - Len(Trim(Str(listno))))) & Trim(Str(listno)) & "   " & Trim(Mid(inline, line2 + 1))
            Else
                ' P counts items from 1. word(P, 0) to word(P, 2) take the first three
                ' comma-separated fields, and word(P, 3) takes the rest, which must be the list
                ' number.
                P += 1

                For N = 0 To 2
                    line2 = InStr(inline, ",")
                    ' Fewer than three commas is code 2; the message names word(P - 1, 0), the
                    ' previous item, to help locate the line.
                    If line2 = 0 Then FileError(word(P - 1, 0), L, 2) : Exit For
                    ' An empty field (a comma at position 1) leaves word(P, N) as Array.Clear left
                    ' it, which VB compares equal to "".
                    If line2 > 1 Then word(P, N) = Strings.Left(inline, line2 - 1)
                    inline = Mid(inline, line2 + 1)

                Next N
                word(P, 3) = inline

                'Reject line if User Error
                If usererr Then Exit Do

                'Trap for too many comma separators
                If InStr(word(P, 3), ",") > 0 Then
                    FileError(word(P - 1, 0), L, 3) : Exit Do
                End If
                'Test for a valid noun list number
                listno = Val(word(P, 3))
                ' An empty field is tested on its own because Val("") is 0.
                If listno < 0 Or listno > 100 Or word(P, 3) = "" Then
                    FileError(word(P - 1, 0), L, 4)
                    Exit Do
                End If

                'Compile vocabulary list
                If Not usererr Then
                    'Compile sizes
                    vocsize(listno, 0) += 1

                    ' voclo 0 means no list has been seen yet, so the first item sets it; lists 3,
                    ' 1 and 5 in that order end with voclo 1 and vochi 5.
                    If listno < voclo Or voclo = 0 Then voclo = listno
                    If listno > vochi Then vochi = listno
                End If
            End If

        Loop


        ' Reaching the cap is only a warning, and the items read so far stay loaded.
        If P >= linemax Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            Dim tmpstr As String
            tmpstr = "The maximum number of items "
            tmpstr += "(" & Trim(Str(linemax)) & ") for a "
            If userstatus = 0 Then tmpstr += "demo "
            tmpstr += "noun list file has now been loaded."
            MessageWs.UserMInfo.Text = tmpstr
            MessageWs.ShowDialog(Me)
        End If
        If Not usererr Then
            ' With no numbered lists the file holds only paradigms, so the paradigm option is
            ' turned on and the range box shows text instead of numbers.
            If voclo = 0 Then
                VocabSel.Text = "Noun paradigms only"
                ParaSel.CheckState = CheckState.Checked
            Else
                VocabSel.Text = Trim(Str(voclo)) & "-" & Trim(Str(vochi))
            End If
            CountTestWords() 'Count number of test words selected and set check on vocabselec

            ' Saved after CountTestWords has rewritten the range, so the first list clicked in
            ' ContentList replaces the range instead of being added to it.
            initvocsel = vocabselec

            ' Lists without a "#" header are left out, and an empty result gets a placeholder
            ' line.
            For N = 1 To 100
                If contents(N) <> "" Then
                    ContentList.Items.Add(contents(N))
                End If
            Next N
            If ContentList.Items.Count = 0 Then
                ContentList.Items.Add("(No information given in noun file)")
            End If
        End If

        If usererr Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            MessageEs.UserMInfo.Text = "'Latin Noun Master' can not start without a valid noun list file."
            MessageEs.ShowDialog(Me)
        Else
            'Compile endings
            For decl = 0 To 7
                ' Resources str101 to str108 each hold twelve comma-terminated endings, one string
                ' per declension 0 to 7. Every entry needs its trailing comma, since an InStr
                ' result of 0 would give Left a length of -1.
                M = My.Resources.ResourceManager.GetString("str" & 101 + decl)
                For position = 0 To 11
                    ending(decl, position) = Strings.Left(M, InStr(M, ",") - 1)
                    M = Mid(M, InStr(M, ",") + 1)
                Next position
            Next decl
            'Compile endcodes
            For decl = 0 To 7
                ' str109 to str116 hold the matching twelve numeric codes per declension, read the
                ' same way through Val.
                M = My.Resources.ResourceManager.GetString("str" & 109 + decl)
                For position = 0 To 11
                    endcode(decl, position) = Val(Strings.Left(M, InStr(M, ",") - 1))
                    M = Mid(M, InStr(M, ",") + 1)
                Next position
            Next decl

            ' loaded is what StartTest_Click checks. The high-score header and both file paths use
            ' the file name: the header drops the extension, and the files in the HiScores folder
            ' get H1_ and H2_ prefixes.
            loaded = True
            highheader = UCase(Strings.Left(fileN, Len(fileN) - 4))
            highf1 = My.Application.Info.DirectoryPath & "\HiScores\" & "H1_" & fileN
            highf2 = My.Application.Info.DirectoryPath & "\HiScores\" & "H2_" & fileN
            StartTest.Focus()
        End If
    End Sub

    Private Sub ReviewSelection_Click(sender As Object, e As EventArgs) Handles ReviewSelection.Click
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        End If
        ' fileP stays empty until a file has loaded without error, so this blocks review before
        ' any load. CountTestWords then checks the range, and its usererr keeps the dialog closed.
        If fileP = "" Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            MessageEs.UserMInfo.Text = "You must load a noun list file before you can review items."
            MessageEs.ShowDialog()
            Exit Sub
        End If
        CountTestWords() 'Count number of test words selected and set check on vocabselec
        If usererr Then Exit Sub
        ReviewSelect.ShowDialog(Me)
    End Sub

    Private Sub ViewSelection_Click(sender As Object, e As EventArgs) Handles ViewSelection.Click
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        End If
        If fileP = "" Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            MessageEs.UserMInfo.Text = "You must load a noun list file before you can view items."
            MessageEs.ShowDialog()
            Exit Sub
        End If
        CountTestWords() 'Count number of test words selected and set check on vocabselec
        If usererr Then Exit Sub
        ' Builds an RTF fragment for ViewSelect: a header line with the file name and range, then
        ' one coloured line per selected noun from ItemsSelected(1).
        viewitemsrtf = "\fs24 " & highheader & "\line \b0\f1 Vocabs :  " & vocabselec & "  & Paradigms\f0\fs20\line\line " & ItemsSelected(1)
        ViewSelect.ShowDialog(Me)
    End Sub
    ''' <summary>
    ''' For each noun index in wordsel(1) to wordsel(wordsel(0)), as filled by WordSelInit, it
    ''' writes field 3 of word, the two quest(0) results of StemEnd at positions 0 and 3, and the
    ''' ConvertDecl text, separated by RTF tabs and ended by \line. N = 0 omits the \cf colour
    ''' codes; any other value uses colour-table entries 1, 9 and 11. The local L hides the class
    ''' field of the same name.
    ''' </summary>
    Private Function ItemsSelected(N As Short) As String
        'Reads in details of Nouns selected
        Dim linecol(2), ld, word1 As String, L As Short
        WordSelInit()
        ItemsSelected = ""
        If N = 0 Then
            linecol(0) = "" : linecol(1) = "" : linecol(2) = ""
        Else
            linecol(0) = "\cf1 " : linecol(1) = "\cf9 " : linecol(2) = "\cf11 "
        End If
        For L = 1 To wordsel(0)
            ' The first character of field 2, the declension code, is what StemEnd receives.
            word1 = CShort(Strings.Left(word(wordsel(L), 2), 1))
            ItemsSelected = ItemsSelected & "\fs20 " & linecol(0) & word(wordsel(L), 3)
            StemEnd(word1, wordsel(L), 0, 0, 0)
            ItemsSelected = ItemsSelected & "\tab" & linecol(1) & quest(0)
            StemEnd(word1, wordsel(L), 3, 0, 0)
            ItemsSelected = ItemsSelected & "\tab" & linecol(2) & quest(0)
            ld = ConvertDecl(word(wordsel(L), 2))
            ItemsSelected = ItemsSelected & "\tab" & linecol(0) & ld & "\line "
        Next L
    End Function
    Private Sub ContentList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ContentList.SelectedIndexChanged
        Dim offset As String = "", vselec As String
        ' Clearing the list on a new load raises this event with nothing selected.
        If ContentList.SelectedIndex < 0 Then Exit Sub
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        ' Reads the list number from the five-character column that ProcessVocab built, so "  12
        ' ..." gives "12".
        vselec = Trim(Strings.Left(ContentList.SelectedItem.ToString(), 5))
        If vselec = "0" Then Exit Sub
        offset = Trim(VocabSel.Text)
        ' While the range still equals the one set at load, the first click replaces it and later
        ' clicks add to it: with "1-5" loaded, clicking lists 3 and then 5 gives "3" and then
        ' "3,5".
        If offset = initvocsel Then offset = ""
        If offset = "" Then
            VocabSel.Text = vselec
            Exit Sub
        End If
        VocabSel.Text = offset & "," & vselec
    End Sub
    ''' <summary>
    ''' Each case box owns one bit of caseopt, taken from the digit after the last underscore in its
    ''' name: "_CaseSel_4" adds or removes 16. numcasesel counts the checked boxes, and
    ''' StartTest_Click tests both values.
    ''' </summary>
    Private Sub CaseSel_CheckStateChanged(sender As Object, e As EventArgs) Handles _CaseSel_0.CheckStateChanged, _CaseSel_1.CheckStateChanged, _CaseSel_2.CheckStateChanged, _CaseSel_3.CheckStateChanged, _CaseSel_4.CheckStateChanged, _CaseSel_5.CheckStateChanged
        If Not IsInitialized Then Exit Sub 'IsInitialized must be set true to run this code
        Dim txt As String = DirectCast(sender, Control).Name
        Dim index As Short = CShort(Mid(txt, InStrRev(txt, "_") + 1))
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        If DirectCast(Controls.Find("_CaseSel_" & index, True)(0), CheckBox).CheckState = CheckState.Unchecked Then
            caseopt -= 2 ^ index : numcasesel -= 1
        Else
            caseopt += 2 ^ index : numcasesel += 1
        End If
    End Sub
    ''' <summary>
    ''' Same scheme for declopt over boxes 0 to 7, where "_DeclSel_3" is worth 8; declopt 0 means no
    ''' declension is chosen, and StartTest_Click then refuses to start.
    ''' </summary>
    Private Sub DeclSel_CheckStateChanged(sender As Object, e As EventArgs) Handles _DeclSel_0.CheckStateChanged, _DeclSel_1.CheckStateChanged, _DeclSel_2.CheckStateChanged, _DeclSel_3.CheckStateChanged, _DeclSel_4.CheckStateChanged, _DeclSel_5.CheckStateChanged, _DeclSel_6.CheckStateChanged, _DeclSel_7.CheckStateChanged
        If Not IsInitialized Then Exit Sub 'IsInitialized must be set true to run this code
        Dim txt As String = DirectCast(sender, Control).Name
        Dim index As Short = CShort(Mid(txt, InStrRev(txt, "_") + 1))
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        If DirectCast(Controls.Find("_DeclSel_" & index, True)(0), CheckBox).CheckState = CheckState.Unchecked Then
            declopt -= 2 ^ index : numdeclsel -= 1
        Else
            declopt += 2 ^ index : numdeclsel += 1
        End If
    End Sub
    ''' <summary>
    ''' Radio buttons raise CheckedChanged both for the button turned off and for the one turned on,
    ''' so only the checked sender sets numbopt to its index; sender.Checked is resolved late-bound.
    ''' </summary>
    Private Sub NumbSel_CheckedChanged(sender As Object, e As EventArgs) Handles _NumbSel_0.CheckedChanged, _NumbSel_1.CheckedChanged, _NumbSel_2.CheckedChanged
        Dim index As Short, txt As String
        If Not IsInitialized Then Exit Sub 'IsInitialized must be set true to run this code
        If sender.Checked Then
            txt = DirectCast(sender, Control).Name
            index = CShort(Mid(txt, InStrRev(txt, "_") + 1))
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
            End If
            numbopt = index
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for numqopt; index 2 is the value that StartTest_Click refuses to pair with a
    ''' timed test.
    ''' </summary>
    Private Sub NumQSel_CheckedChanged(sender As Object, e As EventArgs) Handles _NumQSel_0.CheckedChanged, _NumQSel_1.CheckedChanged, _NumQSel_2.CheckedChanged
        Dim index As Short, txt As String
        If Not IsInitialized Then Exit Sub 'IsInitialized must be set true to run this code
        If sender.Checked Then
            txt = DirectCast(sender, Control).Name
            index = CShort(Mid(txt, InStrRev(txt, "_") + 1))
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
            End If
            numqopt = index
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for testopt, which chooses among TestMC, Test and TestAll in StartTest_Click;
    ''' demo users have their limits re-applied after each change.
    ''' </summary>
    Private Sub TestSel_CheckedChanged(sender As Object, e As EventArgs) Handles _TestSel_0.CheckedChanged, _TestSel_1.CheckedChanged, _TestSel_2.CheckedChanged
        Dim index As Short, txt As String
        If Not IsInitialized Then Exit Sub 'IsInitialized must be set true to run this code
        If sender.Checked Then
            txt = DirectCast(sender, Control).Name
            index = CShort(Mid(txt, InStrRev(txt, "_") + 1))
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
            End If
            testopt = index
            If userstatus = 0 Then DemoOptionsSet()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for timeopt; any value above 0 is checked against numqopt 2 in StartTest_Click.
    ''' </summary>
    Private Sub TimeSel_CheckedChanged(sender As Object, e As EventArgs) Handles _TimeSel_0.CheckedChanged, _TimeSel_1.CheckedChanged, _TimeSel_2.CheckedChanged
        Dim index As Short, txt As String
        If Not IsInitialized Then Exit Sub 'IsInitialized must be set true to run this code
        If sender.Checked Then
            txt = DirectCast(sender, Control).Name
            index = CShort(Mid(txt, InStrRev(txt, "_") + 1))
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
            End If
            timeopt = index
        End If
    End Sub
    Private Sub ParaSel_CheckStateChanged(sender As Object, e As EventArgs) Handles ParaSel.CheckStateChanged
        If Not IsInitialized Then Exit Sub 'IsInitialized must be set true to run this code
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        ' paraopt is 1 while the box is checked and 0 otherwise.
        If ParaSel.CheckState = CheckState.Unchecked Then
            paraopt = 0
        Else
            paraopt = 1
        End If
    End Sub
    Private Sub HelpCase_Click(sender As Object, e As EventArgs) Handles HelpCase.Click
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        ' Each help button toggles its own window.
        If Not HelpCases.Visible Then HelpCases.Show() Else HelpCases.Hide()
    End Sub
    Private Sub HelpDecl_Click(sender As Object, e As EventArgs) Handles HelpDecl.Click
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        If Not HelpDecls.Visible Then HelpDecls.Show() Else HelpDecls.Hide()
    End Sub
    ''' <summary>
    ''' The checks run in order and stop at the first failure with a message: a file is loaded, a
    ''' declension is chosen, enough cases are chosen, the rules for test 0 hold, a timed test has a
    ''' question limit, and users with userstatus below 2 have entered a name. The range is then
    ''' checked again before the form hides.
    ''' </summary>
    Private Sub StartTest_Click(sender As Object, e As EventArgs) Handles StartTest.Click
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        End If
        If Not loaded Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            MessageEs.UserMInfo.Text = "You have not loaded a noun list file."
            MessageEs.ShowDialog(Me)
            Exit Sub
        End If
        If declopt <= 0 Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            MessageEs.UserMInfo.Text = "You have not selected any declensions to be tested on."
            MessageEs.ShowDialog(Me)
            Exit Sub
        End If
        ' VB's And binds tighter than Or, and neither short-circuits, so the last three terms form
        ' one group that applies only when testopt is 1. There (numbopt = 2) is -1 when true,
        ' making the multiplier 2 for both numbers and 1 otherwise: two cases with numbopt 2 give
        ' 4 and pass that group, while two with one number give 2 and fail it when bit 0 of
        ' caseopt is set. numcasesel 0 always fails.
        If (numcasesel = 0 Or (testopt <> 1 And numbopt < 2 And (numcasesel < 4 Or (declopt = 6 And numbopt = 0 And numcasesel < 5))) Or (numbopt = 2 And numcasesel = 1 And (declopt = 8 Or declopt = 32 Or declopt = 128) And (caseopt = 1 Or caseopt = 2))) Or (testopt = 1) And ((numcasesel * (1 - (numbopt = 2))) <= 2) And (caseopt And 1) Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            MessageEs.UserMInfo.Text = "You have not selected sufficient cases to be tested on."
            MessageEs.ShowDialog(Me)
            Exit Sub
        End If
        ' Test 0 needs numbopt 2 and caseopt 61 or 63, that is all six case bits or all but bit 1
        ' (63 - 2 = 61); 62 (no bit 0) and anything below 61 are refused.
        If testopt = 0 And (numbopt < 2 Or caseopt < 61 Or caseopt = 62) Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            MessageE.UserMInfo.Text = "For an 'Identify case from list' test you must select 'Both' Singular and Plural and you may omit only the Vocative case."
            MessageE.ShowDialog(Me)
            Exit Sub
        End If
        If timeopt >= 1 And numqopt = 2 Then
            If Not nosound Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
            End If
            MessageEs.UserMInfo.Text = "You may not have a timed test with an unlimited number of questions."
            MessageEs.ShowDialog(Me)
            Exit Sub
        End If
        If userstatus < 2 Then 'Demo and standard versions
            ' The name is trimmed and cut to 20 characters; users with userstatus 2 skip this
            ' check.
            nameofuser = Strings.Left(Trim(UserName3.Text), 20)
            If nameofuser = "" Then
                If Not nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
                End If
                MessageEs.UserMInfo.Text = "You have not entered your name."
                MessageEs.ShowDialog(Me)
                UserName3.Text = "" : UserName3.Focus()
                Exit Sub
            End If
        End If
        CountTestWords() 'Count number of test words selected and set check on vocabselec
        If usererr Then Exit Sub
        Hide()
        activateform = True
        WordSelInit()
        ' Widens caseopt for the tests: numbopt 1 moves the six case bits up six places, and
        ' numbopt 2 keeps them and adds the shifted copy, so 63 becomes 4095. SetUp_Activated
        ' divides by 64 to restore the six-bit mask when the form comes back.
        If numbopt = 1 Then caseopt *= 64
        If numbopt = 2 Then caseopt += caseopt * 64
        ' testopt 0, 1 and 2 open TestMC, Test and TestAll; activateform is set before the show.
        If testopt = 0 Then
            TestMC.Show()
        ElseIf testopt = 1 Then
            Test.Show()
        Else
            TestAll.Show()
        End If
        HighScore.Hide()
        ViewScores.Text = "View Scores"
        HelpDecls.Hide() : HelpCases.Hide()
    End Sub

    Private Sub ViewScores_Click(sender As Object, e As EventArgs) Handles ViewScores.Click
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        End If
        ' The button caption doubles as the toggle state, and showing the scores needs a loaded
        ' file for their paths.
        If ViewScores.Text = "View Scores" Then
            If fileP = "" Then
                If Not nosound Then
                    My.Computer.Audio.Stop()
                    My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
                End If
                MessageEs.UserMInfo.Text = "You must load a noun list file before you can view high scores."
                MessageEs.ShowDialog(Me)
            Else
                HighScore.Show()
                ViewScores.Text = "Hide Scores"
            End If
        Else
            HighScore.Hide()
            ViewScores.Text = "View Scores"
        End If
    End Sub
    ''' <summary>
    ''' Code 1 is a length warning asked as a question in MessageWq, and it leaves usererr alone.
    ''' Every code above 1 shows an error in MessageE and sets usererr, which stops ProcessVocab.
    ''' Codes 2, 3, 4 and 7 add their own explanation, and a word, when not empty, names the item
    ''' before the bad line.
    ''' </summary>
    Private Sub FileError(word As String, line As Short, N As Short)
        Dim ErrLine, tmpstr As String
        ErrLine = "'Latin Noun Master' noun file error"
        If N = 1 Then ErrLine = "Data item length warning"
        ErrLine &= vbCr & "at line " & Trim(Str(line)) & vbCr
        tmpstr = ""
        If word <> "" Then
            tmpstr = "(after '" & word & "')." & vbCr
        End If
        Dim tmpstr2 As String
        tmpstr2 = vbCr & "'Latin Noun Master' cannot load this file."
        If N = 1 Then tmpstr2 = vbCr & "Items longer than 30 characters may not display correctly."
        If N = 2 Then tmpstr &= vbCr & "You have omitted some part of an item." & vbCr &
            "Each item should consist of a Nom. Sing. stem," & vbCr &
            "a Gen. Sing. stem (if different from Nom. Sing.)," & vbCr &
            "a declension code, and a noun list number." & vbCr
        If N = 3 Then tmpstr &= vbCr & "You have too many comma separators in this line." & vbCr
        If N = 4 Then tmpstr &= vbCr & "Noun list numbers must be in the range 1 to 100." & vbCr
        If N = 7 Then tmpstr &= vbCr & "# indicates a noun list header line," & vbCr &
            "which must contain a noun list number (1-100) followed by" & vbCr &
            "a space and a description of the contents of the list." & vbCr
        If N > 1 Then
            ErrLine &= tmpstr & tmpstr2
            MessageE.UserMInfo.Text = ErrLine
            MessageE.ShowDialog(Me)
            usererr = True
        Else
            MessageWq.UserMInfo.Text = ErrLine & tmpstr & tmpstr2 & vbCr & "Do you wish to ignore this and continue loading?"
            MessageWq.ShowDialog(Me)
        End If
    End Sub
    Private Sub CountTestWords()
        Dim M As Short
        'Counts the words in the selected noun lists (nw) from the sizes in vocsize(M, 0)
        If voclo = 0 Then Exit Sub
        Dim tmpstr As String
        tmpstr = "The range of noun lists you have chosen does not make sense." & vbCr & vbCr & "You may enter only :" & vbCr & "numbers (within the range of noun lists loaded)," & vbCr & "commas (,), dashes (-), or spaces" & vbCr & "(check you do not have two commas or dashes together)."
        usererr = False
        ChkVocSel()
        ' List 0 is always counted, and ChkVocSel has just set its size to 8: with lists 1 (10
        ' items) and 2 (5 items) selected, nw = 8 + 10 + 5 = 23.
        vocsize(0, 1) = 1
        If usererr Then
            MessageE.UserMInfo.Text = tmpstr
            MessageE.ShowDialog(Me)
            VocabSel.Focus()
        Else
            nw = 0
            For M = 0 To 100
                If vocsize(M, 1) = 1 Then nw += vocsize(M, 0)
            Next M
            VocabSel.Text = vocabselec
        End If
    End Sub
    ''' <summary>
    ''' Checks the range text and marks the lists it names. On any fault it sets usererr and returns
    ''' with the marks partly written; on success it rewrites the text in compact form.
    ''' </summary>
    Private Sub ChkVocSel()
        'Marks the noun lists selected in VocabSel with vocsize(list, 1) = 1
        Dim insel, selec1, Y As String, selec, s0, after, first, enddash As Short
        Dim M As Short

        ' Clearing every mark first means a list dropped from the text is no longer selected.
        For M = 0 To 100
            vocsize(M, 1) = 0
        Next M
        vocsize(0, 0) = 8 'zero meaning included

        If voclo = 0 Then Exit Sub
        insel = Trim(VocabSel.Text)
        ' One trailing comma or dash is forgiven, so "2-4," reads as "2-4".
        If Strings.Right(insel, 1) = "," Or Strings.Right(insel, 1) = "-" Then insel = Strings.Left(insel, Len(insel) - 1)

        'Delete all spaces
        Do
            M = InStr(insel, " ")
            If M > 0 Then
                insel = Strings.Left(insel, M - 1) & Mid(insel, M + 1)
            End If
        Loop While InStr(insel, " ") <> 0

        'First character check
        For M = 1 To Len(insel)
            ' Val of a single non-digit is 0, so any character other than a digit, comma or dash
            ' sets usererr, while "0" passes explicitly; setting M to Len(insel) ends the loop
            ' early.
            Y = Mid(insel, M, 1)

            'Character Check
            If Y <> "," And Y <> "-" And Y <> "0" And Val(Y) <= 0 Then usererr = True : M = Len(insel)
        Next M
        If usererr Then Exit Sub

        'Second double character test
        For M = 1 To Len(insel) - 1 'needs at least one preceding character to be successful
            ' Two separators in a row, such as ",," or "-,", are refused.
            Y = Mid(insel, M, 2)
            If Y = ",," Or Y = "--" Or Y = ",-" Or Y = "-," Then usererr = True : M = Len(insel)
        Next M
        If usererr Then Exit Sub

        'First character should be numeric.
        If Strings.Left(insel, 1) = "," Or Strings.Left(insel, 1) = "-" Then usererr = True : Exit Sub

        Do
            ' Takes the text up to the next comma as one part and keeps the rest for the next
            ' pass; the loop ends when no comma is left.
            after = InStr(insel, ",") : selec1 = insel : If after > 0 Then selec1 = Strings.Left(insel, after - 1) : insel = Mid(insel, after + 1)
            selec = Val(selec1) : s0 = selec
            enddash = InStr(selec1, "-")
            ' A part "a-b" gives selec a and s0 b, while a single number sets both. Both must lie
            ' within voclo to vochi with b not below a, so "5-3", or a list past vochi, sets
            ' usererr.
            If enddash > 0 Then
                selec = Val(Strings.Left(selec1, enddash - 1)) : s0 = Val(Mid(selec1, enddash + 1))

            End If
            If selec < voclo Or selec > vochi Or s0 < voclo Or s0 > vochi Or s0 < selec Then usererr = True : Exit Do
            If selec = s0 Then
                vocsize(selec, 1) = 1
            Else
                For M = selec To s0
                    vocsize(M, 1) = 1
                Next M
            End If
        Loop While after <> 0
        If usererr Then Exit Sub
        ' Lists with no items lose their mark, so "1-5" with list 4 empty counts only lists 1, 2,
        ' 3 and 5.
        For M = 1 To 100
            If vocsize(M, 0) = 0 Then vocsize(M, 1) = 0
        Next M
        vocabselec = ""

        ' Rebuilds the text from the marks: each run of marked lists becomes "a-b", a lone list
        ' becomes "a", and the parts are joined by commas, so marks on 2, 3, 4 and 7 give "2-4,7".
        first = -1 : after = -1
        Do
            first = after
            Do
                first += 1
            Loop Until (vocsize(first, 1) = 1 And vocsize(first, 0) > 0) Or first = 100
            If vocsize(first, 1) = 1 And vocsize(first, 0) > 0 Then vocabselec &= Trim(Str(first))
            If first < 100 Then
                after = first
                Do
                    after += 1
                Loop Until vocsize(after, 1) = 0 Or after = 100
                ' A run that reaches list 100 has no unmarked list after it, so it closes with
                ' "-100".
                If vocsize(after, 1) = 0 Then
                    If after = (first + 1) Then vocabselec &= "," Else vocabselec &= "-" & Trim(Str(after - 1)) & ","
                Else
                    vocabselec &= "-100,"
                End If
            End If
        Loop While first <> 100 And after <> 100
        If Strings.Right(vocabselec, 1) = "," Then vocabselec = Strings.Left(vocabselec, Len(vocabselec) - 1)
        VocabSel.Text = vocabselec
    End Sub

    Private Sub VocabSel_KeyPress(sender As Object, e As KeyPressEventArgs) Handles VocabSel.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Enter checks the range, then moves focus to the start button on success or back to the
        ' box on failure.
        If KeyAscii = 13 Then
            CountTestWords() 'Count number of test words selected and set check on vocabselec
            If usererr Then VocabSel.Focus() Else StartTest.Focus()
        End If
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then e.Handled = True
    End Sub


    Private Sub UserName3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles UserName3.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = 13 Then StartTest.Focus()
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then e.Handled = True
    End Sub
    Private Sub UserName3_TextChanged(sender As Object, e As EventArgs) Handles UserName3.TextChanged
        ' Keeps nameofuser in step with the box, trimmed and cut to 20 characters as
        ' StartTest_Click does.
        nameofuser = Strings.Left(Trim(UserName3.Text), 20)
    End Sub

    Private Sub MusicOn_CheckStateChanged(sender As Object, e As EventArgs) Handles MusicOn.CheckStateChanged
        If Not IsInitialized Then Exit Sub 'IsInitialized must be set true to run this code
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        nomusic = False
        If MusicOn.CheckState = CheckState.Unchecked Then nomusic = True
    End Sub

    Private Sub SoundOn_CheckStateChanged(sender As Object, e As EventArgs) Handles SoundOn.CheckStateChanged
        If Not IsInitialized Then Exit Sub 'IsInitialized must be set true to run this code
        ' The click plays on the setting from before the change, so turning sound off still clicks
        ' and turning it on is silent.
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        nosound = False
        If SoundOn.CheckState = CheckState.Unchecked Then nosound = True
    End Sub

    Private Sub HighlightOn_CheckStateChanged(sender As Object, e As EventArgs) Handles HighlightOn.CheckStateChanged
        If Not IsInitialized Then Exit Sub 'IsInitialized must be set true to run this code
        If Not nosound Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        End If
        highlightendings = True
        If HighlightOn.CheckState = CheckState.Unchecked Then highlightendings = False
    End Sub
    Public Sub mnuAbout_Click(sender As Object, e As EventArgs) Handles mnuAbout.Click
        About()
    End Sub

    Public Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        ' QuitApp(4) asks first, and End then stops the program at once.
        If QuitApp(4) Then End
    End Sub


    Private Sub mnuSearch_Click(sender As Object, e As EventArgs) Handles mnuSearch.Click
        ' Sending F1 opens the help topic that InitializeSetUp registered through HelpProvider1.
        SendKeys.SendWait("{F1}")
    End Sub

    Public Sub mnuPurchase_Click(sender As Object, e As EventArgs) Handles mnuPurchase.Click
        Buy()
    End Sub
End Class
