''' <summary>
''' High-score message with an OK button.
''' </summary>
Friend Class MessageHs
End Class
