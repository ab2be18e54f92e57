Public Class zip1

End Class
