''' <summary>
''' A small window, shown and hidden by a "?" button of SetUp, explaining the declension codes of
''' the Setup boxes, each with an example noun.
''' </summary>
Friend Class HelpDecls

    Private Sub HelpDecls_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Kept above the Setup panel and opened beside its lower half (HelpCases takes the upper),
        ' within the screen.
        Owner = SetUp
        Location = New Point(Math.Max(0, Math.Min(SetUp.Right, Screen.PrimaryScreen.WorkingArea.Right - Width)), SetUp.Top + SetUp.Height \ 2)
    End Sub

    Private Sub HelpDecls_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The window's X only hides it, so the default instance can be shown again.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
        End If
    End Sub
End Class
