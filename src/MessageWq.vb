''' <summary>
''' Warning that asks Yes / No, answered as MessageQs: querychoice is 6 for Yes and 7 for No.
''' </summary>
Friend Class MessageWq
End Class
