Public Class dashboardall1

End Class
