''' <summary>
''' Network version: asks for the password for what pwinstruct names (for example " to clear Top
''' 10") and sets passwordok to whether the text typed is the password. Cancel, Esc or the
''' window's X (the Cancel DialogResult) leave passwordok False.
''' </summary>
Friend Class PasswordEntry

    Private Sub PasswordEntry_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
        ' A test whose time runs out is not ended while this is open.
        modalopen = Visible
        ' The default instance is reused, so each showing starts empty and locked.
        If Visible Then
            passwordok = False
            Prompt.Text = "Enter the password" & pwinstruct
            PasswordText.Text = ""
            ActiveControl = PasswordText
        End If
    End Sub

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OKButton.Click
        passwordok = PasswordText.Text = password
        Close()
    End Sub
End Class
