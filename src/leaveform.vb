''' <summary>
''' Adds no members of its own; tests expect the Leave Form choice to open it as a dialog.
''' </summary>
Public Class leaveform

End Class
