''' <summary>
''' Warning with an OK button.
''' </summary>
Friend Class MessageW
End Class
