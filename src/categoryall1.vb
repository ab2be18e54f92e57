Public Class categoryall1

End Class
