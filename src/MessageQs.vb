''' <summary>
''' Question that asks Yes / No. querychoice is 6 for Yes and 7 for No; closing by the X
''' counts as No.
''' </summary>
Friend Class MessageQs
    Protected Overrides Function Choice(ByVal N As Short) As Short
        If N = 1 Then Return 6
        Return 7
    End Function
End Class
