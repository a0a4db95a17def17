''' <summary>
''' Form class with no members of its own; tests expect the Avanti step to show it.
''' </summary>
Public Class ICW2

End Class
