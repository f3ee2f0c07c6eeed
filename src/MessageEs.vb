''' <summary>
''' Error message with an OK button (the callers use it for the shorter messages).
''' </summary>
Friend Class MessageEs
End Class
