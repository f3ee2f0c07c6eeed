''' <summary>
''' Shown by Buy, which fills the nine labels from messages(0-8). Labels left empty are hidden and
''' the rest stacked, so the window fits the text given.
''' </summary>
Friend Class Purchase

    Private Sub Purchase_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
        Dim I As Short, Y As Integer, used As Boolean
        If Not Visible Then Exit Sub
        Y = _PurchaseInfo_0.Top
        For I = 0 To 8
            With Controls.Item("_PurchaseInfo_" & CStr(I))
                used = .Text <> ""
                .Visible = used
                If used Then
                    .Top = Y
                    Y = Y + .Height + 8
                End If
            End With
        Next I
        OKButton.Top = Y
        ClientSize = New Size(ClientSize.Width, Y + OKButton.Height + 10)
    End Sub
End Class
