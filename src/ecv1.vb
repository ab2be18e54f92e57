''' <summary>
''' An empty class that declares no members, fields or handlers.
''' </summary>
Public Class ecv1

End Class
