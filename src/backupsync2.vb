Public Class backupsync2

End Class
