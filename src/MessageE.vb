''' <summary>
''' Error message with an OK button. The heading, buttons and closing are in MessageBase.
''' </summary>
Friend Class MessageE
End Class
