''' <summary>
''' Adds no members of its own; tests read the address its WebBrowser1 was sent to.
''' </summary>
Public Class WorkBench

End Class
