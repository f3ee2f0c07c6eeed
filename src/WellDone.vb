''' <summary>
''' The big "Well done!" shown by UpdateHighScores. Messages 0 and 2 hold one text and 1 and 3
''' the other; each pair is drawn as a yellow (or cyan) text over its black shadow.
''' </summary>
Friend Class WellDone

    Private Sub WellDone_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
        ' A test whose time runs out is not ended while this is open.
        modalopen = Visible
    End Sub
End Class
