Public Class rulesall1

End Class
