Public Class expensereports1

End Class
