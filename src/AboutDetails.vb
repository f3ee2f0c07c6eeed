''' <summary>
''' Shown by About: the program's name, its copyright and its time limit for use.
''' </summary>
Friend Class AboutDetails
End Class
