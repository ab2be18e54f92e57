Public Class accounts1

End Class
