Public Class stockr2

End Class
