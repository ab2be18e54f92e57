''' <summary>
''' Adds no members or handlers of its own to splash1.
''' </summary>
Public Class splash1

End Class
