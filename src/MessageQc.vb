''' <summary>
''' Question offering Continue / Setup / Quit, read by EndTest. querychoice is Cancel for Continue
''' (also when closed by the X), Yes for Setup and No for Quit.
''' </summary>
Friend Class MessageQc
    Protected Overrides Function Choice(ByVal N As Short) As Short
        If N = 2 Then Return DialogResult.Yes
        If N = 3 Then Return DialogResult.No
        Return DialogResult.Cancel
    End Function
End Class
