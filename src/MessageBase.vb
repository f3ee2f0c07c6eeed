''' <summary>
''' The common message window. The callers put their text in UserMInfo; each kind of message is a
''' small subclass that sets the heading and which of the three buttons show, and (for questions)
''' overrides Choice to turn the button pressed into querychoice. The window fits itself to the
''' text and to the buttons that have a caption.
''' </summary>
Friend Class MessageBase
    'The button pressed this showing: 1-3, or 0 when closed by the window's X (or not yet answered)
    Private pressed As Short

    ''' <summary>
    ''' Returns the querychoice value for button N (1-3), or for N = 0 when the window is closed
    ''' by its X. 0 means querychoice is left as it is, as for the OK-only messages.
    ''' </summary>
    Protected Overridable Function Choice(ByVal N As Short) As Short
        Return 0
    End Function

    Private Sub MessageBase_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
        ' The test timers do not end a test while a message is open.
        modalopen = Visible
        ' The default instance is reused, so every showing starts unanswered.
        If Visible Then
            pressed = 0
            ActiveControl = Choice1
        End If
    End Sub

    Private Sub UserMInfo_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UserMInfo.TextChanged
        Dim fit As Size, X As Integer, b As Button
        ' The label takes the height of its text (at least three lines); the buttons with a
        ' caption are centred below it and the window ends just under them.
        fit = TextRenderer.MeasureText(UserMInfo.Text, UserMInfo.Font, New Size(UserMInfo.Width - UserMInfo.Padding.Horizontal - 4, 0), TextFormatFlags.WordBreak)
        UserMInfo.Height = Math.Max(fit.Height, 3 * UserMInfo.Font.Height) + UserMInfo.Padding.Vertical + 8
        X = ClientSize.Width + 10
        For Each b In New Button() {Choice1, Choice2, Choice3}
            If b.Text <> "" Then X = X - b.Width - 10
        Next
        X = X \ 2
        For Each b In New Button() {Choice1, Choice2, Choice3}
            If b.Text <> "" Then
                b.Location = New Point(X, UserMInfo.Bottom + 10)
                X = X + b.Width + 10
            End If
        Next
        ClientSize = New Size(ClientSize.Width, Choice1.Bottom + 10)
    End Sub

    Private Sub Choice_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Choice1.Click, Choice2.Click, Choice3.Click
        ' The digit at the end of the button's name is its number.
        pressed = CShort(Strings.Right(DirectCast(sender, Control).Name, 1))
        Close()
    End Sub

    Private Sub MessageBase_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim answer As Short
        answer = Choice(pressed)
        If answer <> 0 Then querychoice = answer
        ' Set here too: a message opened with Show is disposed on closing, without VisibleChanged.
        modalopen = False
    End Sub
End Class
