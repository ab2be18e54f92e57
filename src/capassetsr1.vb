Public Class capassetsr1

End Class
