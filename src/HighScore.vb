' Shows the high score tables and lets the user clear or print either the Top 10 or the Top 250
' file. The clear and print handlers play a click sound, then set the shared password and
' pwinstruct values. They then ask either for a yes/no confirmation through MessageQs or for a
' password through PasswordEntry, and both leave their answer in the shared passwordok flag.
' Printing opens the chosen file into streamToPrint, and PrintDocument1_PrintPage reads it line by
' line across pages. printing250 decides how each score row is trimmed.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ControlChars
Imports System.Drawing.Printing
Imports System.IO

Friend Class HighScore
	Inherits System.Windows.Forms.Form

	Dim printFontR As Font
	Dim printFontB As Font
	Dim streamToPrint As StreamReader
	Dim printing250 As Boolean = False

	Private Sub HighScore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		'Position highscore table window at foot of screen
		Me.SetBounds(0, (Screen.PrimaryScreen.Bounds.Height - Me.Height) * 3/4, 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)
	End Sub

	''' <summary>
	''' Runs on every activation, so the table is reloaded each time the form regains focus.
	''' </summary>
	Private Sub HighScore_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
		'Load high score table from disc file
		LoadScores()
	End Sub

	Private Sub HighScore_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Restores the caption of the SetUp form's button that opens this window.
		SetUp.ViewScores.Text = "View Scores"
	End Sub

	Private Sub Clear10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Clear10.Click
		Dim myMess As String 
		If Not nosound Then
			My.Computer.Audio.Stop()
			My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
		End If
		password = password1
		pwinstruct = " to clear Top 10"
		' Users below status 2 get only a yes/no confirmation; everyone else must pass
		' PasswordEntry, which is expected to set passwordok.
		If userstatus < 2 Then
			myMess = ""
			MessageQs.UserMInfo.Text = "Are you sure you wish to clear the Top 10 high score table" & myMess & "?"
			MessageQs.ShowDialog(Me)
			If querychoice = System.Windows.Forms.DialogResult.Yes Then
				passwordok = True
			Else
				passwordok = False
			End If
		Else
			PasswordEntry.ShowDialog(Me)
		End If
		If passwordok Then
			ZeroTopTen()
			LoadTop10()
		End If
		' Resets passwordok so that a No answer here does not block the print handlers, which
		' never prompt users below status 2.
		If userstatus < 2 Then passwordok = True
	End Sub

	Private Sub Clear250_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Clear250.Click
		Dim myMess As String 
		If Not nosound Then
			My.Computer.Audio.Stop()
			My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
		End If
		password = password2
		pwinstruct = " to clear Top 250"
		If userstatus < 2 Then
			myMess = ""
			MessageQs.UserMInfo.Text = "Are you sure you wish to clear the Top 250 high score table" & myMess & "?"
			MessageQs.ShowDialog(Me)
			If querychoice = System.Windows.Forms.DialogResult.Yes Then
				passwordok = True
			Else
				passwordok = False
			End If
		Else
			PasswordEntry.ShowDialog(Me)
		End If
		If passwordok Then
			ZeroTop250()
			LoadTop250()
		End If
		If userstatus < 2 Then passwordok = True
	End Sub

	Private Sub Print10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Print10.Click
		If Not nosound Then
			My.Computer.Audio.Stop()
			My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
		End If
		password = password1
		pwinstruct = " to print Top 10"
		' Only status 2 is prompted; other users rely on passwordok as earlier handlers left it.
		If userstatus = 2 Then PasswordEntry.ShowDialog(Me)
		If Not passwordok Then Exit Sub
		' Must be set before PrintScores because PrintPage reads it to trim rows.
		Me.printing250 = False
		PrintScores(highf1)
	End Sub

	Private Sub Print250_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Print250.Click
		If Not nosound Then
			My.Computer.Audio.Stop()
			My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
		End If
		password = password2
		pwinstruct = " to print Top 250"
		If userstatus = 2 Then PasswordEntry.ShowDialog(Me)
		If Not passwordok Then Exit Sub
		Me.printing250 = True
		PrintScores(highf2)
	End Sub

	Private Sub PrintScores(ByVal F As String)
		Dim PD As PrintDialog
		Dim PSD As PageSetupDialog
		Dim myMess As String
		' Begin the printing process proper
		Try
			' Opened outside the inner Try, so a missing file goes straight to the Catch without
			' reaching the inner Finally.
			streamToPrint = New StreamReader(F)
			Try
				' Set margins and create fonts
				PrintDocument1.DefaultPageSettings.Margins = New Margins(100, 100, 100, 100)
				printFontR = New Font("Courier New", 9, FontStyle.Regular)
				printFontB = New Font("Courier New", 9, FontStyle.Bold)
				PSD = PageSetupDialog1
				PD = PrintDialog1
				If PSD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
					If PD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
						' Print raises PrintPage synchronously for each page, so the reader and
						' fonts must stay open until it returns.
						PrintDocument1.Print()
					End If
				End If
			Finally
				streamToPrint.Close()
				printFontR.Dispose() : printFontB.Dispose()
			End Try
		Catch ex As Exception
			myMess = "A printing error has occurred;" & CR & "(" & Err.Number & " : " & VB.ErrorToString(Err.Number) & ")" & CR & CR & "Please close this message box to continue."
			MessageE.UserMInfo.Text = myMess
			MessageE.ShowDialog(Me)
		End Try

	End Sub

	Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
		' The PrintPage event is raised for each page to be printed.
		Dim printHeight, marginLeft, marginTop As Single
		Dim count As Integer = 0
		Dim yPos As Single = 0
		Dim xPos As Single = 0
		Dim line As String = Nothing
		Dim result As Boolean = False
		Dim ifY As Boolean = False
		Dim h As String = ""

		marginLeft = e.MarginBounds.Left
		marginTop = e.MarginBounds.Top
		' Lines that fit on one page; for example, a margin height of 900 with a font height of 15
		' gives 60.
		printHeight = e.MarginBounds.Height / printFontR.GetHeight(e.Graphics)

		' Print each line to fill one page
		While count < printHeight
			line = streamToPrint.ReadLine()
			ifY = False
			' An "Updated " line triggers the heading block, which is drawn just below it.
			If VB.Left(line, 8) = "Updated " Then
                h = PrintHeading()
            End If
            ' And binds tighter than Or, so this stops at end of file, or at a line holding both
            ' markers once 21 or more lines are on the page.
            If line Is Nothing Or InStr(line, " Latin Noun Master ") > 0 And InStr(line, " 0/0") > 0 And (count >= 21) Then
                result = True
                Exit While
            End If
            ' Only score rows are trimmed: Top 250 rows lose characters 43 and 44, while Top 10
            ' rows lose character 56 and gain a leading space.
            If Not (VB.Left(line, 18) = "LATIN NOUN MASTER " Or VB.Left(line, 8) = "Updated " Or line = "") Then
                If Me.printing250 Then
                    line = VB.Left(line, 42) & Mid(line, 45)
                Else
                    line = " " & VB.Left(line, 55) & Mid(line, 57)
                End If
            End If
            If Not ifY Then
                yPos = (marginTop + (count * printFontR.GetHeight(e.Graphics)))
                ' The first line of each page is printed in bold.
                If count = 0 Then
                    e.Graphics.DrawString(line, printFontB, Brushes.Black, marginLeft, yPos, New StringFormat())
                Else
                    e.Graphics.DrawString(line, printFontR, Brushes.Black, marginLeft, yPos, New StringFormat())
                End If
                count = count + 1
            End If
            If Not (h = "") Then
                ' The heading goes on the next line position, and count then jumps by 7 to leave
                ' room for it.
                yPos = (marginTop + (count * printFontR.GetHeight(e.Graphics)))
                e.Graphics.DrawString(h, printFontR, Brushes.Black, marginLeft, yPos, New StringFormat())
                count = count + 7
                h = ""
            End If
		End While
		' If more lines exist, print another page.
		If result = False Then
			e.HasMorePages = True
		Else
			e.HasMorePages = False
		End If
	End Sub

	Private Function PrintHeading() As String
		Dim h1 As String = ""
		Dim h2 As String = ""
		Dim h3 As String = ""
		' The 24-hour time and a day-month-year date of the moment of printing.
		h1 = "Printed at " & String.Format("{0:HH:mm}", TimeOfDay) & " on " & String.Format("{0:dd-MM-yy}", Today)
		h2 = "Options     : l = case from list, p = possible cases, t = type case;" & vbCrLf
		h2 = h2 & "              u = untimed, e = timed easy, h = timed hard" & vbCrLf
		h2 = h2 & "Cases       : nvagdb spa = Nom, Voc, Acc, Gen, Dat, Abl; Sing, Plur, All" & vbCrLf
		h2 = h2 & "Declensions : 12b3n4c5 P = 1, 2M, 2N, 3MF, 3N, 4MF, 4N, 5; Paradigms only"
        ' Column header for the score rows, printed after the legend lines.
        h3 = "Rank Name                  Time   Date            Score     Result   Options                Items"
		h1 = h1 & vbCrLf & h2 & vbCrLf & vbCrLf & vbCrLf & h3 & vbCrLf & vbCrLf
		PrintHeading = h1
	End Function

End Class
