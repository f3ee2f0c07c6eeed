''' <summary>
''' Warning that asks Yes / No. Its one caller, FileError's warning, does not read the answer.
''' </summary>
Friend Class MessageWq
End Class
