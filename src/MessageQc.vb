''' <summary>
''' Question offering Continue / Setup / Quit, read by EndTest. querychoice is 2 for Continue (also
''' when closed by the X), 6 for Setup and 7 for Quit.
''' </summary>
Friend Class MessageQc
    Protected Overrides Function Choice(ByVal N As Short) As Short
        If N = 2 Then Return 6
        If N = 3 Then Return 7
        Return 2
    End Function
End Class
