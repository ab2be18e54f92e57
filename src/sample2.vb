''' <summary>
''' Adds no members or handlers of its own to sample2.
''' </summary>
Public Class sample2

End Class
