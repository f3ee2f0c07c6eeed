''' <summary>
''' Information message with an OK button.
''' </summary>
Friend Class MessageIs
End Class
