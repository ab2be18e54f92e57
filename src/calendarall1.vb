Public Class calendarall1

End Class
