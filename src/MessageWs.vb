''' <summary>
''' Warning with an OK button (the callers use it for the shorter messages).
''' </summary>
Friend Class MessageWs
End Class
