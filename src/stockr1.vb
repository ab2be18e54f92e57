Public Class stockr1

End Class
