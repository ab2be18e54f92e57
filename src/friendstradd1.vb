Public Class friendstradd1

End Class
