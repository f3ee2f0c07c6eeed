''' <summary>
''' Shows the list of selected items that ViewSelection_Click in SetUp puts in viewitemsrtf.
''' </summary>
Friend Class ViewSelect

    ''' <summary>The RTF of the items shown. ReviewSelect, which has this window's layout, builds its own.</summary>
    Protected Overridable Function ItemsRtf() As String
        Return viewitemsrtf
    End Function

    Private Sub ViewSelect_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
        ' The default instance is hidden, not closed, after ShowDialog, so the text is set again at
        ' every showing (Load and Shown come only the first time). The \cf colour codes in
        ' viewitemsrtf index the colour table of rtfheader.
        If Visible Then
            ItemsView.Rtf = rtfheader & ItemsRtf() & rtffooter
            ActiveControl = CloseButton
        End If
    End Sub
End Class
