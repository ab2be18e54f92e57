''' <summary>
''' Adds no members or handlers of its own to sample1.
''' </summary>
Public Class sample1

End Class
