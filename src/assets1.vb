Public Class assets1

End Class
