Public Class sharesnetgla1

End Class
