''' <summary>
''' Question that asks Yes / No. querychoice is Yes or No as answered; closing by the X counts as
''' No.
''' </summary>
Friend Class MessageQs
    Protected Overrides Function Choice(ByVal N As Short) As Short
        If N = 1 Then Return DialogResult.Yes
        Return DialogResult.No
    End Function
End Class
