''' <summary>
''' Asks before a calculation with no jaw box ticked; its buttons return OK or Cancel to the
''' ShowDialog call.
''' </summary>
Public Class Dialog1

End Class
