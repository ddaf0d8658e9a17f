''' <summary>
''' Adds no members of its own; tests expect the Gate Pass Application choice to open it as a
''' dialog.
''' </summary>
Public Class gatepass

End Class
