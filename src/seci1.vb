Public Class seci1

End Class
