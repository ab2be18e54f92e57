Public Class affordall1

End Class
